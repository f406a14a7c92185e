' Defines the WCF request message for the AddCshStockSecurityWizard operation, which carries a
' cash security table and a transaction security table as its body.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace RS_Setting
    
    ''' <summary>
    ''' Because IsWrapped is true, both body members are sent inside one AddCshStockSecurityWizard
    ''' element in the tempuri.org namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 puts the cash table first in the wrapper, and IsNullable lets a Nothing table be
        ''' written as a nil element under XML serialization.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsSDFCash.aaCshSecurityPdfDataTable
        
        ''' <summary>
        ''' Order 1 places this table after the cash table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Leaves both tables Nothing so the serializer can fill them in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both tables as passed, with no checks, so Nothing is accepted for either one.
        ''' </summary>
        Public Sub New(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTCsh = DTCsh
            Me.DTSec = DTSec
        End Sub
    End Class
    
End Namespace
