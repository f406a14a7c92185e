Option Strict On
Option Explicit On


Namespace RS_Setting
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Authentication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AuthenticationRequest
        
        ''' <summary>
        ''' Order fixes each element's position inside the Authentication wrapper, so renumbering or
        ''' inserting members changes the wire format that the other endpoint expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticationString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIPAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMachineName As String
        
        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an element marked nil rather than
        ''' being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientAppVersion As String
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create an empty instance before
        ''' it fills the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field and hides it, so Me. is what makes each
        ''' assignment target the field.
        ''' </summary>
        Public Sub New(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByVal r_sErrMesg As String, ByVal v_sClientAppVersion As String)
            MyBase.New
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
    Partial Public Class AuthenticationResponse
        
        ''' <summary>
        ''' Unlike the string members, this one has no XmlElement nullability setting.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AuthenticationResult As Global.FendarenCommonLib.ClassSecurityAuthenticationResult
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both response parts in one step, in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal AuthenticationResult As Global.FendarenCommonLib.ClassSecurityAuthenticationResult, ByVal r_sErrMesg As String)
            MyBase.New
            Me.AuthenticationResult = AuthenticationResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
