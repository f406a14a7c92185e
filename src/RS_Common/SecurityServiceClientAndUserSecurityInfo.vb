' Client-side proxy and message types for a remote security service reached through WCF.
' SecurityServiceClient offers each operation in two shapes: one takes the message-contract
' request object and hands it straight to the channel. The other takes plain arguments, packs them
' into a new request, calls the request shape through the ISecurityService interface and unpacks
' the result field it needs. Synchronous calls block until the reply arrives, while Async calls
' return the channel's Task unchanged. UserSecurityInfo is an XmlSerializer-mapped record whose
' Specified flags decide whether its two Date elements are written, and RemoveUserSessionRequest
' is a wrapped message body with two ordered string members.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_Common
    
    ''' <summary>
    ''' Every operation ends at MyBase.Channel, which ClientBase opens on first use, so an instance
    ''' stays bound to the endpoint and binding chosen at construction. Once that channel faults,
    ''' the instance cannot carry further calls and a new client must be created. No method here
    ''' catches exceptions, so faults, timeouts and communication errors from the channel reach the
    ''' caller as thrown.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Common.ISecurityService)
        Implements SylaNia.RS_Common.ISecurityService
        
        ''' <summary>
        ''' Uses the client endpoint in the application configuration for this contract; ClientBase
        ''' throws if none is configured, or if several are and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one named client endpoint from configuration, for when several exist for the
        ''' same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration entry but replaces its address
        ''' with remoteAddress, given here as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, with the replacement address already built as an
        ''' EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint wholly in code and ignores configuration; binding and remoteAddress
        ''' must agree, for example an https address needs a binding with transport security.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This operation has no request or response wrapper: the channel returns the Integer
        ''' directly, so there is no separate argument-packing overload.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements SylaNia.RS_Common.ISecurityService.GetAuthenticationPeriod
            Return MyBase.Channel.GetAuthenticationPeriod
        End Function
        
        Public Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer) Implements SylaNia.RS_Common.ISecurityService.GetAuthenticationPeriodAsync
            Return MyBase.Channel.GetAuthenticationPeriodAsync
        End Function
        
        ''' <summary>
        ''' The value is the service's clock, not the local one, and it is already older than the
        ''' call's round-trip latency when it reaches the caller.
        ''' </summary>
        Public Function GetServerTime() As System.DateTime Implements SylaNia.RS_Common.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        Public Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements SylaNia.RS_Common.ISecurityService.GetServerTimeAsync
            Return MyBase.Channel.GetServerTimeAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISecurityService_UpdateSession(ByVal request As SylaNia.RS_Common.UpdateSessionRequest) As SylaNia.RS_Common.UpdateSessionResponse Implements SylaNia.RS_Common.ISecurityService.UpdateSession
            Return MyBase.Channel.UpdateSession(request)
        End Function
        
        ''' <summary>
        ''' Wraps the authentication string in a request and discards the response, so a caller
        ''' learns of failure only through an exception. The cast to ISecurityService is what routes
        ''' the call to RS_Common_ISecurityService_UpdateSession, because on the class the name
        ''' UpdateSession means this Sub.
        ''' </summary>
        Public Sub UpdateSession(ByVal AuthenticationString As String)
            Dim inValue As SylaNia.RS_Common.UpdateSessionRequest = New SylaNia.RS_Common.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            CType(Me,SylaNia.RS_Common.ISecurityService).UpdateSession(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISecurityService_UpdateSessionAsync(ByVal request As SylaNia.RS_Common.UpdateSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSessionResponse) Implements SylaNia.RS_Common.ISecurityService.UpdateSessionAsync
            Return MyBase.Channel.UpdateSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' Same packing as UpdateSession; the returned Task completes with the response object that
        ''' the synchronous form throws away.
        ''' </summary>
        Public Function UpdateSessionAsync(ByVal AuthenticationString As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSessionResponse)
            Dim inValue As SylaNia.RS_Common.UpdateSessionRequest = New SylaNia.RS_Common.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            Return CType(Me,SylaNia.RS_Common.ISecurityService).UpdateSessionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Authentication(ByVal request As SylaNia.RS_Common.AuthenticationRequest) As SylaNia.RS_Common.AuthenticationResponse Implements SylaNia.RS_Common.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' Packs all five arguments into one AuthenticationRequest, including the current value of
        ''' r_sErrMesg, so whatever the caller left in that variable is sent too. After the reply,
        ''' r_sErrMesg is overwritten with the response's value, even when that is Nothing, and the
        ''' authentication result is returned. Example: a caller passing a variable holding "old"
        ''' gets it replaced by whatever r_sErrMesg the service sent back.
        ''' </summary>
        Public Function Authentication(ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As ClassSecurityAuthenticationResult
            Dim inValue As SylaNia.RS_Common.AuthenticationRequest = New SylaNia.RS_Common.AuthenticationRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_sClientAppVersion = v_sClientAppVersion
            ' Going through the interface sends the request via the Authentication(request)
            ' overload above, which forwards it to the channel unchanged.
            Dim retVal As SylaNia.RS_Common.AuthenticationResponse = CType(Me,SylaNia.RS_Common.ISecurityService).Authentication(inValue)
            ' The ByRef copy-back happens only after a reply arrives; if the call throws,
            ' r_sErrMesg keeps the value the caller passed in.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.AuthenticationResult
        End Function
        
        ''' <summary>
        ''' Takes the request object directly: a caller of this asynchronous form builds the
        ''' AuthenticationRequest itself and reads r_sErrMesg and AuthenticationResult from the
        ''' completed response.
        ''' </summary>
        Public Function AuthenticationAsync(ByVal request As SylaNia.RS_Common.AuthenticationRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AuthenticationResponse) Implements SylaNia.RS_Common.ISecurityService.AuthenticationAsync
            Return MyBase.Channel.AuthenticationAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermission(ByVal request As SylaNia.RS_Common.GetUserFormPermissionRequest) As SylaNia.RS_Common.GetUserFormPermissionResponse Implements SylaNia.RS_Common.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' Sends user and form name as given, with no checks here, and returns the typed permission
        ''' table from the response as received.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As SylaNia.RS_Common.dsClSecurity.v_UserRolePermissionDataTable
            Dim inValue As SylaNia.RS_Common.GetUserFormPermissionRequest = New SylaNia.RS_Common.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            Dim retVal As SylaNia.RS_Common.GetUserFormPermissionResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetUserFormPermission(inValue)
            Return retVal.GetUserFormPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserFormPermissionAsync(ByVal request As SylaNia.RS_Common.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetUserFormPermissionResponse) Implements SylaNia.RS_Common.ISecurityService.GetUserFormPermissionAsync
            Return MyBase.Channel.GetUserFormPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart; the caller reads GetUserFormPermissionResult from the
        ''' completed response itself.
        ''' </summary>
        Public Function GetUserFormPermissionAsync(ByVal UserID As String, ByVal FormName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetUserFormPermissionResponse)
            Dim inValue As SylaNia.RS_Common.GetUserFormPermissionRequest = New SylaNia.RS_Common.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetUserFormPermissionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersion(ByVal request As SylaNia.RS_Common.GetClientAppVersionRequest) As SylaNia.RS_Common.GetClientAppVersionResponse Implements SylaNia.RS_Common.ISecurityService.GetClientAppVersion
            Return MyBase.Channel.GetClientAppVersion(request)
        End Function
        
        ''' <summary>
        ''' The request is sent with no fields set; only the response's single result string is
        ''' handed back.
        ''' </summary>
        Public Function GetClientAppVersion() As String
            Dim inValue As SylaNia.RS_Common.GetClientAppVersionRequest = New SylaNia.RS_Common.GetClientAppVersionRequest()
            Dim retVal As SylaNia.RS_Common.GetClientAppVersionResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetClientAppVersion(inValue)
            Return retVal.GetClientAppVersionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientAppVersionAsync(ByVal request As SylaNia.RS_Common.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetClientAppVersionResponse) Implements SylaNia.RS_Common.ISecurityService.GetClientAppVersionAsync
            Return MyBase.Channel.GetClientAppVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the whole response Task; read
        ''' GetClientAppVersionResult once it completes.
        ''' </summary>
        Public Function GetClientAppVersionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetClientAppVersionResponse)
            Dim inValue As SylaNia.RS_Common.GetClientAppVersionRequest = New SylaNia.RS_Common.GetClientAppVersionRequest()
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetClientAppVersionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerName(ByVal request As SylaNia.RS_Common.GetServerNameRequest) As SylaNia.RS_Common.GetServerNameResponse Implements SylaNia.RS_Common.ISecurityService.GetServerName
            Return MyBase.Channel.GetServerName(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern as GetClientAppVersion, unwrapping GetServerNameResult.
        ''' </summary>
        Public Function GetServerName() As String
            Dim inValue As SylaNia.RS_Common.GetServerNameRequest = New SylaNia.RS_Common.GetServerNameRequest()
            Dim retVal As SylaNia.RS_Common.GetServerNameResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetServerName(inValue)
            Return retVal.GetServerNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerNameAsync(ByVal request As SylaNia.RS_Common.GetServerNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetServerNameResponse) Implements SylaNia.RS_Common.ISecurityService.GetServerNameAsync
            Return MyBase.Channel.GetServerNameAsync(request)
        End Function
        
        Public Function GetServerNameAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetServerNameResponse)
            Dim inValue As SylaNia.RS_Common.GetServerNameRequest = New SylaNia.RS_Common.GetServerNameRequest()
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetServerNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocal(ByVal request As SylaNia.RS_Common.GetServerLocalRequest) As SylaNia.RS_Common.GetServerLocalResponse Implements SylaNia.RS_Common.ISecurityService.GetServerLocal
            Return MyBase.Channel.GetServerLocal(request)
        End Function
        
        ''' <summary>
        ''' Same pattern again; GetServerLocalResult is returned exactly as the service sent it.
        ''' </summary>
        Public Function GetServerLocal() As String
            Dim inValue As SylaNia.RS_Common.GetServerLocalRequest = New SylaNia.RS_Common.GetServerLocalRequest()
            Dim retVal As SylaNia.RS_Common.GetServerLocalResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetServerLocal(inValue)
            Return retVal.GetServerLocalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetServerLocalAsync(ByVal request As SylaNia.RS_Common.GetServerLocalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetServerLocalResponse) Implements SylaNia.RS_Common.ISecurityService.GetServerLocalAsync
            Return MyBase.Channel.GetServerLocalAsync(request)
        End Function
        
        Public Function GetServerLocalAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetServerLocalResponse)
            Dim inValue As SylaNia.RS_Common.GetServerLocalRequest = New SylaNia.RS_Common.GetServerLocalRequest()
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetServerLocalAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomain(ByVal request As SylaNia.RS_Common.GetDomainRequest) As SylaNia.RS_Common.GetDomainResponse Implements SylaNia.RS_Common.ISecurityService.GetDomain
            Return MyBase.Channel.GetDomain(request)
        End Function
        
        ''' <summary>
        ''' Unwraps GetDomainResult from the reply to an empty request.
        ''' </summary>
        Public Function GetDomain() As String
            Dim inValue As SylaNia.RS_Common.GetDomainRequest = New SylaNia.RS_Common.GetDomainRequest()
            Dim retVal As SylaNia.RS_Common.GetDomainResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetDomain(inValue)
            Return retVal.GetDomainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDomainAsync(ByVal request As SylaNia.RS_Common.GetDomainRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetDomainResponse) Implements SylaNia.RS_Common.ISecurityService.GetDomainAsync
            Return MyBase.Channel.GetDomainAsync(request)
        End Function
        
        Public Function GetDomainAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetDomainResponse)
            Dim inValue As SylaNia.RS_Common.GetDomainRequest = New SylaNia.RS_Common.GetDomainRequest()
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetDomainAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSource(ByVal request As SylaNia.RS_Common.GetRoleSourceRequest) As SylaNia.RS_Common.GetRoleSourceResponse Implements SylaNia.RS_Common.ISecurityService.GetRoleSource
            Return MyBase.Channel.GetRoleSource(request)
        End Function
        
        ''' <summary>
        ''' Unwraps GetRoleSourceResult. As with the other parameterless lookups, each call is a
        ''' separate round trip, so a caller that needs the value often should keep it rather than
        ''' call again.
        ''' </summary>
        Public Function GetRoleSource() As String
            Dim inValue As SylaNia.RS_Common.GetRoleSourceRequest = New SylaNia.RS_Common.GetRoleSourceRequest()
            Dim retVal As SylaNia.RS_Common.GetRoleSourceResponse = CType(Me,SylaNia.RS_Common.ISecurityService).GetRoleSource(inValue)
            Return retVal.GetRoleSourceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRoleSourceAsync(ByVal request As SylaNia.RS_Common.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetRoleSourceResponse) Implements SylaNia.RS_Common.ISecurityService.GetRoleSourceAsync
            Return MyBase.Channel.GetRoleSourceAsync(request)
        End Function
        
        Public Function GetRoleSourceAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetRoleSourceResponse)
            Dim inValue As SylaNia.RS_Common.GetRoleSourceRequest = New SylaNia.RS_Common.GetRoleSourceRequest()
            Return CType(Me,SylaNia.RS_Common.ISecurityService).GetRoleSourceAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUser(ByVal request As SylaNia.RS_Common.ValidateOnePortfolioUserRequest) As SylaNia.RS_Common.ValidateOnePortfolioUserResponse Implements SylaNia.RS_Common.ISecurityService.ValidateOnePortfolioUser
            Return MyBase.Channel.ValidateOnePortfolioUser(request)
        End Function
        
        ''' <summary>
        ''' Sends username, e-mail, first and last name together and returns the service's Boolean
        ''' answer; the four strings are passed on as given.
        ''' </summary>
        Public Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean
            Dim inValue As SylaNia.RS_Common.ValidateOnePortfolioUserRequest = New SylaNia.RS_Common.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Dim retVal As SylaNia.RS_Common.ValidateOnePortfolioUserResponse = CType(Me,SylaNia.RS_Common.ISecurityService).ValidateOnePortfolioUser(inValue)
            Return retVal.ValidateOnePortfolioUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateOnePortfolioUserAsync(ByVal request As SylaNia.RS_Common.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ValidateOnePortfolioUserResponse) Implements SylaNia.RS_Common.ISecurityService.ValidateOnePortfolioUserAsync
            Return MyBase.Channel.ValidateOnePortfolioUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Same packing as the synchronous form; the Boolean sits in ValidateOnePortfolioUserResult
        ''' of the completed response.
        ''' </summary>
        Public Function ValidateOnePortfolioUserAsync(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ValidateOnePortfolioUserResponse)
            Dim inValue As SylaNia.RS_Common.ValidateOnePortfolioUserRequest = New SylaNia.RS_Common.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Return CType(Me,SylaNia.RS_Common.ISecurityService).ValidateOnePortfolioUserAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRole(ByVal request As SylaNia.RS_Common.UpdateUserRoleRequest) As SylaNia.RS_Common.UpdateUserRoleResponse Implements SylaNia.RS_Common.ISecurityService.UpdateUserRole
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' Packs user and role, then discards the response. This Sub and the request-taking
        ''' Function share the name UpdateUserRole as overloads told apart by parameter types, so
        ''' the cast here is not needed for lookup but keeps the call on the same interface path as
        ''' the other wrappers.
        ''' </summary>
        Public Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String)
            Dim inValue As SylaNia.RS_Common.UpdateUserRoleRequest = New SylaNia.RS_Common.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            CType(Me,SylaNia.RS_Common.ISecurityService).UpdateUserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRoleAsync(ByVal request As SylaNia.RS_Common.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateUserRoleResponse) Implements SylaNia.RS_Common.ISecurityService.UpdateUserRoleAsync
            Return MyBase.Channel.UpdateUserRoleAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart; unlike the Sub, it hands the caller the response object.
        ''' </summary>
        Public Function UpdateUserRoleAsync(ByVal v_sUser As String, ByVal v_sRole As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateUserRoleResponse)
            Dim inValue As SylaNia.RS_Common.UpdateUserRoleRequest = New SylaNia.RS_Common.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            Return CType(Me,SylaNia.RS_Common.ISecurityService).UpdateUserRoleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISecurityService_DelUserRoleByUserID(ByVal request As SylaNia.RS_Common.DelUserRoleByUserIDRequest) As SylaNia.RS_Common.DelUserRoleByUserIDResponse Implements SylaNia.RS_Common.ISecurityService.DelUserRoleByUserID
            Return MyBase.Channel.DelUserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' Sends only the user identifier and discards the response; the cast routes the call to
        ''' RS_Common_ISecurityService_DelUserRoleByUserID.
        ''' </summary>
        Public Sub DelUserRoleByUserID(ByVal v_sUser As String)
            Dim inValue As SylaNia.RS_Common.DelUserRoleByUserIDRequest = New SylaNia.RS_Common.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            CType(Me,SylaNia.RS_Common.ISecurityService).DelUserRoleByUserID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISecurityService_DelUserRoleByUserIDAsync(ByVal request As SylaNia.RS_Common.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DelUserRoleByUserIDResponse) Implements SylaNia.RS_Common.ISecurityService.DelUserRoleByUserIDAsync
            Return MyBase.Channel.DelUserRoleByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart; the cast routes to
        ''' RS_Common_ISecurityService_DelUserRoleByUserIDAsync.
        ''' </summary>
        Public Function DelUserRoleByUserIDAsync(ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DelUserRoleByUserIDResponse)
            Dim inValue As SylaNia.RS_Common.DelUserRoleByUserIDRequest = New SylaNia.RS_Common.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            Return CType(Me,SylaNia.RS_Common.ISecurityService).DelUserRoleByUserIDAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' XmlSerializer type bound to the FendarenSvc data-contract namespace. Changing that namespace,
    ''' or a property name that becomes an element name, stops it matching the service's XML. Every
    ''' setter raises PropertyChanged, even when the value is unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class UserSecurityInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the value only, and whether it is written depends on
        ''' nextAuthenticationTimeFieldSpecified. Left unset, it is Date's default of midnight, 1
        ''' January of year 1.
        ''' </summary>
        Private nextAuthenticationTimeField As Date
        
        ''' <summary>
        ''' Backs the XmlSerializer Specified pattern: when False the NextAuthenticationTime element
        ''' is left out on serialization, and when reading, XmlSerializer sets it True if the
        ''' element was present.
        ''' </summary>
        Private nextAuthenticationTimeFieldSpecified As Boolean
        
        Private passwordField As String
        
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        Private u_IDField As String
        
        Private clientIPAddressField As String
        
        ''' <summary>
        ''' Setting this does not set NextAuthenticationTimeSpecified, so a caller must set both or
        ''' the value is not sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NextAuthenticationTime() As Date
            Get
                Return Me.nextAuthenticationTimeField
            End Get
            Set
                Me.nextAuthenticationTimeField = value
                Me.RaisePropertyChanged("NextAuthenticationTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer pairs it with
        ''' NextAuthenticationTime by the Specified name suffix, so renaming either breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NextAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.nextAuthenticationTimeFieldSpecified
            End Get
            Set
                Me.nextAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("NextAuthenticationTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing password serialize as an element marked xsi:nil rather than
        ''' being left out; Order 1 places it after NextAuthenticationTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with RequestTimeSpecified the same way as NextAuthenticationTime: setting
        ''' RequestTime alone does not get it written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
                Me.RaisePropertyChanged("RequestTime")
            End Set
        End Property
        
        ''' <summary>
        ''' When False, the RequestTime element is omitted even if RequestTime holds a value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
                Me.RaisePropertyChanged("RequestTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order values 0 to 4 fix the element sequence; once any member has an Order,
        ''' XmlSerializer requires every serialized member to have one, so a new property needs the
        ''' next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property U_ID() As String
            Get
                Return Me.u_IDField
            End Get
            Set
                Me.u_IDField = value
                Me.RaisePropertyChanged("U_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is the property name exactly as cased here, so renaming the property
        ''' changes the element the XML expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property clientIPAddress() As String
            Get
                Return Me.clientIPAddressField
            End Get
            Set
                Me.clientIPAddressField = value
                Me.RaisePropertyChanged("clientIPAddress")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter through RaisePropertyChanged, with the property name as the
        ''' argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters on unobserved instances
        ''' cost only the event-args allocation; Protected lets a derived class signal its own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped message contract: both body members are written inside a RemoveUserSession element
    ''' in the namespace the attribute names, in Order 0 then 1. Changing the wrapper name, the
    ''' namespace or a field name changes the message the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionRequest
        
        ''' <summary>
        ''' Public fields rather than properties: the message contract serializes the fields
        ''' directly, and IsNullable writes a Nothing value as a nil element instead of omitting it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientIpAddress As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the instance before filling the
        ''' fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, so Me. is what makes each assignment target
        ''' the field rather than the parameter.
        ''' </summary>
        Public Sub New(ByVal UserId As String, ByVal clientIpAddress As String)
            MyBase.New
            Me.UserId = UserId
            Me.clientIpAddress = clientIpAddress
        End Sub
    End Class
    
End Namespace
