' Defines the request message for a wrapped AddCshStockSecurityWizard service call, carrying one
' cash security table and one transaction security table to the service.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports FendarenCommonLib

Namespace RS_RadarReport
    
    ''' <summary>
    ''' Because IsWrapped is true, both body members are serialized inside a single
    ''' AddCshStockSecurityWizard element rather than as separate top-level body parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 makes the cash table the first child of the wrapper, and IsNullable lets Nothing
        ''' travel as an explicit nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As FendarenCommonLib.dsSDFCash.aaCshSecurityPdfDataTable
        
        ''' <summary>
        ''' Order 1 places this table after the cash table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As FendarenCommonLib.dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Leaves both tables Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the two given tables directly in the public fields.
        ''' </summary>
        Public Sub New(ByVal DTCsh As FendarenCommonLib.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As FendarenCommonLib.dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTCsh = DTCsh
            Me.DTSec = DTSec
        End Sub
    End Class
    
End Namespace
