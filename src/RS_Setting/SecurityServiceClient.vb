Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' Every operation goes over the ClientBase channel and comes in two shapes: a message form
    ''' that takes and returns the whole request/response object (hidden from IntelliSense by
    ''' EditorBrowsable Advanced) and a flattened form that builds the request from plain arguments.
    ''' Once a call fails at the communication level the channel is faulted and cannot be reused, so
    ''' a new client has to be created.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Setting.ISecurityService)
        Implements SylaNia.RS_Setting.ISecurityService
        
        ''' <summary>
        ''' This constructor takes its endpoint from the application configuration. WCF throws if
        ''' the configuration does not define exactly one endpoint for ISecurityService.
        ''' </summary>
        Public Sub New()
            ' Chains to ClientBase, which resolves the endpoint at this point. No call reaches the
            ' service until a method goes through Channel.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint entry for this contract in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' When several endpoint entries exist for ISecurityService, this overload is how one
            ' of them is chosen by name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named endpoint configuration. The binding
        ''' still comes from that configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string-address overload, but the caller can pass an EndpointAddress that
        ''' already carries identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This constructor does not need a configuration file, because both the binding and the
        ''' address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The caller is responsible for supplying a binding that matches the service's.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' GetAuthenticationPeriod and GetServerTime are not wrapped in request/response messages.
        ''' The channel returns the value directly, so there is no flattened overload.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements SylaNia.RS_Setting.ISecurityService.GetAuthenticationPeriod
            ' Reading MyBase.Channel gives the client's channel for ISecurityService. The call
            ' blocks until the service replies or the binding's timeout passes.
            Return MyBase.Channel.GetAuthenticationPeriod
        End Function
        
        ''' <summary>
        ''' As with every Async method here, exceptions from the call surface when the task is
        ''' awaited, not when this method returns.
        ''' </summary>
        Public Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer) Implements SylaNia.RS_Setting.ISecurityService.GetAuthenticationPeriodAsync
            ' The task comes straight from the channel. No request object is built because this
            ' operation takes no arguments.
            Return MyBase.Channel.GetAuthenticationPeriodAsync
        End Function
        
        ''' <summary>
        ''' Returns the Date exactly as received. This client applies no time zone or kind
        ''' conversion.
        ''' </summary>
        Public Function GetServerTime() As Date Implements SylaNia.RS_Setting.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        ''' <summary>
        ''' Async counterpart of GetServerTime, returning the channel's task unchanged.
        ''' </summary>
        Public Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements SylaNia.RS_Setting.ISecurityService.GetServerTimeAsync
            Return MyBase.Channel.GetServerTimeAsync
        End Function
        
        ''' <summary>
        ''' Message form of UpdateSession under the prefixed name. It can be called by that name or
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISecurityService_UpdateSession(ByVal request As SylaNia.RS_Setting.UpdateSessionRequest) As SylaNia.RS_Setting.UpdateSessionResponse Implements SylaNia.RS_Setting.ISecurityService.UpdateSession
            ' Returns the response object, which the flattened UpdateSession then throws away.
            Return MyBase.Channel.UpdateSession(request)
        End Function
        
        Public Sub UpdateSession(ByVal AuthenticationString As String)
            ' A new request object is built on every call, so nothing is shared between calls.
            Dim inValue As SylaNia.RS_Setting.UpdateSessionRequest = New SylaNia.RS_Setting.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            ' The cast is required because the interface's UpdateSession is implemented under the
            ' name RS_Setting_ISecurityService_UpdateSession, and this class's own UpdateSession
            ' takes only a string. The UpdateSessionResponse is discarded, so a failure shows up
            ' only as an exception.
            CType(Me,SylaNia.RS_Setting.ISecurityService).UpdateSession(inValue)
        End Sub
        
        ''' <summary>
        ''' Message form of UpdateSessionAsync under its prefixed name, returning the channel's task
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISecurityService_UpdateSessionAsync(ByVal request As SylaNia.RS_Setting.UpdateSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSessionResponse) Implements SylaNia.RS_Setting.ISecurityService.UpdateSessionAsync
            Return MyBase.Channel.UpdateSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as UpdateSession but hands back the channel's task. Awaiting it
        ''' serves to learn of completion or failure.
        ''' </summary>
        Public Function UpdateSessionAsync(ByVal AuthenticationString As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSessionResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateSessionRequest = New SylaNia.RS_Setting.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            ' The interface cast reaches RS_Setting_ISecurityService_UpdateSessionAsync, the
            ' method that implements the contract's UpdateSessionAsync.
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).UpdateSessionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form: the caller supplies the AuthenticationRequest and receives the whole
        ''' AuthenticationResponse, including r_sErrMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Authentication(ByVal request As SylaNia.RS_Setting.AuthenticationRequest) As SylaNia.RS_Setting.AuthenticationResponse Implements SylaNia.RS_Setting.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' The error message makes a round trip. The caller's value is sent in the request, and on
        ''' return the argument is overwritten with the response's r_sErrMesg. Any text the caller
        ''' held is replaced even when the service sends nothing back.
        ''' </summary>
        Public Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As SylaNia.RS_Setting.ClassSecurityAuthenticationResult
            ' Each argument is copied into the request field of the same name. The order of these
            ' assignments does not affect the message, which follows the request type's own member
            ' order.
            Dim inValue As SylaNia.RS_Setting.AuthenticationRequest = New SylaNia.RS_Setting.AuthenticationRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_sClientAppVersion = v_sClientAppVersion
            ' The cast dispatches to the message-form Authentication above, which forwards to the
            ' channel and blocks until the reply arrives.
            Dim retVal As SylaNia.RS_Setting.AuthenticationResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).Authentication(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            ' Returns the AuthenticationResult value from the response. With r_sErrMesg already
            ' copied out, the response object itself is not kept.
            Return retVal.AuthenticationResult
        End Function
        
        ''' <summary>
        ''' There is only a message form for asynchronous sign-in. Callers build the
        ''' AuthenticationRequest themselves and read r_sErrMesg and AuthenticationResult from the
        ''' awaited response.
        ''' </summary>
        Public Function AuthenticationAsync(ByVal request As SylaNia.RS_Setting.AuthenticationRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AuthenticationResponse) Implements SylaNia.RS_Setting.ISecurityService.AuthenticationAsync
            ' Returns the channel's task unchanged. r_sErrMesg is available only on the response
            ' and is not written back to any argument.
            Return MyBase.Channel.AuthenticationAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form; the caller reads GetUserFormPermissionResult from the returned response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermission(ByVal request As SylaNia.RS_Setting.GetUserFormPermissionRequest) As SylaNia.RS_Setting.GetUserFormPermissionResponse Implements SylaNia.RS_Setting.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' The data table is returned exactly as it came in the response. This wrapper does not
        ''' check it for Nothing.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As SylaNia.RS_Setting.dsClSecurity.v_UserRolePermissionDataTable
            ' UserID and FormName are copied into a fresh request with no check here, so Nothing
            ' or empty values go to the service as given.
            Dim inValue As SylaNia.RS_Setting.GetUserFormPermissionRequest = New SylaNia.RS_Setting.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            ' The interface cast goes through the message form above, so both overloads share one
            ' path to the channel.
            Dim retVal As SylaNia.RS_Setting.GetUserFormPermissionResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetUserFormPermission(inValue)
            Return retVal.GetUserFormPermissionResult
        End Function
        
        ''' <summary>
        ''' Message-form async method that returns the channel's task for the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermissionAsync(ByVal request As SylaNia.RS_Setting.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserFormPermissionResponse) Implements SylaNia.RS_Setting.ISecurityService.GetUserFormPermissionAsync
            Return MyBase.Channel.GetUserFormPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but returns the response task. The
        ''' table is read from GetUserFormPermissionResult after awaiting.
        ''' </summary>
        Public Function GetUserFormPermissionAsync(ByVal UserID As String, ByVal FormName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserFormPermissionResponse)
            Dim inValue As SylaNia.RS_Setting.GetUserFormPermissionRequest = New SylaNia.RS_Setting.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            ' The cast dispatches to the message-form async method, so both async overloads end at
            ' the same channel call.
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetUserFormPermissionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form taking the GetClientAppVersionRequest. The version string is in
        ''' GetClientAppVersionResult on the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersion(ByVal request As SylaNia.RS_Setting.GetClientAppVersionRequest) As SylaNia.RS_Setting.GetClientAppVersionResponse Implements SylaNia.RS_Setting.ISecurityService.GetClientAppVersion
            Return MyBase.Channel.GetClientAppVersion(request)
        End Function
        
        ''' <summary>
        ''' The request carries no parameters. It is built only because the contract exchanges
        ''' wrapped messages.
        ''' </summary>
        Public Function GetClientAppVersion() As String
            Dim inValue As SylaNia.RS_Setting.GetClientAppVersionRequest = New SylaNia.RS_Setting.GetClientAppVersionRequest()
            Dim retVal As SylaNia.RS_Setting.GetClientAppVersionResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetClientAppVersion(inValue)
            ' Returns the version string as received. Nothing here compares it with the running
            ' client's version.
            Return retVal.GetClientAppVersionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersionAsync(ByVal request As SylaNia.RS_Setting.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetClientAppVersionResponse) Implements SylaNia.RS_Setting.ISecurityService.GetClientAppVersionAsync
            Return MyBase.Channel.GetClientAppVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task. The version string is GetClientAppVersionResult on the
        ''' awaited response.
        ''' </summary>
        Public Function GetClientAppVersionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetClientAppVersionResponse)
            Dim inValue As SylaNia.RS_Setting.GetClientAppVersionRequest = New SylaNia.RS_Setting.GetClientAppVersionRequest()
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetClientAppVersionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerName(ByVal request As SylaNia.RS_Setting.GetServerNameRequest) As SylaNia.RS_Setting.GetServerNameResponse Implements SylaNia.RS_Setting.ISecurityService.GetServerName
            Return MyBase.Channel.GetServerName(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request, calls the message form through the interface and unwraps
        ''' GetServerNameResult.
        ''' </summary>
        Public Function GetServerName() As String
            Dim inValue As SylaNia.RS_Setting.GetServerNameRequest = New SylaNia.RS_Setting.GetServerNameRequest()
            Dim retVal As SylaNia.RS_Setting.GetServerNameResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetServerName(inValue)
            Return retVal.GetServerNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerNameAsync(ByVal request As SylaNia.RS_Setting.GetServerNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerNameResponse) Implements SylaNia.RS_Setting.ISecurityService.GetServerNameAsync
            Return MyBase.Channel.GetServerNameAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task, so callers await it and read GetServerNameResult themselves.
        ''' </summary>
        Public Function GetServerNameAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerNameResponse)
            Dim inValue As SylaNia.RS_Setting.GetServerNameRequest = New SylaNia.RS_Setting.GetServerNameRequest()
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetServerNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocal(ByVal request As SylaNia.RS_Setting.GetServerLocalRequest) As SylaNia.RS_Setting.GetServerLocalResponse Implements SylaNia.RS_Setting.ISecurityService.GetServerLocal
            Return MyBase.Channel.GetServerLocal(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetServerName: an empty request goes in and the GetServerLocalResult
        ''' string comes out.
        ''' </summary>
        Public Function GetServerLocal() As String
            Dim inValue As SylaNia.RS_Setting.GetServerLocalRequest = New SylaNia.RS_Setting.GetServerLocalRequest()
            Dim retVal As SylaNia.RS_Setting.GetServerLocalResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetServerLocal(inValue)
            Return retVal.GetServerLocalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocalAsync(ByVal request As SylaNia.RS_Setting.GetServerLocalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerLocalResponse) Implements SylaNia.RS_Setting.ISecurityService.GetServerLocalAsync
            Return MyBase.Channel.GetServerLocalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetServerLocalResponse rather than the string itself.
        ''' </summary>
        Public Function GetServerLocalAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerLocalResponse)
            Dim inValue As SylaNia.RS_Setting.GetServerLocalRequest = New SylaNia.RS_Setting.GetServerLocalRequest()
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetServerLocalAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomain(ByVal request As SylaNia.RS_Setting.GetDomainRequest) As SylaNia.RS_Setting.GetDomainResponse Implements SylaNia.RS_Setting.ISecurityService.GetDomain
            Return MyBase.Channel.GetDomain(request)
        End Function
        
        ''' <summary>
        ''' Empty request and a synchronous call, with GetDomainResult returned as it arrived.
        ''' </summary>
        Public Function GetDomain() As String
            Dim inValue As SylaNia.RS_Setting.GetDomainRequest = New SylaNia.RS_Setting.GetDomainRequest()
            Dim retVal As SylaNia.RS_Setting.GetDomainResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetDomain(inValue)
            Return retVal.GetDomainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomainAsync(ByVal request As SylaNia.RS_Setting.GetDomainRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetDomainResponse) Implements SylaNia.RS_Setting.ISecurityService.GetDomainAsync
            Return MyBase.Channel.GetDomainAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart that leaves unwrapping GetDomainResult to the caller.
        ''' </summary>
        Public Function GetDomainAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetDomainResponse)
            Dim inValue As SylaNia.RS_Setting.GetDomainRequest = New SylaNia.RS_Setting.GetDomainRequest()
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetDomainAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSource(ByVal request As SylaNia.RS_Setting.GetRoleSourceRequest) As SylaNia.RS_Setting.GetRoleSourceResponse Implements SylaNia.RS_Setting.ISecurityService.GetRoleSource
            Return MyBase.Channel.GetRoleSource(request)
        End Function
        
        ''' <summary>
        ''' Same shape again: builds an empty GetRoleSourceRequest and returns GetRoleSourceResult
        ''' from the reply.
        ''' </summary>
        Public Function GetRoleSource() As String
            Dim inValue As SylaNia.RS_Setting.GetRoleSourceRequest = New SylaNia.RS_Setting.GetRoleSourceRequest()
            Dim retVal As SylaNia.RS_Setting.GetRoleSourceResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).GetRoleSource(inValue)
            Return retVal.GetRoleSourceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSourceAsync(ByVal request As SylaNia.RS_Setting.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRoleSourceResponse) Implements SylaNia.RS_Setting.ISecurityService.GetRoleSourceAsync
            Return MyBase.Channel.GetRoleSourceAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetRoleSourceResponse; the string is read after awaiting.
        ''' </summary>
        Public Function GetRoleSourceAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRoleSourceResponse)
            Dim inValue As SylaNia.RS_Setting.GetRoleSourceRequest = New SylaNia.RS_Setting.GetRoleSourceRequest()
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).GetRoleSourceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form; ValidateOnePortfolioUserResult on the response holds the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUser(ByVal request As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest) As SylaNia.RS_Setting.ValidateOnePortfolioUserResponse Implements SylaNia.RS_Setting.ISecurityService.ValidateOnePortfolioUser
            Return MyBase.Channel.ValidateOnePortfolioUser(request)
        End Function
        
        ''' <summary>
        ''' The Boolean comes straight from the service. This code does not give True or False any
        ''' further meaning.
        ''' </summary>
        Public Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean
            ' The four values are copied unchanged into the request in parameter order, with no
            ' trimming or checks.
            Dim inValue As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest = New SylaNia.RS_Setting.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            ' Blocks until the reply arrives, going through the message form by way of the
            ' interface cast.
            Dim retVal As SylaNia.RS_Setting.ValidateOnePortfolioUserResponse = CType(Me,SylaNia.RS_Setting.ISecurityService).ValidateOnePortfolioUser(inValue)
            Return retVal.ValidateOnePortfolioUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUserAsync(ByVal request As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.ValidateOnePortfolioUserResponse) Implements SylaNia.RS_Setting.ISecurityService.ValidateOnePortfolioUserAsync
            Return MyBase.Channel.ValidateOnePortfolioUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The arguments fill the request in the same way as the synchronous overload. Only the
        ''' response object is returned, so the caller reads ValidateOnePortfolioUserResult after
        ''' awaiting.
        ''' </summary>
        Public Function ValidateOnePortfolioUserAsync(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.ValidateOnePortfolioUserResponse)
            Dim inValue As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest = New SylaNia.RS_Setting.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).ValidateOnePortfolioUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form; it returns the UpdateUserRoleResponse that the flattened Sub below
        ''' discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRole(ByVal request As SylaNia.RS_Setting.UpdateUserRoleRequest) As SylaNia.RS_Setting.UpdateUserRoleResponse Implements SylaNia.RS_Setting.ISecurityService.UpdateUserRole
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' The UpdateUserRoleResponse is dropped, so a caller learns of a failure only through an
        ''' exception.
        ''' </summary>
        Public Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String)
            ' Both arguments are strings, so swapping them at a call site compiles without error
            ' and sends the role as the user and the user as the role.
            Dim inValue As SylaNia.RS_Setting.UpdateUserRoleRequest = New SylaNia.RS_Setting.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            CType(Me,SylaNia.RS_Setting.ISecurityService).UpdateUserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRoleAsync(ByVal request As SylaNia.RS_Setting.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateUserRoleResponse) Implements SylaNia.RS_Setting.ISecurityService.UpdateUserRoleAsync
            Return MyBase.Channel.UpdateUserRoleAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the Sub above. The same two assignments build the request,
        ''' and the returned task is the only way to learn how the call ended.
        ''' </summary>
        Public Function UpdateUserRoleAsync(ByVal v_sUser As String, ByVal v_sRole As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateUserRoleResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateUserRoleRequest = New SylaNia.RS_Setting.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).UpdateUserRoleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form under the prefixed name. Callers holding the client as ISecurityService
        ''' reach it as DelUserRoleByUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISecurityService_DelUserRoleByUserID(ByVal request As SylaNia.RS_Setting.DelUserRoleByUserIDRequest) As SylaNia.RS_Setting.DelUserRoleByUserIDResponse Implements SylaNia.RS_Setting.ISecurityService.DelUserRoleByUserID
            Return MyBase.Channel.DelUserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' As with UpdateSession, the cast reaches the interface method renamed to
        ''' RS_Setting_ISecurityService_DelUserRoleByUserID. The response is discarded.
        ''' </summary>
        Public Sub DelUserRoleByUserID(ByVal v_sUser As String)
            ' There is one field to fill, v_sUser, and it is copied without any check.
            Dim inValue As SylaNia.RS_Setting.DelUserRoleByUserIDRequest = New SylaNia.RS_Setting.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            CType(Me,SylaNia.RS_Setting.ISecurityService).DelUserRoleByUserID(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous message form under the prefixed name, returning the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISecurityService_DelUserRoleByUserIDAsync(ByVal request As SylaNia.RS_Setting.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DelUserRoleByUserIDResponse) Implements SylaNia.RS_Setting.ISecurityService.DelUserRoleByUserIDAsync
            Return MyBase.Channel.DelUserRoleByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous Sub, this returns the response task, so completion and faults can
        ''' be observed by awaiting it.
        ''' </summary>
        Public Function DelUserRoleByUserIDAsync(ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DelUserRoleByUserIDResponse)
            Dim inValue As SylaNia.RS_Setting.DelUserRoleByUserIDRequest = New SylaNia.RS_Setting.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            ' The cast resolves to RS_Setting_ISecurityService_DelUserRoleByUserIDAsync, which
            ' forwards the request to the channel.
            Return CType(Me,SylaNia.RS_Setting.ISecurityService).DelUserRoleByUserIDAsync(inValue)
        End Function
    End Class
    
End Namespace
