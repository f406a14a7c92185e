' Wraps two data tables as the single body element named AddProStockSecurityWizard of a service
' request message, with DTPro serialized before DTSec.
Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddProStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 places this table first in the wrapped body, and IsNullable makes a Nothing
        ''' table go out as an explicit nil element instead of being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTPro As dsProProFo.aaProSecurityPdfDataTable
        
        ''' <summary>
        ''' Order 1 serializes this table after DTPro.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        ''' <summary>
        ''' Leaves both tables Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references as given without checks, so either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTPro = DTPro
            Me.DTSec = DTSec
        End Sub
    End Class
    
End Namespace
