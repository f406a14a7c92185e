' Carries two data tables as the wrapped body of an AddCshStockSecurityWizard service request,
' with the cash table serialized before the security table.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports FendarenCommon.dsSDFCash
Imports FendarenCommon.dsSDFTran


Namespace RS_Security
    
    ''' <summary>
    ''' Because the contract is wrapped, both fields are serialized inside a single
    ''' AddCshStockSecurityWizard element in the tempuri.org namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 places this table first; with IsNullable, a Nothing value is sent as an explicit
        ''' nil element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As FendarenCommon.dsSDFCash.aaCshSecurityPdfDataTable
        
        ''' <summary>
        ''' Order 1 places this table after DTCsh.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As FendarenCommon.dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Both fields stay Nothing here, so they serialize as nil elements unless set later.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both table references as given, with no checks, so Nothing is accepted for either
        ''' one.
        ''' </summary>
        Public Sub New(ByVal DTCsh As FendarenCommon.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As FendarenCommon.dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTCsh = DTCsh
            Me.DTSec = DTSec
        End Sub
    End Class
    
End Namespace
