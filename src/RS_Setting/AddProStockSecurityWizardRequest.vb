' Wraps two typed data tables as the request message of a service operation, sent as one wrapper
' element whose body holds DTPro then DTSec. Callers fill the public fields either after the empty
' constructor or through the two-argument one.
Imports System

Namespace RS_Setting
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 puts this table first in the body; IsNullable writes Nothing as an explicit nil
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTPro As SylaNia.dsProProFo.aaProSecurityPdfDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As SylaNia.dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both tables as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal DTPro As SylaNia.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As SylaNia.dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTPro = DTPro
            Me.DTSec = DTSec
        End Sub
    End Class
End Namespace
