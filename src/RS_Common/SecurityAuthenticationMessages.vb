' Defines the request and response messages of a WCF operation named Authentication. A caller
' fills an AuthenticationRequest, whose five string fields are written in Order 0 to 4 inside an
' Authentication wrapper element, and gets back an AuthenticationResponse holding a result object
' and an error string. r_sErrMesg is a member of both messages, so it is sent to the service and
' also returned from it.
Namespace RS_Common
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Authentication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationRequest
        
        ''' <summary>
        ''' Order fixes each element's position in the wrapped body, so changing these numbers
        ''' changes the layout the other side must match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticationString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIPAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMachineName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientAppVersion As String
        
        ''' <summary>
        ''' Leaves every field Nothing, so a message can be created empty and its fields set one by
        ''' one afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByVal r_sErrMesg As String, ByVal v_sClientAppVersion As String)
            MyBase.New
            ' Me. is needed because each parameter has the same name as the field it fills and
            ' hides it.
            Me.AuthenticationString = AuthenticationString
            Me.v_sIPAddress = v_sIPAddress
            Me.v_sMachineName = v_sMachineName
            Me.r_sErrMesg = r_sErrMesg
            Me.v_sClientAppVersion = v_sClientAppVersion
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AuthenticationResponse
        
        ''' <summary>
        ''' Unlike the string members, this field has no XmlElement attribute with a nullable
        ''' setting.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuthenticationResult As ClassSecurityAuthenticationResult
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments into the fields of the same name, with the same use of Me. as in
        ''' the request constructor.
        ''' </summary>
        Public Sub New(ByVal AuthenticationResult As ClassSecurityAuthenticationResult, ByVal r_sErrMesg As String)
            MyBase.New
            Me.AuthenticationResult = AuthenticationResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
