' Carries the request for the AddProStockSecurityWizard service operation as a WCF message
' contract, wrapping two typed data tables inside one body element. Callers either pass both
' tables to the two-argument constructor or assign the public fields after using the parameterless
' one, which leaves both Nothing.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class AddProStockSecurityWizardRequest
        
        ''' <summary>
        ''' Order 0 puts this table first in the wrapped body. IsNullable lets a Nothing value be
        ''' sent as an explicit nil element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTPro As dsProProFo.aaProSecurityPdfDataTable
        
        ''' <summary>
        ''' Serialized second, after DTPro, with the same nil handling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsSDFTran.aaAAASecuritySdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both tables as given, without checks, so either one may be Nothing.
        ''' </summary>
        Public Sub New(DTPro As dsProProFo.aaProSecurityPdfDataTable, DTSec As dsSDFTran.aaAAASecuritySdfDataTable)
            MyBase.New
            Me.DTPro = DTPro
            Me.DTSec = DTSec
        End Sub
    End Class
    
End Namespace
