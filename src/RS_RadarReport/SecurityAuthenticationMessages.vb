Namespace RS_RadarReport
''' <summary>
''' Instances become a wrapped message: the body is one Authentication element in the tempuri.org
''' namespace, and each field is a child element. Under XML serialization, IsNullable:=True on a
''' string field means a Nothing value is written as an empty element marked nil instead of being
''' left out.
''' </summary>
<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="Authentication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
Public Class AuthenticationRequest

    ''' <summary>
    ''' The Order value, not the field's position, sets the element sequence, so changing an Order
    ''' value changes the XML the service receives.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public AuthenticationString As String

    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public v_sIPAddress As String

    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public v_sMachineName As String

    ''' <summary>
    ''' The request and the response each carry their own r_sErrMesg element. The request sends it
    ''' fourth, between the machine name and the client version.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public r_sErrMesg As String

    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public v_sClientAppVersion As String

    ''' <summary>
    ''' This parameterless constructor lets the serializer create an instance before it fills in the
    ''' members.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Each parameter shadows the field of the same name, so Me. is what makes each assignment
    ''' target the field. Arguments are stored exactly as given, and any Nothing stays Nothing.
    ''' </summary>
    Public Sub New(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByVal r_sErrMesg As String, ByVal v_sClientAppVersion As String)
        MyBase.New()
        Me.AuthenticationString = AuthenticationString
        Me.v_sIPAddress = v_sIPAddress
        Me.v_sMachineName = v_sMachineName
        Me.r_sErrMesg = r_sErrMesg
        Me.v_sClientAppVersion = v_sClientAppVersion
    End Sub
End Class

''' <summary>
''' The reply is read from one AuthenticationResponse wrapper element, and its two members follow
''' the Order values 0 and 1.
''' </summary>
<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="AuthenticationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
Public Class AuthenticationResponse

    ''' <summary>
    ''' This member has no XmlElementAttribute, so it lacks the IsNullable setting that the string
    ''' members use.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)> _
    Public AuthenticationResult As ClassSecurityAuthenticationResult

    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public r_sErrMesg As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' This constructor fills both members in one call and leaves the result and the message
    ''' exactly as passed.
    ''' </summary>
    Public Sub New(ByVal AuthenticationResult As ClassSecurityAuthenticationResult, ByVal r_sErrMesg As String)
        MyBase.New()
        Me.AuthenticationResult = AuthenticationResult
        Me.r_sErrMesg = r_sErrMesg
    End Sub
End Class
End Namespace
