Imports System.Net.Http
Imports System.Net.Http.Formatting
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Net
Imports System.Net.Sockets
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports Microsoft.ServiceModel.Samples

Public Class FendarenServices
    ''' <summary>
    ''' Must be set before InitWebServiceAddress runs. If it is Nothing, StartsWith throws and the
    ''' exception is rethrown. Service paths are appended as "/Name.svc", so the value should not
    ''' end in a slash.
    ''' </summary>
    Public Shared BaseWebServiceAddress As String
    Public Shared BaseQueryString As String = ""
    ''' <summary>
    ''' Derived from the address scheme inside InitWebServiceAddress. It picks the HTTPS or HTTP
    ''' transport and binding.
    ''' </summary>
    Private Shared _HttpsEnabled As Boolean = False

    Public Shared SecurityService As RS_Security.SecurityServiceClient
    Public Shared SettingService As RS_Setting.SettingServiceClient
    Public Shared CommonService As RS_Common.CommonServiceClient
    Public Shared RadarReportService As RS_RadarReport.RadarReportServiceClient
    Public Shared UtilityService As RS_Utility.UtilityServiceClient
    Public Shared CTM_WCFService As CTM_WCFService.EmailServiceClient
    ''' <summary>
    ''' Shared template credentials. InitWebServiceAddress configures the validator on it before
    ''' AddBehaviour copies it into each endpoint, so that order of steps matters.
    ''' </summary>
    Private Shared EndpointCredentials As ClientCredentials = New ClientCredentials()

    Private Shared Function ValidateRemoteCertificate(ByVal sender As Object,
                                    ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate,
                                    ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain,
                                    ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        ' Accepts a server certificate only when the TLS stack reported no policy errors.
        ' Registered on ServicePointManager, it applies to every HTTPS connection in the
        ' AppDomain.
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    Public Shared Sub InitWebServiceAddress()
        Try
            'Add these codes will fix: Could not create SSL/TLS secure channel.
            AppContext.SetSwitch("Switch.System.ServiceModel.DisableUsingServicePointManagerSecurityProtocols", False)
            ' AppContext switches are read once and then cached, so these lines must run before
            ' the first WCF or HTTPS connection to have any effect.
            AppContext.SetSwitch("Switch.System.Net.DontEnableSchUseStrongCrypto", False)


            If BaseWebServiceAddress.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                _HttpsEnabled = True
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateRemoteCertificate
            Else
                _HttpsEnabled = False
            End If

            ' The custom binding stacks transaction flow, then message security, then encoding,
            ' then transport. WCF requires the transport element to come last and the encoder just
            ' before it, which is why the elements are added in this sequence.
            Dim BindingWithSecurity As New CustomBinding()
            Dim transactionFlowElement As New TransactionFlowBindingElement()
            BindingWithSecurity.Elements.Add(transactionFlowElement)
            Dim userNameElement As SymmetricSecurityBindingElement = SecurityBindingElement.CreateUserNameForSslBindingElement()
            userNameElement.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10
            ' Secure conversation is bootstrapped by a username-over-SSL token. Each client's
            ' UserName credentials, set in SetServicesUserPass, supply that token. Both layers get
            ' the same message security version.
            Dim secureConversationElement As SymmetricSecurityBindingElement = SecurityBindingElement.CreateSecureConversationBindingElement(userNameElement)
            secureConversationElement.MessageSecurityVersion = MessageSecurityVersion.WSSecurity11WSTrustFebruary2005WSSecureConversationFebruary2005WSSecurityPolicy11BasicSecurityProfile10
            BindingWithSecurity.Elements.Add(secureConversationElement)
            BindingWithSecurity.CloseTimeout = TimeSpan.FromMinutes(10)
            ' The send timeout is 60 minutes, longer than the 10-minute open and close timeouts,
            ' which allows long-running calls.
            BindingWithSecurity.SendTimeout = TimeSpan.FromMinutes(60)
            BindingWithSecurity.OpenTimeout = TimeSpan.FromMinutes(10)

            ' Add GZip binding element.
            Dim gzip As New GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement())
            ' GZip wraps the binary encoder, so the service endpoints must use the same
            ' gzip-over-binary encoding for their messages to be readable.
            BindingWithSecurity.Elements.Add(gzip)
            ' Add HTTP or HTTPS transport.
            Dim httpTransport As New HttpTransportBindingElement
            Dim baseHttpBinding As HttpBindingBase
            If _HttpsEnabled = True Then
                ' HttpsTransportBindingElement derives from HttpTransportBindingElement, so it can
                ' replace the plain instance in the same variable.
                httpTransport = New HttpsTransportBindingElement
                ' baseHttpBinding is used only for SecurityService, which does not go through the
                ' custom secured binding.
                baseHttpBinding = New BasicHttpsBinding
            Else
                baseHttpBinding = New BasicHttpBinding
            End If
            httpTransport.MaxReceivedMessageSize = Int32.MaxValue
            BindingWithSecurity.Elements.Add(httpTransport)
            baseHttpBinding.MaxReceivedMessageSize = Int32.MaxValue

            ' Custom mode makes WCF call MyX509Validator for the service certificate presented at
            ' the message-security level.
            EndpointCredentials.ServiceCertificate.Authentication.CertificateValidationMode = System.ServiceModel.Security.X509CertificateValidationMode.Custom
            EndpointCredentials.ServiceCertificate.Authentication.CustomCertificateValidator = New MyX509Validator

            ' SecurityService gets no username and is left out of SetServicesUserPass. This lets
            ' BuildAuthenticationString call it to fetch the server time before any login.
            SecurityService = New RS_Security.SecurityServiceClient(baseHttpBinding, New EndpointAddress(BaseWebServiceAddress & "/SecurityService.svc"))
            AddBehaviour(SecurityService.Endpoint)

            ' These four clients share the secured binding and expect the service certificate's
            ' DNS identity to equal the fixed name given here.
            CommonService = New RS_Common.CommonServiceClient(BindingWithSecurity, New ServiceModel.EndpointAddress(New Uri(BaseWebServiceAddress & "/CommonService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(CommonService.Endpoint)

            SettingService = New RS_Setting.SettingServiceClient(BindingWithSecurity, New ServiceModel.EndpointAddress(New Uri(BaseWebServiceAddress & "/SettingService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(SettingService.Endpoint)

            RadarReportService = New RS_RadarReport.RadarReportServiceClient(BindingWithSecurity, New ServiceModel.EndpointAddress(New Uri(BaseWebServiceAddress & "/RadarReportService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(RadarReportService.Endpoint)

            UtilityService = New RS_Utility.UtilityServiceClient(BindingWithSecurity, New ServiceModel.EndpointAddress(New Uri(BaseWebServiceAddress & "/UtilityService.svc"), EndpointIdentity.CreateDnsIdentity("FendarenCA")))
            AddBehaviour(UtilityService.Endpoint)

            Dim emailHttpBinding As BasicHttpBinding
            emailHttpBinding = New BasicHttpBinding
            emailHttpBinding.MaxReceivedMessageSize = Int32.MaxValue
            ' The two-argument If returns the configured address unless the appSettings key is
            ' missing, and only then falls back to the built-in address. This client skips
            ' AddBehaviour and message security.
            CTM_WCFService = New CTM_WCFService.EmailServiceClient(emailHttpBinding, New EndpointAddress(If(System.Configuration.ConfigurationManager.AppSettings("CTM_WCFServiceAddress"), "http://203.0.113.10/CTM_WCF/EmailService.svc")))

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Tries to remove one existing behavior, at index 1, then 0, then 2, and ignores whichever
    ''' removals fail. With exactly one behavior, RemoveAt(1) throws and RemoveAt(0) removes it.
    ''' With an empty collection nothing is removed.
    ''' </summary>
    Private Shared Sub AddBehaviour(ByRef EP As ServiceEndpoint)
        Try
            EP.Behaviors.RemoveAt(1)
        Catch ex As Exception
            Try
                EP.Behaviors.RemoveAt(0)
            Catch ex1 As Exception
                Try
                    EP.Behaviors.RemoveAt(2)
                Catch ex2 As Exception

                End Try
            End Try
        End Try
        ' Behaviors allows one instance per type, so this Add throws if a ClientCredentials
        ' behavior is still present. The clone gives each endpoint its own copy of the shared
        ' template.
        EP.Behaviors.Add(EndpointCredentials.Clone())
        EP.Behaviors.Add(New HeaderBehaviorExtension())
    End Sub

    ''' <summary>
    ''' Call after InitWebServiceAddress, because the clients are Nothing before then. Call before
    ''' each client first opens, because WCF makes credentials read-only once the channel factory is
    ''' open.
    ''' </summary>
    Public Shared Sub SetServicesUserPass(ByVal User As String, ByVal Pass As String)
        CommonService.ClientCredentials.UserName.UserName = User
        CommonService.ClientCredentials.UserName.Password = Pass
        SettingService.ClientCredentials.UserName.UserName = User
        SettingService.ClientCredentials.UserName.Password = Pass
        RadarReportService.ClientCredentials.UserName.UserName = User
        RadarReportService.ClientCredentials.UserName.Password = Pass
        UtilityService.ClientCredentials.UserName.UserName = User
        UtilityService.ClientCredentials.UserName.Password = Pass
    End Sub
End Class
