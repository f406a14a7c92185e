' Client proxy for a remote security service, built on the WCF ClientBase class, which creates and
' owns the channel that every call goes through. Each service operation appears in a synchronous
' form and in a Task-returning form. Most operations also come in pairs: one method implements the
' contract and passes a request message object straight to the channel, and a plain-argument
' overload builds that request, calls the contract method through an interface cast, and for the
' synchronous calls pulls out the result field. The constructors only choose how the endpoint is
' found, from configuration or from an explicit binding and address. The class holds no state of
' its own beyond what the base class keeps.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel

Namespace RS_Security
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these methods, so a breakpoint has to go
    ''' inside the channel or the service to catch a call. Every member sends its work to
    ''' MyBase.Channel, which the base class opens on first use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Security.ISecurityService)
        Implements SylaNia.RS_Security.ISecurityService
        
        ''' <summary>
        ''' Takes the endpoint for the contract from configuration. The base class throws if the
        ''' configuration has no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses the endpoint whose configuration name matches, so one config file can hold
        ''' several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding of the named configured endpoint but sends calls to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address already parsed into an EndpointAddress, so
        ''' it can carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all; binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The contract returns a bare Integer here, so there is no request or response wrapper to
        ''' build or unwrap.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements SylaNia.RS_Security.ISecurityService.GetAuthenticationPeriod
            Return MyBase.Channel.GetAuthenticationPeriod
        End Function
        
        ''' <summary>
        ''' The returned task faults with any communication or service error, so the error appears
        ''' only when the task is awaited, not at the call.
        ''' </summary>
        Public Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer) Implements SylaNia.RS_Security.ISecurityService.GetAuthenticationPeriodAsync
            Return MyBase.Channel.GetAuthenticationPeriodAsync
        End Function
        
        ''' <summary>
        ''' A direct channel call with no wrapper, like GetAuthenticationPeriod. The Date is
        ''' whatever the service sends back after deserialization.
        ''' </summary>
        Public Function GetServerTime() As Date Implements SylaNia.RS_Security.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        Public Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements SylaNia.RS_Security.ISecurityService.GetServerTimeAsync
            Return MyBase.Channel.GetServerTimeAsync
        End Function
        
        ''' <summary>
        ''' Contract implementation that takes the wrapped message. EditorBrowsable Advanced hides
        ''' it from default IntelliSense, which steers callers to the string overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISecurityService_UpdateSession(ByVal request As RS_Security.UpdateSessionRequest) As RS_Security.UpdateSessionResponse Implements RS_Security.ISecurityService.UpdateSession
            Return MyBase.Channel.UpdateSession(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single string in an UpdateSessionRequest and throws away the response, so
        ''' callers get back only the absence of an exception.
        ''' </summary>
        Public Sub UpdateSession(ByVal AuthenticationString As String)
            Dim inValue As RS_Security.UpdateSessionRequest = New RS_Security.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            ' The interface cast is needed because the implementing member has a prefixed name.
            ' Through the interface the call dispatches to
            ' RS_Security_ISecurityService_UpdateSession.
            CType(Me,RS_Security.ISecurityService).UpdateSession(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISecurityService_UpdateSessionAsync(ByVal request As RS_Security.UpdateSessionRequest) As System.Threading.Tasks.Task(Of RS_Security.UpdateSessionResponse) Implements RS_Security.ISecurityService.UpdateSessionAsync
            Return MyBase.Channel.UpdateSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response wrapper rather than
        ''' discarding it. Awaiting the task is the only way to see whether the call failed.
        ''' </summary>
        Public Function UpdateSessionAsync(ByVal AuthenticationString As String) As System.Threading.Tasks.Task(Of RS_Security.UpdateSessionResponse)
            Dim inValue As RS_Security.UpdateSessionRequest = New RS_Security.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            Return CType(Me,RS_Security.ISecurityService).UpdateSessionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Authentication(ByVal request As RS_Security.AuthenticationRequest) As RS_Security.AuthenticationResponse Implements RS_Security.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' r_sErrMesg works in both directions: its incoming value is copied into the request, and
        ''' the server's value replaces it after the call. The method returns only the
        ''' AuthenticationResult part of the response.
        ''' </summary>
        Public Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As RS_Security.ClassSecurityAuthenticationResult
            Dim inValue As RS_Security.AuthenticationRequest = New RS_Security.AuthenticationRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_sClientAppVersion = v_sClientAppVersion
            ' If this call throws, the lines below never run, so the caller's r_sErrMesg keeps the
            ' value it was passed.
            Dim retVal As RS_Security.AuthenticationResponse = CType(Me,RS_Security.ISecurityService).Authentication(inValue)
            ' The out-value is written back before returning, so the caller sees the server's
            ' message even when the result shows the authentication did not succeed.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.AuthenticationResult
        End Function
        
        ''' <summary>
        ''' This is the only async form of Authentication, and it has no string-argument overload.
        ''' Async callers build the AuthenticationRequest themselves and read both r_sErrMesg and
        ''' AuthenticationResult from the awaited response.
        ''' </summary>
        Public Function AuthenticationAsync(ByVal request As RS_Security.AuthenticationRequest) As System.Threading.Tasks.Task(Of RS_Security.AuthenticationResponse) Implements RS_Security.ISecurityService.AuthenticationAsync
            Return MyBase.Channel.AuthenticationAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermission(ByVal request As RS_Security.GetUserFormPermissionRequest) As RS_Security.GetUserFormPermissionResponse Implements RS_Security.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed DataTable from the response, with one row per permission entry the
        ''' service sends for this user and form name.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As RS_Security.dsClSecurity.v_UserRolePermissionDataTable
            Dim inValue As RS_Security.GetUserFormPermissionRequest = New RS_Security.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            ' This goes through the interface, so it reaches the request-object
            ' GetUserFormPermission above rather than calling itself again.
            Return CType(Me,RS_Security.ISecurityService).GetUserFormPermission(inValue).GetUserFormPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermissionAsync(ByVal request As RS_Security.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of RS_Security.GetUserFormPermissionResponse) Implements RS_Security.ISecurityService.GetUserFormPermissionAsync
            Return MyBase.Channel.GetUserFormPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper; after awaiting, read GetUserFormPermissionResult to get
        ''' the same table the synchronous overload returns.
        ''' </summary>
        Public Function GetUserFormPermissionAsync(ByVal UserID As String, ByVal FormName As String) As System.Threading.Tasks.Task(Of RS_Security.GetUserFormPermissionResponse)
            Dim inValue As RS_Security.GetUserFormPermissionRequest = New RS_Security.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            Return CType(Me,RS_Security.ISecurityService).GetUserFormPermissionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersion(ByVal request As RS_Security.GetClientAppVersionRequest) As RS_Security.GetClientAppVersionResponse Implements RS_Security.ISecurityService.GetClientAppVersion
            Return MyBase.Channel.GetClientAppVersion(request)
        End Function
        
        ''' <summary>
        ''' The request is created with no fields set, since the operation takes no input; only the
        ''' string result is kept.
        ''' </summary>
        Public Function GetClientAppVersion() As String
            Dim inValue As RS_Security.GetClientAppVersionRequest = New RS_Security.GetClientAppVersionRequest()
            Return CType(Me,RS_Security.ISecurityService).GetClientAppVersion(inValue).GetClientAppVersionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersionAsync(ByVal request As RS_Security.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of RS_Security.GetClientAppVersionResponse) Implements RS_Security.ISecurityService.GetClientAppVersionAsync
            Return MyBase.Channel.GetClientAppVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form with no arguments; after awaiting, the caller reads GetClientAppVersionResult
        ''' from the response.
        ''' </summary>
        Public Function GetClientAppVersionAsync() As System.Threading.Tasks.Task(Of RS_Security.GetClientAppVersionResponse)
            Dim inValue As RS_Security.GetClientAppVersionRequest = New RS_Security.GetClientAppVersionRequest()
            Return CType(Me,RS_Security.ISecurityService).GetClientAppVersionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerName(ByVal request As RS_Security.GetServerNameRequest) As RS_Security.GetServerNameResponse Implements RS_Security.ISecurityService.GetServerName
            Return MyBase.Channel.GetServerName(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern as GetClientAppVersion, returning GetServerNameResult.
        ''' </summary>
        Public Function GetServerName() As String
            Dim inValue As RS_Security.GetServerNameRequest = New RS_Security.GetServerNameRequest()
            Return CType(Me,RS_Security.ISecurityService).GetServerName(inValue).GetServerNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerNameAsync(ByVal request As RS_Security.GetServerNameRequest) As System.Threading.Tasks.Task(Of RS_Security.GetServerNameResponse) Implements RS_Security.ISecurityService.GetServerNameAsync
            Return MyBase.Channel.GetServerNameAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper; the name is in GetServerNameResult once the task
        ''' completes.
        ''' </summary>
        Public Function GetServerNameAsync() As System.Threading.Tasks.Task(Of RS_Security.GetServerNameResponse)
            Dim inValue As RS_Security.GetServerNameRequest = New RS_Security.GetServerNameRequest()
            Return CType(Me,RS_Security.ISecurityService).GetServerNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocal(ByVal request As RS_Security.GetServerLocalRequest) As RS_Security.GetServerLocalResponse Implements RS_Security.ISecurityService.GetServerLocal
            Return MyBase.Channel.GetServerLocal(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns GetServerLocalResult from the reply.
        ''' </summary>
        Public Function GetServerLocal() As String
            Dim inValue As RS_Security.GetServerLocalRequest = New RS_Security.GetServerLocalRequest()
            Return CType(Me,RS_Security.ISecurityService).GetServerLocal(inValue).GetServerLocalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocalAsync(ByVal request As RS_Security.GetServerLocalRequest) As System.Threading.Tasks.Task(Of RS_Security.GetServerLocalResponse) Implements RS_Security.ISecurityService.GetServerLocalAsync
            Return MyBase.Channel.GetServerLocalAsync(request)
        End Function
        
        ''' <summary>
        ''' Async counterpart that leaves unwrapping to the caller.
        ''' </summary>
        Public Function GetServerLocalAsync() As System.Threading.Tasks.Task(Of RS_Security.GetServerLocalResponse)
            Dim inValue As RS_Security.GetServerLocalRequest = New RS_Security.GetServerLocalRequest()
            Return CType(Me,RS_Security.ISecurityService).GetServerLocalAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomain(ByVal request As RS_Security.GetDomainRequest) As RS_Security.GetDomainResponse Implements RS_Security.ISecurityService.GetDomain
            Return MyBase.Channel.GetDomain(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns GetDomainResult.
        ''' </summary>
        Public Function GetDomain() As String
            Dim inValue As RS_Security.GetDomainRequest = New RS_Security.GetDomainRequest()
            Return CType(Me,RS_Security.ISecurityService).GetDomain(inValue).GetDomainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomainAsync(ByVal request As RS_Security.GetDomainRequest) As System.Threading.Tasks.Task(Of RS_Security.GetDomainResponse) Implements RS_Security.ISecurityService.GetDomainAsync
            Return MyBase.Channel.GetDomainAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the full GetDomainResponse.
        ''' </summary>
        Public Function GetDomainAsync() As System.Threading.Tasks.Task(Of RS_Security.GetDomainResponse)
            Dim inValue As RS_Security.GetDomainRequest = New RS_Security.GetDomainRequest()
            Return CType(Me,RS_Security.ISecurityService).GetDomainAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSource(ByVal request As RS_Security.GetRoleSourceRequest) As RS_Security.GetRoleSourceResponse Implements RS_Security.ISecurityService.GetRoleSource
            Return MyBase.Channel.GetRoleSource(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns GetRoleSourceResult.
        ''' </summary>
        Public Function GetRoleSource() As String
            Dim inValue As RS_Security.GetRoleSourceRequest = New RS_Security.GetRoleSourceRequest()
            Return CType(Me,RS_Security.ISecurityService).GetRoleSource(inValue).GetRoleSourceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSourceAsync(ByVal request As RS_Security.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of RS_Security.GetRoleSourceResponse) Implements RS_Security.ISecurityService.GetRoleSourceAsync
            Return MyBase.Channel.GetRoleSourceAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form; the caller reads GetRoleSourceResult after awaiting.
        ''' </summary>
        Public Function GetRoleSourceAsync() As System.Threading.Tasks.Task(Of RS_Security.GetRoleSourceResponse)
            Dim inValue As RS_Security.GetRoleSourceRequest = New RS_Security.GetRoleSourceRequest()
            Return CType(Me,RS_Security.ISecurityService).GetRoleSourceAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUser(ByVal request As RS_Security.ValidateOnePortfolioUserRequest) As RS_Security.ValidateOnePortfolioUserResponse Implements RS_Security.ISecurityService.ValidateOnePortfolioUser
            Return MyBase.Channel.ValidateOnePortfolioUser(request)
        End Function
        
        ''' <summary>
        ''' Copies the four values into their own request fields and returns the service's Boolean
        ''' verdict. Swapping two arguments would send a value under the wrong field without any
        ''' compile-time error, because all four are strings.
        ''' </summary>
        Public Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean
            Dim inValue As RS_Security.ValidateOnePortfolioUserRequest = New RS_Security.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Return CType(Me,RS_Security.ISecurityService).ValidateOnePortfolioUser(inValue).ValidateOnePortfolioUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUserAsync(ByVal request As RS_Security.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of RS_Security.ValidateOnePortfolioUserResponse) Implements RS_Security.ISecurityService.ValidateOnePortfolioUserAsync
            Return MyBase.Channel.ValidateOnePortfolioUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Same field mapping as the synchronous overload; the Boolean is in
        ''' ValidateOnePortfolioUserResult of the awaited response.
        ''' </summary>
        Public Function ValidateOnePortfolioUserAsync(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As System.Threading.Tasks.Task(Of RS_Security.ValidateOnePortfolioUserResponse)
            Dim inValue As RS_Security.ValidateOnePortfolioUserRequest = New RS_Security.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Return CType(Me,RS_Security.ISecurityService).ValidateOnePortfolioUserAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRole(ByVal request As RS_Security.UpdateUserRoleRequest) As RS_Security.UpdateUserRoleResponse Implements RS_Security.ISecurityService.UpdateUserRole
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' A Sub, so nothing comes back; a failure on the service side reaches the caller only as
        ''' an exception from the channel.
        ''' </summary>
        Public Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String)
            Dim inValue As RS_Security.UpdateUserRoleRequest = New RS_Security.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            CType(Me,RS_Security.ISecurityService).UpdateUserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRoleAsync(ByVal request As RS_Security.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of RS_Security.UpdateUserRoleResponse) Implements RS_Security.ISecurityService.UpdateUserRoleAsync
            Return MyBase.Channel.UpdateUserRoleAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form that keeps the response wrapper, so the caller can await it to learn whether
        ''' the update completed.
        ''' </summary>
        Public Function UpdateUserRoleAsync(ByVal v_sUser As String, ByVal v_sRole As String) As System.Threading.Tasks.Task(Of RS_Security.UpdateUserRoleResponse)
            Dim inValue As RS_Security.UpdateUserRoleRequest = New RS_Security.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            Return CType(Me,RS_Security.ISecurityService).UpdateUserRoleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISecurityService_DelUserRoleByUserID(ByVal request As RS_Security.DelUserRoleByUserIDRequest) As RS_Security.DelUserRoleByUserIDResponse Implements RS_Security.ISecurityService.DelUserRoleByUserID
            Return MyBase.Channel.DelUserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' Sends only the user value and discards the response; it returns normally whenever the
        ''' channel call does not throw.
        ''' </summary>
        Public Sub DelUserRoleByUserID(ByVal v_sUser As String)
            Dim inValue As RS_Security.DelUserRoleByUserIDRequest = New RS_Security.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            CType(Me,RS_Security.ISecurityService).DelUserRoleByUserID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISecurityService_DelUserRoleByUserIDAsync(ByVal request As RS_Security.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of RS_Security.DelUserRoleByUserIDResponse) Implements RS_Security.ISecurityService.DelUserRoleByUserIDAsync
            Return MyBase.Channel.DelUserRoleByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form; awaiting the returned task is the only way to see a failure of the delete
        ''' call.
        ''' </summary>
        Public Function DelUserRoleByUserIDAsync(ByVal v_sUser As String) As System.Threading.Tasks.Task(Of RS_Security.DelUserRoleByUserIDResponse)
            Dim inValue As RS_Security.DelUserRoleByUserIDRequest = New RS_Security.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            Return CType(Me,RS_Security.ISecurityService).DelUserRoleByUserIDAsync(inValue)
        End Function
    End Class
End Namespace
