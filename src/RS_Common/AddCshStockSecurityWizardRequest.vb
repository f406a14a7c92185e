' Carries the two data tables of an AddCshStockSecurityWizard service call as one message body
' wrapped in an element of that name. The constructor's arguments are stored as public fields,
' which WCF serializes as XML elements in the order given by their attributes.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddCshStockSecurityWizardRequest
        
        ''' <summary>
        ''' Serialized first (Order 0); IsNullable sends a Nothing table as a nil element instead of
        ''' dropping it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsSDFCash.aaCshSecurityPdfDataTable
        
        ''' <summary>
        ''' Serialized second, after DTCsh.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Leaves both tables Nothing; XML deserialization needs this parameterless constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both tables as given, Nothing included, with no checks.
        ''' </summary>
        Public Sub New(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTCsh = DTCsh
            Me.DTSec = DTSec
        End Sub
    End Class
End Namespace
