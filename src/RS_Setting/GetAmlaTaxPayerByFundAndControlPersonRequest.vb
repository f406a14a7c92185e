' Builds the wrapped SOAP request for the GetAmlaTaxPayerByFundAndControlPerson operation. It
' carries a fund code and a control person as two ordered body members. Callers fill it through
' the two-argument constructor, or set the public fields after using the empty one.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_Setting
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetAmlaTaxPayerByFundAndControlPersonRequest
        
        ''' <summary>
        ''' Order 0 places the fund code first inside the wrapper. IsNullable lets Nothing be sent
        ''' as an explicit nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        ''' <summary>
        ''' Leaves both fields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sControlPerson As String)
            MyBase.New
            ' Me selects the field, because each parameter shares its field's name.
            Me.v_sFundCode = v_sFundCode
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
End Namespace
