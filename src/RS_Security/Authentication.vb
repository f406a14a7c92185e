' Defines the message contracts for an Authentication service call, with a request carrying a
' credential string and client details and a response carrying a result object and an error
' message. Each class is wrapped in one body element named by WrapperName, with its members
' written in Order sequence. r_sErrMesg sits in both messages, so a value sent by the client can
' be replaced by the one the service returns.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Security
    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"), _
     MessageContract(WrapperName:="AuthenticationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AuthenticationResponse

        ''' <summary>
        ''' Order sets this member's position inside the wrapper, so renumbering it changes the wire
        ''' layout the other side expects.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public AuthenticationResult As ClassSecurityAuthenticationResult

        ''' <summary>
        ''' IsNullable means a Nothing message is still written as an element marked nil, rather
        ''' than being left out.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), _
         XmlElement(IsNullable:=True)> _
        Public r_sErrMesg As String

        ''' <summary>
        ''' The serializer needs this parameterless constructor to build an instance, and it fills
        ''' the fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New( _
                ByVal AuthenticationResult As ClassSecurityAuthenticationResult, _
                ByVal r_sErrMesg As String _
        )
            MyBase.New
            Me.AuthenticationResult = AuthenticationResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"), _
     MessageContract(WrapperName:="Authentication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class AuthenticationRequest

        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), _
         XmlElement(IsNullable:=True)> _
        Public AuthenticationString As String

        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=1), _
         XmlElement(IsNullable:=True)> _
        Public v_sIPAddress As String

        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=2), _
         XmlElement(IsNullable:=True)> _
        Public v_sMachineName As String

        ''' <summary>
        ''' This member also has a counterpart in AuthenticationResponse, where the service's
        ''' message comes back.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=3), _
         XmlElement(IsNullable:=True)> _
        Public r_sErrMesg As String

        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=4), _
         XmlElement(IsNullable:=True)> _
        Public v_sClientAppVersion As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow the same order as the Order values, zero to four.
        ''' </summary>
        Public Sub New( _
                ByVal AuthenticationString As String, _
                ByVal v_sIPAddress As String, _
                ByVal v_sMachineName As String, _
                ByVal r_sErrMesg As String, _
                ByVal v_sClientAppVersion As String _
        )
            MyBase.New
            Me.AuthenticationString = AuthenticationString
            Me.v_sIPAddress = v_sIPAddress
            Me.v_sMachineName = v_sMachineName
            Me.r_sErrMesg = r_sErrMesg
            Me.v_sClientAppVersion = v_sClientAppVersion
        End Sub
    End Class
End Namespace
