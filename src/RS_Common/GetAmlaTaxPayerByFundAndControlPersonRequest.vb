' Defines the wrapped SOAP request message that carries a fund code and a control person, in that
' order, to the GetAmlaTaxPayerByFundAndControlPerson operation.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    ''' <summary>
    ''' IsWrapped places both body members inside one GetAmlaTaxPayerByFundAndControlPerson element
    ''' in the tempuri namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndControlPersonRequest
        
        ''' <summary>
        ''' Order 0 serializes the fund code before the control person; IsNullable writes Nothing as
        ''' a nil element instead of omitting it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters shadow the fields, so Me is needed to assign the fields.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sControlPerson = v_sControlPerson
        End Sub
        
    End Class
    
End Namespace
