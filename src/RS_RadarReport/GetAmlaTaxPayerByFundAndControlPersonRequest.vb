' Describes the wrapped SOAP request body for the GetAmlaTaxPayerByFundAndControlPerson operation,
' carrying a fund code and a control person as two ordered string elements.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByFundAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmlaTaxPayerByFundAndControlPersonRequest
        
        ''' <summary>
        ''' Order 0 puts the fund code before the control person inside the wrapper element.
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
        
        ''' <summary>
        ''' Stores both arguments unchanged, with no validation, so Nothing or empty values are
        ''' passed on as given.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sControlPerson As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
End Namespace
