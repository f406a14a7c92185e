Namespace RS_Setting
    
    ''' <summary>
    ''' Client for ISettingService. Each operation appears four times: a request-message form and
    ''' its Async twin, which are hidden from IntelliSense and forward to the channel, plus a public
    ''' sync and a public async wrapper that build the request from plain arguments. The sync
    ''' wrappers unwrap the result, but the async wrappers return the whole response message. One
    ''' instance owns one channel. Once that channel faults, every later call on the same instance
    ''' fails, so create a new client instead of retrying on it. Dispose closes the channel and
    ''' throws when the channel is faulted, which can hide the first exception in a Using block;
    ''' call Abort on a faulted client instead. The debugger steps over every member of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SettingServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Setting.ISettingService)
        Implements SylaNia.RS_Setting.ISettingService
        
        ''' <summary>
        ''' Reads the endpoint for ISettingService from the application configuration. The client
        ''' cannot be created when the configuration holds no endpoint for this contract, or more
        ''' than one.
        ''' </summary>
        Public Sub New()
            ' Only configuration is touched here. A wrong address or an unreachable service shows
            ' up only on the first operation, when the base class opens the channel implicitly.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of an endpoint element for this contract, not its
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is looked up in the client configuration while the object is built. A name
            ' that matches no endpoint element throws InvalidOperationException here, so a typo
            ' surfaces at construction and not at the first operation call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named endpoint element but sends to
        ''' remoteAddress instead of its configured address. The string must be an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string is parsed into an EndpointAddress before the base class uses it, so a
            ' value that is not a valid URI throws from this constructor. The binding still comes
            ' from the named element, so its transport must accept the scheme of remoteAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress object can also carry headers and an
        ''' identity along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The configured address is replaced as a whole, not merged. Headers or an identity
            ' declared on the endpoint element are not added to remoteAddress, and only the
            ' binding and the behaviors are taken from the element.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all. The binding and the address come only from these
        ''' arguments, so any endpoint settings in the configuration file for this contract are
        ''' ignored.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Standard bindings created in code start with a MaxReceivedMessageSize of 65536
            ' bytes. Large DataTable replies from the read operations below can therefore be
            ' refused unless the caller raises that quota on the binding before passing it in.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the explicit ISettingService member. The public wrapper below calls it through
        ''' the interface, so both paths reach MyBase.Channel in one place. A change made here
        ''' affects both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserList(ByVal request As SylaNia.RS_Setting.Get_UserListRequest) As SylaNia.RS_Setting.Get_UserListResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserList
            ' MyBase.Channel is read on each call and returns the proxy this instance created. If
            ' the client was never opened explicitly, this first use opens it. Service faults and
            ' transport errors pass through unchanged, because nothing in this class catches them.
            Return MyBase.Channel.Get_UserList(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields because the operation takes no arguments. The table is
        ''' returned unchecked, so whatever the service sends, Nothing included, reaches the caller.
        ''' </summary>
        Public Function Get_UserList() As dsClSecurity._UserDataTable
            ' A fresh request is built on every call, so nothing carries over between calls
            ' through it. The empty message is still needed, because each implementing member in
            ' this class takes exactly one request.
            Dim inValue As SylaNia.RS_Setting.Get_UserListRequest = New SylaNia.RS_Setting.Get_UserListRequest()
            ' Calling through the ISettingService cast lands on the Implements member, whatever
            ' that member's own name is. The thread blocks until the reply is read. If the
            ' binding's send timeout runs out first, a TimeoutException is thrown instead.
            Dim retVal As SylaNia.RS_Setting.Get_UserListResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserList(inValue)
            ' Only the result field leaves this method and the response object is dropped here.
            ' That is the difference from the async form, which returns the response itself.
            Return retVal.Get_UserListResult
        End Function
        
        ''' <summary>
        ''' The Advanced state only trims editor listings. The member can still be called from any
        ''' code that has a request message ready. It shares its name with the public wrapper below,
        ''' and the two are told apart by their parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserListAsync(ByVal request As SylaNia.RS_Setting.Get_UserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserListResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserListAsync
            ' The channel's task is handed back without being awaited. This member does not wait
            ' for the reply and leaves all error handling to whoever awaits the task.
            Return MyBase.Channel.Get_UserListAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the sync form, the task yields the response message and not the table. Read
        ''' Get_UserListResult from the awaited response. Service faults are raised when the task is
        ''' awaited.
        ''' </summary>
        Public Function Get_UserListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserListResponse)
            ' The request is built on the calling thread before the task exists. Only the exchange
            ' with the service runs asynchronously.
            Dim inValue As SylaNia.RS_Setting.Get_UserListRequest = New SylaNia.RS_Setting.Get_UserListRequest()
            ' Through the interface this reaches the request-taking Async member above, so both
            ' async paths share the one place where the channel is called.
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The name is kept apart from the one-argument Get_UserByUserID wrapper below. Callers
        ''' normally reach this member through ISettingService, which is what the wrapper does by
        ''' casting Me. The same naming holds for every member here that carries the
        ''' RS_Setting_ISettingService_ prefix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserByUserID(ByVal request As SylaNia.RS_Setting.Get_UserByUserIDRequest) As SylaNia.RS_Setting.Get_UserByUserIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserByUserID
            ' The request goes out exactly as the caller built it. Nothing here reads or checks
            ' its v_UserID before sending.
            Return MyBase.Channel.Get_UserByUserID(request)
        End Function
        
        ''' <summary>
        ''' v_UserID is sent as given. An empty or Nothing ID is not rejected here, so the service
        ''' decides what comes back.
        ''' </summary>
        Public Function Get_UserByUserID(ByVal v_UserID As String) As dsClSecurity._UserDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserByUserIDRequest = New SylaNia.RS_Setting.Get_UserByUserIDRequest()
            ' The argument is copied without trimming or case change. For example, an ID typed
            ' with a trailing space is sent with that space, and whether it matches is up to the
            ' service.
            inValue.v_UserID = v_UserID
            ' The cast is the only route from here to RS_Setting_ISettingService_Get_UserByUserID,
            ' because that member's own name differs from the contract name the interface uses.
            Dim retVal As SylaNia.RS_Setting.Get_UserByUserIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserByUserID(inValue)
            ' Whatever table the reply holds for an ID that matches no user is passed through as
            ' it is. Test it for Nothing and for zero rows before reading the first row.
            Return retVal.Get_UserByUserIDResult
        End Function
        
        ''' <summary>
        ''' Like the prefixed sync member above, this member is reached from the public wrapper only
        ''' through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserByUserIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserByUserIDAsync
            ' Errors raised during the exchange surface when the returned task is awaited or its
            ' Result is read, not at this return.
            Return MyBase.Channel.Get_UserByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Callers read Get_UserByUserIDResult from the awaited response to get the table. The
        ''' v_UserID value is fixed in the request before the task starts.
        ''' </summary>
        Public Function Get_UserByUserIDAsync(ByVal v_UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserByUserIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserByUserIDRequest = New SylaNia.RS_Setting.Get_UserByUserIDRequest()
            inValue.v_UserID = v_UserID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserByUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Update members still return a response message from the channel, even though the public
        ''' sync wrapper discards it. This keeps the sync and async shapes parallel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User(ByVal request As SylaNia.RS_Setting.Update_UserRequest) As SylaNia.RS_Setting.Update_UserResponse Implements SylaNia.RS_Setting.ISettingService.Update_User
            ' The table in the request is written into the message during this call. Edits made to
            ' the caller's table after it returns were not part of what was sent.
            Return MyBase.Channel.Update_User(request)
        End Function
        
        ''' <summary>
        ''' Nothing from the service is written back into v_DT, because the response is discarded,
        ''' so any values the service assigns while saving are not seen here; read the user again to
        ''' get them. A DataTable is serialized as a diffgram that carries each row's state, so
        ''' calling AcceptChanges before this call would send every row as Unchanged. Call it only
        ''' after this returns.
        ''' </summary>
        Public Sub Update_User(ByVal v_DT As dsClSecurity._UserDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_UserRequest = New SylaNia.RS_Setting.Update_UserRequest()
            inValue.v_DT = v_DT
            ' A failed save throws here. This wrapper never calls AcceptChanges or alters the
            ' table, so v_DT keeps its pending row states, and the same table can be sent again
            ' through a new client.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_User(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the member above. Its task completes with the update response once the
        ''' service has answered.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserAsync(ByVal request As SylaNia.RS_Setting.Update_UserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserResponse) Implements SylaNia.RS_Setting.ISettingService.Update_UserAsync
            Return MyBase.Channel.Update_UserAsync(request)
        End Function
        
        ''' <summary>
        ''' The response of an update carries no result. Await it only to learn whether the save
        ''' failed, and make no changes to v_DT that should be saved until then.
        ''' </summary>
        Public Function Update_UserAsync(ByVal v_DT As dsClSecurity._UserDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserResponse)
            Dim inValue As SylaNia.RS_Setting.Update_UserRequest = New SylaNia.RS_Setting.Update_UserRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This member keeps the contract's own name. Code holding the class can call it directly
        ''' with a Get_UserSessionsRequest, while the no-argument overload below goes through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserSessions(ByVal request As SylaNia.RS_Setting.Get_UserSessionsRequest) As SylaNia.RS_Setting.Get_UserSessionsResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserSessions
            Return MyBase.Channel.Get_UserSessions(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other reads, this one returns an array of UserSecurityInfo and not a typed
        ''' table. The array is returned unchecked.
        ''' </summary>
        Public Function Get_UserSessions() As UserSecurityInfo()
            ' The empty request is still needed, because every implementing member in this class
            ' takes one request message even when the operation has no arguments.
            Dim inValue As SylaNia.RS_Setting.Get_UserSessionsRequest = New SylaNia.RS_Setting.Get_UserSessionsRequest()
            Dim retVal As SylaNia.RS_Setting.Get_UserSessionsResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserSessions(inValue)
            ' Each array element is built from the reply, so editing these objects changes nothing
            ' on the service. Sessions are ended through RemoveUserSession.
            Return retVal.Get_UserSessionsResult
        End Function
        
        ''' <summary>
        ''' The channel's task is returned directly. No continuation is added here, so the caller
        ''' decides where code after the await runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserSessionsAsync(ByVal request As SylaNia.RS_Setting.Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserSessionsResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserSessionsAsync
            Return MyBase.Channel.Get_UserSessionsAsync(request)
        End Function
        
        ''' <summary>
        ''' The array sits in Get_UserSessionsResult of the awaited response and may hold no
        ''' elements. Check it for Nothing and for zero length before indexing into it.
        ''' </summary>
        Public Function Get_UserSessionsAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserSessionsResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserSessionsRequest = New SylaNia.RS_Setting.Get_UserSessionsRequest()
            ' Only building the request runs before the task is returned. Waiting for the sessions
            ' is left to the caller's await.
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserSessionsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Shares its name with the two-string wrapper below and is told apart by its single
        ''' request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveUserSession(ByVal request As SylaNia.RS_Setting.RemoveUserSessionRequest) As SylaNia.RS_Setting.RemoveUserSessionResponse Implements SylaNia.RS_Setting.ISettingService.RemoveUserSession
            ' At this level the service's Boolean stays inside the response message; only the sync
            ' wrapper unwraps it.
            Return MyBase.Channel.RemoveUserSession(request)
        End Function
        
        ''' <summary>
        ''' The user and the client address travel together in one request. The Boolean is the
        ''' service's answer, and transport failures throw instead of returning False.
        ''' </summary>
        Public Function RemoveUserSession(ByVal UserId As String, ByVal clientIpAddress As String) As Boolean
            Dim inValue As SylaNia.RS_Setting.RemoveUserSessionRequest = New SylaNia.RS_Setting.RemoveUserSessionRequest()
            inValue.UserId = UserId
            ' clientIpAddress is a plain String and is sent as given. No parsing or format check
            ' happens on this side, so an IPv6 text passes just like an IPv4 one.
            inValue.clientIpAddress = clientIpAddress
            ' Both values are set in the request before this call, so UserId and clientIpAddress
            ' always reach the service in the same message.
            Dim retVal As SylaNia.RS_Setting.RemoveUserSessionResponse = CType(Me,SylaNia.RS_Setting.ISettingService).RemoveUserSession(inValue)
            Return retVal.RemoveUserSessionResult
        End Function
        
        ''' <summary>
        ''' Task-based twin of the request-taking member above. Its task yields the response message
        ''' that holds the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveUserSessionAsync(ByVal request As SylaNia.RS_Setting.RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.RemoveUserSessionResponse) Implements SylaNia.RS_Setting.ISettingService.RemoveUserSessionAsync
            Return MyBase.Channel.RemoveUserSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' A completed task only shows that a reply arrived. Read RemoveUserSessionResult from the
        ''' awaited response to learn the service's answer.
        ''' </summary>
        Public Function RemoveUserSessionAsync(ByVal UserId As String, ByVal clientIpAddress As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.RemoveUserSessionResponse)
            Dim inValue As SylaNia.RS_Setting.RemoveUserSessionRequest = New SylaNia.RS_Setting.RemoveUserSessionRequest()
            inValue.UserId = UserId
            inValue.clientIpAddress = clientIpAddress
            Return CType(Me,SylaNia.RS_Setting.ISettingService).RemoveUserSessionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request, like Get_UserList. It keeps the contract name, so it sits beside
        ''' the no-argument wrapper as an overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRoleList(ByVal request As SylaNia.RS_Setting.Get_UserRoleListRequest) As SylaNia.RS_Setting.Get_UserRoleListResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserRoleList
            Return MyBase.Channel.Get_UserRoleList(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole role table. Get_UserRoleByRoleID returns the same table type for one
        ''' role ID.
        ''' </summary>
        Public Function Get_UserRoleList() As dsClSecurity._UserRoleDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserRoleListRequest = New SylaNia.RS_Setting.Get_UserRoleListRequest()
            Dim retVal As SylaNia.RS_Setting.Get_UserRoleListResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRoleList(inValue)
            ' Nothing is cached between calls. Each call fetches the role list again, so two calls
            ' can return different tables if roles change in between.
            Return retVal.Get_UserRoleListResult
        End Function
        
        ''' <summary>
        ''' The task from here completes with the response message, and the role table is read from
        ''' its Get_UserRoleListResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRoleListAsync(ByVal request As SylaNia.RS_Setting.Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleListResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserRoleListAsync
            Return MyBase.Channel.Get_UserRoleListAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the empty request synchronously and returns the channel's task. Awaiting it
        ''' yields the response, not the table.
        ''' </summary>
        Public Function Get_UserRoleListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleListResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserRoleListRequest = New SylaNia.RS_Setting.Get_UserRoleListRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRoleListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' v_sRoleID is the request field used here. The role permission lookup and the user-role
        ''' lookup by role use the same field name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserRoleByRoleID(ByVal request As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest) As SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserRoleByRoleID
            Return MyBase.Channel.Get_UserRoleByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Returns a table, not a single row, so even a lookup by one ID has to be read through the
        ''' rows. Zero rows means the reply held no match.
        ''' </summary>
        Public Function Get_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._UserRoleDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest = New SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest()
            ' The ID is copied unchanged. For example, a role ID with a leading space is sent with
            ' that space, because no trimming happens here.
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRoleByRoleID(inValue)
            Return retVal.Get_UserRoleByRoleIDResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface, like its sync partner, because of the prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserRoleByRoleIDAsync
            Return MyBase.Channel.Get_UserRoleByRoleIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The role ID is fixed in the request before the task starts, so assigning the caller's
        ''' variable afterwards does not affect the call.
        ''' </summary>
        Public Function Get_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest = New SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRoleByRoleIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The update arrives here as a request holding the role table; the channel call is the
        ''' only work done.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserRole(ByVal request As SylaNia.RS_Setting.Update_UserRoleRequest) As SylaNia.RS_Setting.Update_UserRoleResponse Implements SylaNia.RS_Setting.ISettingService.Update_UserRole
            Return MyBase.Channel.Update_UserRole(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_UserRole(ByVal v_DT As dsClSecurity._UserRoleDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_UserRoleRequest = New SylaNia.RS_Setting.Update_UserRoleRequest()
            inValue.v_DT = v_DT
            ' A failed save throws here. This wrapper changes no row states in v_DT either way, so
            ' after a success the caller decides when to call AcceptChanges.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserRole(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the role update. Its task completes with the update response, which the
        ''' public wrapper below also returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserRoleAsync(ByVal request As SylaNia.RS_Setting.Update_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRoleResponse) Implements SylaNia.RS_Setting.ISettingService.Update_UserRoleAsync
            Return MyBase.Channel.Update_UserRoleAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is set into the request before the task starts. Keep it unchanged until the
        ''' task has finished if the saved rows must match the local ones.
        ''' </summary>
        Public Function Update_UserRoleAsync(ByVal v_DT As dsClSecurity._UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRoleResponse)
            Dim inValue As SylaNia.RS_Setting.Update_UserRoleRequest = New SylaNia.RS_Setting.Update_UserRoleRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserRoleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the role permission lookup, reached from the wrapper only through
        ''' the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_RolePermissionByRoleID(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest) As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_RolePermissionByRoleID
            Return MyBase.Channel.Get_User_RolePermissionByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Returns the permissions for one role. Get_User_RolePermissionByItemID returns the same
        ''' table type filtered by item instead.
        ''' </summary>
        Public Function Get_User_RolePermissionByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_RolePermissionDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_RolePermissionByRoleID(inValue)
            ' The permission table is returned as the service built it. Its rows are not grouped
            ' or sorted here, so any order the caller needs must be applied locally.
            Return retVal.Get_User_RolePermissionByRoleIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the prefixed sync member above, also reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_RolePermissionByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_RolePermissionByRoleIDAsync
            Return MyBase.Channel.Get_User_RolePermissionByRoleIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response, and the permission table is in
        ''' Get_User_RolePermissionByRoleIDResult.
        ''' </summary>
        Public Function Get_User_RolePermissionByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_RolePermissionByRoleIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the item lookup. Like the role lookup, it returns the permission
        ''' table inside a response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_RolePermissionByItemID(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest) As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_RolePermissionByItemID
            Return MyBase.Channel.Get_User_RolePermissionByItemID(request)
        End Function
        
        ''' <summary>
        ''' The same table type as the role query, but filtered by item ID.
        ''' </summary>
        Public Function Get_User_RolePermissionByItemID(ByVal v_sItemID As String) As dsClSecurity._User_RolePermissionDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest()
            ' Only v_sItemID is sent and no role is part of this request, so any filtering by role
            ' happens on the caller's side after the table arrives.
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_RolePermissionByItemID(inValue)
            ' The same _User_RolePermissionDataTable type as the role query comes back, so one
            ' grid or loop can show either result.
            Return retVal.Get_User_RolePermissionByItemIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the item lookup, reached only through the interface because of its
        ''' prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_RolePermissionByItemIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_RolePermissionByItemIDAsync
            Return MyBase.Channel.Get_User_RolePermissionByItemIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_User_RolePermissionByItemIDResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_User_RolePermissionByItemIDAsync(ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest()
            inValue.v_sItemID = v_sItemID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_RolePermissionByItemIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the permission save; the only work done is the channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_RolePermission(ByVal request As SylaNia.RS_Setting.Update_User_RolePermissionRequest) As SylaNia.RS_Setting.Update_User_RolePermissionResponse Implements SylaNia.RS_Setting.ISettingService.Update_User_RolePermission
            Return MyBase.Channel.Update_User_RolePermission(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_User_RolePermission(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_User_RolePermissionRequest = New SylaNia.RS_Setting.Update_User_RolePermissionRequest()
            inValue.v_DT = v_DT
            ' Returns only after the service has answered. A fault or transport error throws, and
            ' v_DT is left as it was, pending row states included.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_RolePermission(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the permission save. Its task completes with the update response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_RolePermissionAsync(ByVal request As SylaNia.RS_Setting.Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_RolePermissionResponse) Implements SylaNia.RS_Setting.ISettingService.Update_User_RolePermissionAsync
            Return MyBase.Channel.Update_User_RolePermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is placed in the request before the channel's task is returned. Awaiting that
        ''' task is the only way to learn whether the save failed.
        ''' </summary>
        Public Function Update_User_RolePermissionAsync(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_RolePermissionResponse)
            Dim inValue As SylaNia.RS_Setting.Update_User_RolePermissionRequest = New SylaNia.RS_Setting.Update_User_RolePermissionRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_RolePermissionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the fund group lookup by one ID, reached only through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserFundGrpByID(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrpByID
            Return MyBase.Channel.Get_User_UserFundGrpByID(request)
        End Function
        
        ''' <summary>
        ''' One ID only. Use Get_User_UserFundGrpByID_FundGrp to narrow the result to one fund group
        ''' as well.
        ''' </summary>
        Public Function Get_User_UserFundGrpByID(ByVal v_sID As String) As dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrpByID(inValue)
            ' The fund group table from the reply is returned as it is, with no local filtering.
            Return retVal.Get_User_UserFundGrpByIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the one-ID fund group lookup, also prefixed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserFundGrpByIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrpByIDAsync
            Return MyBase.Channel.Get_User_UserFundGrpByIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_User_UserFundGrpByIDResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_User_UserFundGrpByIDAsync(ByVal v_sID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest()
            inValue.v_sID = v_sID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrpByIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and sits beside the two-string wrapper as an overload, told
        ''' apart by its single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrpByID_FundGrp(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrpByID_FundGrp
            Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrp(request)
        End Function
        
        ''' <summary>
        ''' v_sID comes before v_sFundGrp. Both are String, so swapped arguments compile and send a
        ''' different query.
        ''' </summary>
        Public Function Get_User_UserFundGrpByID_FundGrp(ByVal v_sID As String, ByVal v_sFundGrp As String) As dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest()
            ' The two assignments go to separate named fields, so their order here does not
            ' matter; only the parameter order callers see does.
            inValue.v_sID = v_sID
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrpByID_FundGrp(inValue)
            ' Returns the same _User_UserFundGrpDataTable type as the one-ID lookup, so both
            ' results can be handled by the same code.
            Return retVal.Get_User_UserFundGrpByID_FundGrpResult
        End Function
        
        ''' <summary>
        ''' Async twin of the two-value fund group lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrpByID_FundGrpAsync
            Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets both fields before returning the task. The response's
        ''' Get_User_UserFundGrpByID_FundGrpResult holds the table.
        ''' </summary>
        Public Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal v_sID As String, ByVal v_sFundGrp As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest()
            inValue.v_sID = v_sID
            inValue.v_sFundGrp = v_sFundGrp
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrpByID_FundGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and keeps the contract name. The no-argument wrapper below
        ''' reaches it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrp(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrp
            Return MyBase.Channel.Get_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter at all, unlike the two ID-based fund group reads, so whatever rows the
        ''' service returns come back in one table.
        ''' </summary>
        Public Function Get_User_UserFundGrp() As dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpRequest()
            Dim retVal As SylaNia.RS_Setting.Get_User_UserFundGrpResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrp(inValue)
            Return retVal.Get_User_UserFundGrpResult
        End Function
        
        ''' <summary>
        ''' Async twin of the unfiltered fund group read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_UserFundGrpAsync
            Return MyBase.Channel.Get_User_UserFundGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_User_UserFundGrpResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_User_UserFundGrpAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_UserFundGrpRequest = New SylaNia.RS_Setting.Get_User_UserFundGrpRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserFundGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the fund group save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_UserFundGrp(ByVal request As SylaNia.RS_Setting.Update_User_UserFundGrpRequest) As SylaNia.RS_Setting.Update_User_UserFundGrpResponse Implements SylaNia.RS_Setting.ISettingService.Update_User_UserFundGrp
            Return MyBase.Channel.Update_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_User_UserFundGrp(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_User_UserFundGrpRequest = New SylaNia.RS_Setting.Update_User_UserFundGrpRequest()
            inValue.v_DT = v_DT
            ' Returns only after the service answers. A failure throws, and nothing here changes
            ' v_DT, so its pending rows can be sent again.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_UserFundGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the fund group save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Setting.Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserFundGrpResponse) Implements SylaNia.RS_Setting.ISettingService.Update_User_UserFundGrpAsync
            Return MyBase.Channel.Update_User_UserFundGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the update response once the service has handled the fund group
        ''' rows. Await it before treating the save as done.
        ''' </summary>
        Public Function Update_User_UserFundGrpAsync(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserFundGrpResponse)
            Dim inValue As SylaNia.RS_Setting.Update_User_UserFundGrpRequest = New SylaNia.RS_Setting.Update_User_UserFundGrpRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_UserFundGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the user-role lookup by role.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserRoleByRoleID(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest) As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_UserRoleByRoleID
            Return MyBase.Channel.Get_User_UserRoleByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Filters the user-to-role table by role. Get_User_UserRoleByUserID returns the same table
        ''' type filtered by user.
        ''' </summary>
        Public Function Get_User_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_UserRoleDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserRoleByRoleID(inValue)
            Return retVal.Get_User_UserRoleByRoleIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the user-role lookup by role.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_UserRoleByRoleIDAsync
            Return MyBase.Channel.Get_User_UserRoleByRoleIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response, and the table is in Get_User_UserRoleByRoleIDResult.
        ''' </summary>
        Public Function Get_User_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserRoleByRoleIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the user-role lookup by user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserRoleByUserID(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest) As SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_UserRoleByUserID
            Return MyBase.Channel.Get_User_UserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' The request field is UserID, without the v_s prefix used by most other requests.
        ''' </summary>
        Public Function Get_User_UserRoleByUserID(ByVal UserID As String) As dsClSecurity._User_UserRoleDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest()
            ' Get_UserByUserID sets v_UserID and Get_UserPasswordHstByUserID sets v_sUserID, so
            ' each wrapper must set the field its own request type declares.
            inValue.UserID = UserID
            Dim retVal As SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserRoleByUserID(inValue)
            Return retVal.Get_User_UserRoleByUserIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the user-role lookup by user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_User_UserRoleByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_UserRoleByUserIDAsync
            Return MyBase.Channel.Get_User_UserRoleByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The user's role rows are in Get_User_UserRoleByUserIDResult of the awaited response.
        ''' </summary>
        Public Function Get_User_UserRoleByUserIDAsync(ByVal UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest()
            inValue.UserID = UserID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_UserRoleByUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the user-role save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_UserRole(ByVal request As SylaNia.RS_Setting.Update_User_UserRoleRequest) As SylaNia.RS_Setting.Update_User_UserRoleResponse Implements SylaNia.RS_Setting.ISettingService.Update_User_UserRole
            Return MyBase.Channel.Update_User_UserRole(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_User_UserRole(ByVal v_DT As dsClSecurity._User_UserRoleDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_User_UserRoleRequest = New SylaNia.RS_Setting.Update_User_UserRoleRequest()
            inValue.v_DT = v_DT
            ' A failed save throws here with v_DT unchanged, and the user-role rows keep the
            ' states they had before the call.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_UserRole(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the user-role save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_UserRoleAsync(ByVal request As SylaNia.RS_Setting.Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserRoleResponse) Implements SylaNia.RS_Setting.ISettingService.Update_User_UserRoleAsync
            Return MyBase.Channel.Update_User_UserRoleAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets v_DT and returns the channel's task. Awaiting it is the only signal that the
        ''' user-role save went through.
        ''' </summary>
        Public Function Update_User_UserRoleAsync(ByVal v_DT As dsClSecurity._User_UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserRoleResponse)
            Dim inValue As SylaNia.RS_Setting.Update_User_UserRoleRequest = New SylaNia.RS_Setting.Update_User_UserRoleRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_UserRoleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and sits beside the two-string wrapper as an overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_Type(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest) As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_DashBoardByID_Type
            Return MyBase.Channel.Get_User_DashBoardByID_Type(request)
        End Function
        
        ''' <summary>
        ''' v_sUID comes before v_sDashBoard_Type. Both are String, so the compiler does not catch a
        ''' swap.
        ''' </summary>
        Public Function Get_User_DashBoardByID_Type(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As dsClSecurity._User_DashBoardDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest()
            ' v_sUID is the user field in the dashboard requests, a different spelling from the
            ' UserID fields of the user calls.
            inValue.v_sUID = v_sUID
            inValue.v_sDashBoard_Type = v_sDashBoard_Type
            Dim retVal As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_DashBoardByID_Type(inValue)
            ' Returns _User_DashBoardDataTable, the same type as Get_User_DashBoardByID_Item, so
            ' both lookups feed the same kind of table.
            Return retVal.Get_User_DashBoardByID_TypeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the dashboard lookup by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_TypeAsync(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_DashBoardByID_TypeAsync
            Return MyBase.Channel.Get_User_DashBoardByID_TypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Both strings are fixed in the request before the task starts. The dashboard table is in
        ''' Get_User_DashBoardByID_TypeResult.
        ''' </summary>
        Public Function Get_User_DashBoardByID_TypeAsync(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest()
            inValue.v_sUID = v_sUID
            inValue.v_sDashBoard_Type = v_sDashBoard_Type
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_DashBoardByID_TypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name, like the type lookup above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_Item(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest) As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_DashBoardByID_Item
            Return MyBase.Channel.Get_User_DashBoardByID_Item(request)
        End Function
        
        ''' <summary>
        ''' v_sUID comes before v_sItemID. Both are String, so the compiler does not catch a swap.
        ''' </summary>
        Public Function Get_User_DashBoardByID_Item(ByVal v_sUID As String, ByVal v_sItemID As String) As dsClSecurity._User_DashBoardDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest()
            ' Here the item ID takes the place that the dashboard type has in
            ' Get_User_DashBoardByID_Type. Code switching between the two calls must change what
            ' it passes as the second argument.
            inValue.v_sUID = v_sUID
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_DashBoardByID_Item(inValue)
            Return retVal.Get_User_DashBoardByID_ItemResult
        End Function
        
        ''' <summary>
        ''' Async twin of the dashboard lookup by item.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_ItemAsync(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_DashBoardByID_ItemAsync
            Return MyBase.Channel.Get_User_DashBoardByID_ItemAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_User_DashBoardByID_ItemResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_User_DashBoardByID_ItemAsync(ByVal v_sUID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest()
            inValue.v_sUID = v_sUID
            inValue.v_sItemID = v_sItemID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_DashBoardByID_ItemAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the dashboard save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_DashBoard(ByVal request As SylaNia.RS_Setting.Update_User_DashBoardRequest) As SylaNia.RS_Setting.Update_User_DashBoardResponse Implements SylaNia.RS_Setting.ISettingService.Update_User_DashBoard
            Return MyBase.Channel.Update_User_DashBoard(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_User_DashBoard(ByVal v_DT As dsClSecurity._User_DashBoardDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_User_DashBoardRequest = New SylaNia.RS_Setting.Update_User_DashBoardRequest()
            inValue.v_DT = v_DT
            ' A failed save throws and leaves v_DT unchanged. After a success, the caller decides
            ' when to accept the row changes locally.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_DashBoard(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the dashboard save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_User_DashBoardAsync(ByVal request As SylaNia.RS_Setting.Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_DashBoardResponse) Implements SylaNia.RS_Setting.ISettingService.Update_User_DashBoardAsync
            Return MyBase.Channel.Update_User_DashBoardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the channel's task once v_DT is in the request. The save is confirmed only when
        ''' that task completes without a fault.
        ''' </summary>
        Public Function Update_User_DashBoardAsync(ByVal v_DT As dsClSecurity._User_DashBoardDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_DashBoardResponse)
            Dim inValue As SylaNia.RS_Setting.Update_User_DashBoardRequest = New SylaNia.RS_Setting.Update_User_DashBoardRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_User_DashBoardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and returns the whole permission table, unlike
        ''' GetUserItemPermission, which returns a single Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserPermission(ByVal request As SylaNia.RS_Setting.Get_UserPermissionRequest) As SylaNia.RS_Setting.Get_UserPermissionResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserPermission
            Return MyBase.Channel.Get_UserPermission(request)
        End Function
        
        ''' <summary>
        ''' No filter is sent, so the full _UserPermissionDataTable arrives in one reply.
        ''' GetUserItemPermission returns one answer for one user and one item instead.
        ''' </summary>
        Public Function Get_UserPermission() As dsClSecurity._UserPermissionDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserPermissionRequest = New SylaNia.RS_Setting.Get_UserPermissionRequest()
            Dim retVal As SylaNia.RS_Setting.Get_UserPermissionResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPermission(inValue)
            Return retVal.Get_UserPermissionResult
        End Function
        
        ''' <summary>
        ''' Async twin of the full permission read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserPermissionAsync(ByVal request As SylaNia.RS_Setting.Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPermissionResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserPermissionAsync
            Return MyBase.Channel.Get_UserPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_UserPermissionResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_UserPermissionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPermissionResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserPermissionRequest = New SylaNia.RS_Setting.Get_UserPermissionRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPermissionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the password history lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserPasswordHstByUserID(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest) As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserPasswordHstByUserID
            Return MyBase.Channel.Get_UserPasswordHstByUserID(request)
        End Function
        
        Public Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPasswordHstByUserID(inValue)
            Return retVal.Get_UserPasswordHstByUserIDResult
        End Function
        
        ''' <summary>
        ''' Async twin of the password history lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserPasswordHstByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserPasswordHstByUserIDAsync
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The history table is in Get_UserPasswordHstByUserIDResult of the awaited response.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPasswordHstByUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the All variant. It calls a different operation from the one
        ''' above, using a request with the same single field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserPasswordHstByUserIDAll(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest) As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserPasswordHstByUserIDAll
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAll(request)
        End Function
        
        ''' <summary>
        ''' This sends the same single v_sUserID as Get_UserPasswordHstByUserID and differs only in
        ''' the operation called. How the two results differ is decided by the service alone.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest()
            ' The field name matches the non-All call, so code can move between the two by
            ' changing only the method name.
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPasswordHstByUserIDAll(inValue)
            Return retVal.Get_UserPasswordHstByUserIDAllResult
        End Function
        
        ''' <summary>
        ''' Async twin of the All variant.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_UserPasswordHstByUserIDAllAsync(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserPasswordHstByUserIDAllAsync
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAllAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_UserPasswordHstByUserIDAllResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserIDAllAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest()
            inValue.v_sUserID = v_sUserID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserPasswordHstByUserIDAllAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the password history save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserPasswordHst(ByVal request As SylaNia.RS_Setting.Update_UserPasswordHstRequest) As SylaNia.RS_Setting.Update_UserPasswordHstResponse Implements SylaNia.RS_Setting.ISettingService.Update_UserPasswordHst
            Return MyBase.Channel.Update_UserPasswordHst(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_UserPasswordHst(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_UserPasswordHstRequest = New SylaNia.RS_Setting.Update_UserPasswordHstRequest()
            inValue.v_DT = v_DT
            ' A failed save throws here. This wrapper accepts or removes no rows, so v_DT looks
            ' the same afterwards.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserPasswordHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the password history save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserPasswordHstAsync(ByVal request As SylaNia.RS_Setting.Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserPasswordHstResponse) Implements SylaNia.RS_Setting.ISettingService.Update_UserPasswordHstAsync
            Return MyBase.Channel.Update_UserPasswordHstAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task once v_DT is in the request. Keep the table unchanged until the task
        ''' completes.
        ''' </summary>
        Public Function Update_UserPasswordHstAsync(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserPasswordHstResponse)
            Dim inValue As SylaNia.RS_Setting.Update_UserPasswordHstRequest = New SylaNia.RS_Setting.Update_UserPasswordHstRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserPasswordHstAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and keeps the contract name. The wrapper below reaches it as an
        ''' overload through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRestrictedPassword(ByVal request As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest) As SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse Implements SylaNia.RS_Setting.ISettingService.Get_UserRestrictedPassword
            Return MyBase.Channel.Get_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' Takes no argument and returns the whole restricted-password table as the service sends
        ''' it.
        ''' </summary>
        Public Function Get_UserRestrictedPassword() As dsClSecurity._UserRestrictedPasswordDataTable
            Dim inValue As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest = New SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest()
            Dim retVal As SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRestrictedPassword(inValue)
            ' Nothing is cached, so each call fetches the full restricted-password table again.
            Return retVal.Get_UserRestrictedPasswordResult
        End Function
        
        ''' <summary>
        ''' Async twin of the restricted-password read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse) Implements SylaNia.RS_Setting.ISettingService.Get_UserRestrictedPasswordAsync
            Return MyBase.Channel.Get_UserRestrictedPasswordAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_UserRestrictedPasswordResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_UserRestrictedPasswordAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse)
            Dim inValue As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest = New SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_UserRestrictedPasswordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the lookup by Pass, reached from the wrapper only through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetRSTPasswordByName(ByVal request As SylaNia.RS_Setting.GetRSTPasswordByNameRequest) As SylaNia.RS_Setting.GetRSTPasswordByNameResponse Implements SylaNia.RS_Setting.ISettingService.GetRSTPasswordByName
            Return MyBase.Channel.GetRSTPasswordByName(request)
        End Function
        
        ''' <summary>
        ''' Pass is the only field of the request and is sent as given. The table from the service
        ''' is returned unchecked.
        ''' </summary>
        Public Function GetRSTPasswordByName(ByVal Pass As String) As dsClSecurity._UserRestrictedPasswordDataTable
            Dim inValue As SylaNia.RS_Setting.GetRSTPasswordByNameRequest = New SylaNia.RS_Setting.GetRSTPasswordByNameRequest()
            ' The value is copied as given, with no trimming or case folding. Any such normalizing
            ' is left to the service.
            inValue.Pass = Pass
            Dim retVal As SylaNia.RS_Setting.GetRSTPasswordByNameResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetRSTPasswordByName(inValue)
            Return retVal.GetRSTPasswordByNameResult
        End Function
        
        ''' <summary>
        ''' Async twin of the lookup by Pass.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetRSTPasswordByNameAsync(ByVal request As SylaNia.RS_Setting.GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRSTPasswordByNameResponse) Implements SylaNia.RS_Setting.ISettingService.GetRSTPasswordByNameAsync
            Return MyBase.Channel.GetRSTPasswordByNameAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetRSTPasswordByNameResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetRSTPasswordByNameAsync(ByVal Pass As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRSTPasswordByNameResponse)
            Dim inValue As SylaNia.RS_Setting.GetRSTPasswordByNameRequest = New SylaNia.RS_Setting.GetRSTPasswordByNameRequest()
            inValue.Pass = Pass
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetRSTPasswordByNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the restricted-password save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserRestrictedPassword(ByVal request As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest) As SylaNia.RS_Setting.Update_UserRestrictedPasswordResponse Implements SylaNia.RS_Setting.ISettingService.Update_UserRestrictedPassword
            Return MyBase.Channel.Update_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' This request field is DT, not v_DT as in the other update calls. Keep the name in step
        ''' with the request type.
        ''' </summary>
        Public Sub Update_UserRestrictedPassword(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest = New SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest()
            inValue.DT = DT
            ' A failed save throws here, and the row states of DT stay as they were.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserRestrictedPassword(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the restricted-password save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRestrictedPasswordResponse) Implements SylaNia.RS_Setting.ISettingService.Update_UserRestrictedPasswordAsync
            Return MyBase.Channel.Update_UserRestrictedPasswordAsync(request)
        End Function
        
        ''' <summary>
        ''' The request field set here is DT, as in the sync form. Awaiting the task is the only way
        ''' to see a failed save.
        ''' </summary>
        Public Function Update_UserRestrictedPasswordAsync(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRestrictedPasswordResponse)
            Dim inValue As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest = New SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserRestrictedPasswordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the sign-in log save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserAuthenticationLog(ByVal request As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest) As SylaNia.RS_Setting.Update_UserAuthenticationLogResponse Implements SylaNia.RS_Setting.ISettingService.Update_UserAuthenticationLog
            Return MyBase.Channel.Update_UserAuthenticationLog(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing from the response is copied back into
        ''' v_DT.
        ''' </summary>
        Public Sub Update_UserAuthenticationLog(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable)
            Dim inValue As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest = New SylaNia.RS_Setting.Update_UserAuthenticationLogRequest()
            inValue.v_DT = v_DT
            ' A failure throws and leaves the log rows pending in v_DT, so resending the same
            ' table sends the same Added rows again.
            CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserAuthenticationLog(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the sign-in log save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Update_UserAuthenticationLogAsync(ByVal request As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserAuthenticationLogResponse) Implements SylaNia.RS_Setting.ISettingService.Update_UserAuthenticationLogAsync
            Return MyBase.Channel.Update_UserAuthenticationLogAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task once v_DT is set. Awaiting it tells whether the log rows were accepted.
        ''' </summary>
        Public Function Update_UserAuthenticationLogAsync(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserAuthenticationLogResponse)
            Dim inValue As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest = New SylaNia.RS_Setting.Update_UserAuthenticationLogRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Update_UserAuthenticationLogAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and sits beside the two-string wrapper as an overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_AuthenticationLogByU_ID_Event_Type
            Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_Type(request)
        End Function
        
        ''' <summary>
        ''' v_sUser comes before v_sEventType. Both are String, so the compiler does not catch a
        ''' swap.
        ''' </summary>
        Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal v_sUser As String, ByVal v_sEventType As String) As dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
            ' v_sUser is the user field of the log requests, another spelling beside UserID and
            ' v_sUserID.
            inValue.v_sUser = v_sUser
            inValue.v_sEventType = v_sEventType
            Dim retVal As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AuthenticationLogByU_ID_Event_Type(inValue)
            Return retVal.Get_User_AuthenticationLogByU_ID_Event_TypeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the log lookup by user and event type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_AuthenticationLogByU_ID_Event_TypeAsync
            Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_TypeAsync(request)
        End Function
        
        ''' <summary>
        ''' The log table is in Get_User_AuthenticationLogByU_ID_Event_TypeResult of the awaited
        ''' response.
        ''' </summary>
        Public Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal v_sUser As String, ByVal v_sEventType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sEventType = v_sEventType
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AuthenticationLogByU_ID_Event_TypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The name spells AUthentication with a capital U, unlike the event type lookup above, so
        ''' a search by name must try both spellings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_AUthenticationLogByU_ID_DateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRange(request)
        End Function
        
        ''' <summary>
        ''' v_DtStart and v_DTEnd are both Date, so a swapped pair compiles. Nothing passed for
        ''' either arrives as Date.MinValue. Give both bounds the same DateTimeKind so that the pair
        ''' describes one clock. Whether the end bound is inclusive is left to the service.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
            ' The user and both bounds are copied as given. Nothing here checks that v_DtStart is
            ' not later than v_DTEnd, so a reversed range is sent as it is.
            inValue.v_sUser = v_sUser
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            Dim retVal As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AUthenticationLogByU_ID_DateRange(inValue)
            Return retVal.Get_User_AUthenticationLogByU_ID_DateRangeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the log lookup by user and date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_AUthenticationLogByU_ID_DateRangeAsync
            Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRangeAsync(request)
        End Function
        
        ''' <summary>
        ''' All three fields are set before the task is returned. The log table is in
        ''' Get_User_AUthenticationLogByU_ID_DateRangeResult.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
            inValue.v_sUser = v_sUser
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AUthenticationLogByU_ID_DateRangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the log lookup by date range alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByDateRange(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest) As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse Implements SylaNia.RS_Setting.ISettingService.Get_User_AUthenticationLogByDateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' There is no user filter here. Both bounds are Date, so a swap compiles, and Nothing for
        ''' either arrives as Date.MinValue.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByDateRange(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest()
            ' For example, a start one day after the end is sent unchanged, and what comes back
            ' for such a range is not decided here.
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            Dim retVal As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AUthenticationLogByDateRange(inValue)
            Return retVal.Get_User_AUthenticationLogByDateRangeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the log lookup by date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse) Implements SylaNia.RS_Setting.ISettingService.Get_User_AUthenticationLogByDateRangeAsync
            Return MyBase.Channel.Get_User_AUthenticationLogByDateRangeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_User_AUthenticationLogByDateRangeResult from the awaited response to get the
        ''' table.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByDateRangeAsync(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse)
            Dim inValue As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest()
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_User_AUthenticationLogByDateRangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the audit log lookup by date range. It keeps the contract name
        ''' and overloads the two-Date wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRange(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRange
            Return MyBase.Channel.GetaaAAAAuditLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Returns a table from dsSDFGeneral, not from dsClSecurity like the sign-in log queries
        ''' above. Nothing passed for either Date arrives as Date.MinValue.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRange(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest()
            ' The parameters here are spelled v_dtStart and v_dtEnd with a lower-case dt, unlike
            ' v_DtStart and v_DTEnd in the sign-in log calls. VB identifiers ignore case, so the
            ' difference matters only to a reader.
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            Dim retVal As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRange(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the audit lookup by date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse) Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeAsync(request)
        End Function
        
        ''' <summary>
        ''' The audit table is in GetaaAAAAuditLogByDateRangeResult of the awaited response.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse)
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the audit lookup by dates and user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeUser(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeUser
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUser(request)
        End Function
        
        ''' <summary>
        ''' The user comes last here, after both dates. In
        ''' Get_User_AUthenticationLogByU_ID_DateRange the user comes first, so check the argument
        ''' order when moving between the two calls.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUser(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest()
            ' The three fields are set in the order the wrapper takes them: both dates first, then
            ' the user.
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            Dim retVal As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeUser(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeUserResult
        End Function
        
        ''' <summary>
        ''' Async twin of the audit lookup by dates and user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse) Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeUserAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetaaAAAAuditLogByDateRangeUserResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse)
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the audit lookup by dates, user and table name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeUserTable
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTable(request)
        End Function
        
        ''' <summary>
        ''' v_sUser comes before v_sTable. Both are String, so a swap compiles and filters on the
        ''' wrong column.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUserTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            ' v_sUser and v_sTable go into separate named fields, so only the parameter order
            ' callers use decides which value filters what.
            inValue.v_sUser = v_sUser
            inValue.v_sTable = v_sTable
            Dim retVal As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeUserTable(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeUserTableResult
        End Function
        
        ''' <summary>
        ''' Async twin of the four-value audit lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse) Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeUserTableAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTableAsync(request)
        End Function
        
        ''' <summary>
        ''' All four fields are set before the task is returned. The result is the response's
        ''' GetaaAAAAuditLogByDateRangeUserTableResult.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse)
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            inValue.v_sTable = v_sTable
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeUserTableAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the audit lookup by dates and table name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeTable(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeTable
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTable(request)
        End Function
        
        ''' <summary>
        ''' The table name takes the third place that GetaaAAAAuditLogByDateRangeUser gives to the
        ''' user. Check which one is meant when switching between the two calls.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            ' v_sTable is sent as given with no check here, so the table name must be spelled as
            ' the service expects it.
            inValue.v_sTable = v_sTable
            Dim retVal As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeTable(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeTableResult
        End Function
        
        ''' <summary>
        ''' Async twin of the audit lookup by dates and table name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse) Implements SylaNia.RS_Setting.ISettingService.GetaaAAAAuditLogByDateRangeTableAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTableAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetaaAAAAuditLogByDateRangeTableResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse)
            Dim inValue As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sTable = v_sTable
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetaaAAAAuditLogByDateRangeTableAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the cycle lookup, reached from the wrapper only through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetCycleDetails(ByVal request As SylaNia.RS_Setting.GetCycleDetailsRequest) As SylaNia.RS_Setting.GetCycleDetailsResponse Implements SylaNia.RS_Setting.ISettingService.GetCycleDetails
            Return MyBase.Channel.GetCycleDetails(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle is an Integer, so a caller passing Nothing sends 0 as the cycle number.
        ''' </summary>
        Public Function GetCycleDetails(ByVal v_iCycle As Integer) As dsClSetting._aaAAACycleSdfDataTable
            Dim inValue As SylaNia.RS_Setting.GetCycleDetailsRequest = New SylaNia.RS_Setting.GetCycleDetailsRequest()
            ' For example, GetCycleDetails(2) sends v_iCycle = 2. No range check happens here, so
            ' a negative number is sent as well.
            inValue.v_iCycle = v_iCycle
            Dim retVal As SylaNia.RS_Setting.GetCycleDetailsResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetCycleDetails(inValue)
            Return retVal.GetCycleDetailsResult
        End Function
        
        ''' <summary>
        ''' Async twin of the cycle lookup, also prefixed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetCycleDetailsAsync(ByVal request As SylaNia.RS_Setting.GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleDetailsResponse) Implements SylaNia.RS_Setting.ISettingService.GetCycleDetailsAsync
            Return MyBase.Channel.GetCycleDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The cycle table is in GetCycleDetailsResult of the awaited response.
        ''' </summary>
        Public Function GetCycleDetailsAsync(ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleDetailsResponse)
            Dim inValue As SylaNia.RS_Setting.GetCycleDetailsRequest = New SylaNia.RS_Setting.GetCycleDetailsRequest()
            inValue.v_iCycle = v_iCycle
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetCycleDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the eight-argument wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateCycleSequence(ByVal request As SylaNia.RS_Setting.UpdateCycleSequenceRequest) As SylaNia.RS_Setting.UpdateCycleSequenceResponse Implements SylaNia.RS_Setting.ISettingService.UpdateCycleSequence
            Return MyBase.Channel.UpdateCycleSequence(request)
        End Function
        
        ''' <summary>
        ''' The eight arguments are positional. The three Dates share one type, and v_sDesc and
        ''' v_sSeq share another, so a swapped pair compiles and is saved into the wrong field; call
        ''' this with named arguments. The Date, Integer and Boolean fields always carry a value,
        ''' falling back to Date.MinValue, 0 or False when a caller passes Nothing. Pass the current
        ''' values for the fields that are not meant to change.
        ''' </summary>
        Public Sub UpdateCycleSequence(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean)
            Dim inValue As SylaNia.RS_Setting.UpdateCycleSequenceRequest = New SylaNia.RS_Setting.UpdateCycleSequenceRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sDesc = v_sDesc
            ' Nothing here derives v_dtLstBizDate or v_dtLstLstBizDate from v_dtBizDate. Each of
            ' the three dates is sent exactly as passed.
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLstBizDate = v_dtLstBizDate
            inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
            inValue.v_sSeq = v_sSeq
            ' v_iCurrSeq is not compared with v_sSeq here; keeping the two consistent is up to the
            ' caller.
            inValue.v_iCurrSeq = v_iCurrSeq
            ' The lock flag is sent on every call, so even a call meant only to move the sequence
            ' also sends a lock value.
            inValue.v_bEODLock = v_bEODLock
            CType(Me,SylaNia.RS_Setting.ISettingService).UpdateCycleSequence(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the cycle sequence update. Its task completes with the update response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateCycleSequenceAsync(ByVal request As SylaNia.RS_Setting.UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleSequenceResponse) Implements SylaNia.RS_Setting.ISettingService.UpdateCycleSequenceAsync
            Return MyBase.Channel.UpdateCycleSequenceAsync(request)
        End Function
        
        ''' <summary>
        ''' This copies the same eight fields as UpdateCycleSequence. Keep the two lists in step
        ''' when the request gains or loses a field.
        ''' </summary>
        Public Function UpdateCycleSequenceAsync(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleSequenceResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateCycleSequenceRequest = New SylaNia.RS_Setting.UpdateCycleSequenceRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sDesc = v_sDesc
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLstBizDate = v_dtLstBizDate
            inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
            inValue.v_sSeq = v_sSeq
            inValue.v_iCurrSeq = v_iCurrSeq
            inValue.v_bEODLock = v_bEODLock
            Return CType(Me,SylaNia.RS_Setting.ISettingService).UpdateCycleSequenceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and keeps the contract name. The no-argument wrapper below
        ''' overloads it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCycle(ByVal request As SylaNia.RS_Setting.GetCycleRequest) As SylaNia.RS_Setting.GetCycleResponse Implements SylaNia.RS_Setting.ISettingService.GetCycle
            Return MyBase.Channel.GetCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes no cycle number, unlike GetCycleDetails, yet returns the same table type.
        ''' </summary>
        Public Function GetCycle() As dsClSetting._aaAAACycleSdfDataTable
            Dim inValue As SylaNia.RS_Setting.GetCycleRequest = New SylaNia.RS_Setting.GetCycleRequest()
            Dim retVal As SylaNia.RS_Setting.GetCycleResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetCycle(inValue)
            ' Each call fetches the cycle table again; nothing is cached on this client.
            Return retVal.GetCycleResult
        End Function
        
        ''' <summary>
        ''' Async twin of the cycle table read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCycleAsync(ByVal request As SylaNia.RS_Setting.GetCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleResponse) Implements SylaNia.RS_Setting.ISettingService.GetCycleAsync
            Return MyBase.Channel.GetCycleAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetCycleResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetCycleAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleResponse)
            Dim inValue As SylaNia.RS_Setting.GetCycleRequest = New SylaNia.RS_Setting.GetCycleRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetCycleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the cycle table save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_UpdateCycle(ByVal request As SylaNia.RS_Setting.UpdateCycleRequest) As SylaNia.RS_Setting.UpdateCycleResponse Implements SylaNia.RS_Setting.ISettingService.UpdateCycle
            Return MyBase.Channel.UpdateCycle(request)
        End Function
        
        ''' <summary>
        ''' This saves rows from a table, while UpdateCycleSequence saves one cycle from separate
        ''' arguments. Row states go with the table, as in the other table updates.
        ''' </summary>
        Public Sub UpdateCycle(ByVal v_DT As dsClSetting._aaAAACycleSdfDataTable)
            Dim inValue As SylaNia.RS_Setting.UpdateCycleRequest = New SylaNia.RS_Setting.UpdateCycleRequest()
            inValue.v_DT = v_DT
            ' A failed save throws here with v_DT unchanged, and its rows keep the states they
            ' had.
            CType(Me,SylaNia.RS_Setting.ISettingService).UpdateCycle(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the cycle table save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_UpdateCycleAsync(ByVal request As SylaNia.RS_Setting.UpdateCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleResponse) Implements SylaNia.RS_Setting.ISettingService.UpdateCycleAsync
            Return MyBase.Channel.UpdateCycleAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task once v_DT is in the request. The save is confirmed only when the task
        ''' completes without a fault.
        ''' </summary>
        Public Function UpdateCycleAsync(ByVal v_DT As dsClSetting._aaAAACycleSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateCycleRequest = New SylaNia.RS_Setting.UpdateCycleRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).UpdateCycleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and keeps the contract name. The no-argument wrapper reaches it
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSetting(ByVal request As SylaNia.RS_Setting.GetSettingRequest) As SylaNia.RS_Setting.GetSettingResponse Implements SylaNia.RS_Setting.ISettingService.GetSetting
            Return MyBase.Channel.GetSetting(request)
        End Function
        
        ''' <summary>
        ''' Returns the full setting table. GetSettingBySettingName and GetSettingByType return the
        ''' same table type for one value.
        ''' </summary>
        Public Function GetSetting() As dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_Setting.GetSettingRequest = New SylaNia.RS_Setting.GetSettingRequest()
            Dim retVal As SylaNia.RS_Setting.GetSettingResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetSetting(inValue)
            Return retVal.GetSettingResult
        End Function
        
        ''' <summary>
        ''' Async twin of the full setting read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingAsync(ByVal request As SylaNia.RS_Setting.GetSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingResponse) Implements SylaNia.RS_Setting.ISettingService.GetSettingAsync
            Return MyBase.Channel.GetSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetSettingResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetSettingAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingResponse)
            Dim inValue As SylaNia.RS_Setting.GetSettingRequest = New SylaNia.RS_Setting.GetSettingRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the setting lookup by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingBySettingName(ByVal request As SylaNia.RS_Setting.GetSettingBySettingNameRequest) As SylaNia.RS_Setting.GetSettingBySettingNameResponse Implements SylaNia.RS_Setting.ISettingService.GetSettingBySettingName
            Return MyBase.Channel.GetSettingBySettingName(request)
        End Function
        
        ''' <summary>
        ''' v_sSettingName is sent as given. An empty name is not rejected here.
        ''' </summary>
        Public Function GetSettingBySettingName(ByVal v_sSettingName As String) As dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_Setting.GetSettingBySettingNameRequest = New SylaNia.RS_Setting.GetSettingBySettingNameRequest()
            ' The name is copied without trimming or case change. Any matching rules belong to the
            ' service.
            inValue.v_sSettingName = v_sSettingName
            Dim retVal As SylaNia.RS_Setting.GetSettingBySettingNameResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingBySettingName(inValue)
            Return retVal.GetSettingBySettingNameResult
        End Function
        
        ''' <summary>
        ''' Async twin of the setting lookup by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingBySettingNameAsync(ByVal request As SylaNia.RS_Setting.GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingBySettingNameResponse) Implements SylaNia.RS_Setting.ISettingService.GetSettingBySettingNameAsync
            Return MyBase.Channel.GetSettingBySettingNameAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetSettingBySettingNameResult of the awaited response.
        ''' </summary>
        Public Function GetSettingBySettingNameAsync(ByVal v_sSettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingBySettingNameResponse)
            Dim inValue As SylaNia.RS_Setting.GetSettingBySettingNameRequest = New SylaNia.RS_Setting.GetSettingBySettingNameRequest()
            inValue.v_sSettingName = v_sSettingName
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingBySettingNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the category lookup by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_SettingCategoryByType(ByVal request As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest) As SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse Implements SylaNia.RS_Setting.ISettingService.Get_SettingCategoryByType
            Return MyBase.Channel.Get_SettingCategoryByType(request)
        End Function
        
        ''' <summary>
        ''' Returns setting categories and not settings, although the argument is a type string like
        ''' the one for GetSettingByType.
        ''' </summary>
        Public Function Get_SettingCategoryByType(ByVal v_sType As String) As dsClSetting._SettingCategoryDataTable
            Dim inValue As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest = New SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest()
            ' v_sType is the same field name GetSettingByType uses, although this request is a
            ' different type and calls a different operation.
            inValue.v_sType = v_sType
            Dim retVal As SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).Get_SettingCategoryByType(inValue)
            Return retVal.Get_SettingCategoryByTypeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the category lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_Get_SettingCategoryByTypeAsync(ByVal request As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse) Implements SylaNia.RS_Setting.ISettingService.Get_SettingCategoryByTypeAsync
            Return MyBase.Channel.Get_SettingCategoryByTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read Get_SettingCategoryByTypeResult from the awaited response to get the table.
        ''' </summary>
        Public Function Get_SettingCategoryByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse)
            Dim inValue As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest = New SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest()
            inValue.v_sType = v_sType
            Return CType(Me,SylaNia.RS_Setting.ISettingService).Get_SettingCategoryByTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the setting lookup by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingByType(ByVal request As SylaNia.RS_Setting.GetSettingByTypeRequest) As SylaNia.RS_Setting.GetSettingByTypeResponse Implements SylaNia.RS_Setting.ISettingService.GetSettingByType
            Return MyBase.Channel.GetSettingByType(request)
        End Function
        
        ''' <summary>
        ''' Returns settings of one type. UpdateSettingByType takes the same kind of type string
        ''' when saving them back.
        ''' </summary>
        Public Function GetSettingByType(ByVal v_sType As String) As dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_Setting.GetSettingByTypeRequest = New SylaNia.RS_Setting.GetSettingByTypeRequest()
            ' The type is copied unchanged, with no trimming or case change.
            inValue.v_sType = v_sType
            Dim retVal As SylaNia.RS_Setting.GetSettingByTypeResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingByType(inValue)
            Return retVal.GetSettingByTypeResult
        End Function
        
        ''' <summary>
        ''' Async twin of the setting lookup by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingByTypeAsync(ByVal request As SylaNia.RS_Setting.GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingByTypeResponse) Implements SylaNia.RS_Setting.ISettingService.GetSettingByTypeAsync
            Return MyBase.Channel.GetSettingByTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetSettingByTypeResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetSettingByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingByTypeResponse)
            Dim inValue As SylaNia.RS_Setting.GetSettingByTypeRequest = New SylaNia.RS_Setting.GetSettingByTypeRequest()
            inValue.v_sType = v_sType
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingByTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes an empty request and keeps the contract name. The no-argument wrapper below
        ''' overloads it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingForEmail(ByVal request As SylaNia.RS_Setting.GetSettingForEmailRequest) As SylaNia.RS_Setting.GetSettingForEmailResponse Implements SylaNia.RS_Setting.ISettingService.GetSettingForEmail
            Return MyBase.Channel.GetSettingForEmail(request)
        End Function
        
        ''' <summary>
        ''' Takes no argument and returns the same table type as GetSetting. Which rows come back is
        ''' decided by the operation the service runs.
        ''' </summary>
        Public Function GetSettingForEmail() As dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_Setting.GetSettingForEmailRequest = New SylaNia.RS_Setting.GetSettingForEmailRequest()
            Dim retVal As SylaNia.RS_Setting.GetSettingForEmailResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingForEmail(inValue)
            ' The result is returned as it arrived. It is a _SettingDataTable like the other
            ' setting reads, so the same code can read its rows.
            Return retVal.GetSettingForEmailResult
        End Function
        
        ''' <summary>
        ''' Async twin of the email setting read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingForEmailAsync(ByVal request As SylaNia.RS_Setting.GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingForEmailResponse) Implements SylaNia.RS_Setting.ISettingService.GetSettingForEmailAsync
            Return MyBase.Channel.GetSettingForEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetSettingForEmailResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetSettingForEmailAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingForEmailResponse)
            Dim inValue As SylaNia.RS_Setting.GetSettingForEmailRequest = New SylaNia.RS_Setting.GetSettingForEmailRequest()
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingForEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the option lookup by setting name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingOption(ByVal request As SylaNia.RS_Setting.GetSettingOptionRequest) As SylaNia.RS_Setting.GetSettingOptionResponse Implements SylaNia.RS_Setting.ISettingService.GetSettingOption
            Return MyBase.Channel.GetSettingOption(request)
        End Function
        
        ''' <summary>
        ''' The request field is v_SettingName, without the s used by the other setting calls.
        ''' </summary>
        Public Function GetSettingOption(ByVal v_SettingName As String) As dsClSetting._SettingOptionDataTable
            Dim inValue As SylaNia.RS_Setting.GetSettingOptionRequest = New SylaNia.RS_Setting.GetSettingOptionRequest()
            ' The name is copied unchanged into v_SettingName. The table returned is
            ' _SettingOptionDataTable, not the _SettingDataTable of the other setting reads.
            inValue.v_SettingName = v_SettingName
            Dim retVal As SylaNia.RS_Setting.GetSettingOptionResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingOption(inValue)
            Return retVal.GetSettingOptionResult
        End Function
        
        ''' <summary>
        ''' Async twin of the option lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_GetSettingOptionAsync(ByVal request As SylaNia.RS_Setting.GetSettingOptionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingOptionResponse) Implements SylaNia.RS_Setting.ISettingService.GetSettingOptionAsync
            Return MyBase.Channel.GetSettingOptionAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetSettingOptionResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetSettingOptionAsync(ByVal v_SettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingOptionResponse)
            Dim inValue As SylaNia.RS_Setting.GetSettingOptionRequest = New SylaNia.RS_Setting.GetSettingOptionRequest()
            inValue.v_SettingName = v_SettingName
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetSettingOptionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the two-argument wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettingByType(ByVal request As SylaNia.RS_Setting.UpdateSettingByTypeRequest) As SylaNia.RS_Setting.UpdateSettingByTypeResponse Implements SylaNia.RS_Setting.ISettingService.UpdateSettingByType
            Return MyBase.Channel.UpdateSettingByType(request)
        End Function
        
        ''' <summary>
        ''' The type is sent as its own field beside the table and is not read from the table's
        ''' rows. The request fields are v_s_Type and DT.
        ''' </summary>
        Public Sub UpdateSettingByType(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable)
            Dim inValue As SylaNia.RS_Setting.UpdateSettingByTypeRequest = New SylaNia.RS_Setting.UpdateSettingByTypeRequest()
            ' Nothing here compares v_s_Type with the rows in DT, so sending rows of one type
            ' under another type string is not caught on this side.
            inValue.v_s_Type = v_s_Type
            inValue.DT = DT
            CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSettingByType(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the save by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettingByTypeAsync(ByVal request As SylaNia.RS_Setting.UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingByTypeResponse) Implements SylaNia.RS_Setting.ISettingService.UpdateSettingByTypeAsync
            Return MyBase.Channel.UpdateSettingByTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Both fields are set before the task is returned. Awaiting it is the only way to see
        ''' whether the save failed.
        ''' </summary>
        Public Function UpdateSettingByTypeAsync(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingByTypeResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateSettingByTypeRequest = New SylaNia.RS_Setting.UpdateSettingByTypeRequest()
            inValue.v_s_Type = v_s_Type
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSettingByTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-taking form of the setting save that takes no type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_UpdateSetting(ByVal request As SylaNia.RS_Setting.UpdateSettingRequest) As SylaNia.RS_Setting.UpdateSettingResponse Implements SylaNia.RS_Setting.ISettingService.UpdateSetting
            Return MyBase.Channel.UpdateSetting(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states, and nothing is written back into DT after the
        ''' call.
        ''' </summary>
        Public Sub UpdateSetting(ByVal DT As dsClSetting._SettingDataTable)
            Dim inValue As SylaNia.RS_Setting.UpdateSettingRequest = New SylaNia.RS_Setting.UpdateSettingRequest()
            inValue.DT = DT
            ' A failed save throws here, and DT keeps its pending row states, so the same table
            ' can be sent again.
            CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the setting save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Setting_ISettingService_UpdateSettingAsync(ByVal request As SylaNia.RS_Setting.UpdateSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingResponse) Implements SylaNia.RS_Setting.ISettingService.UpdateSettingAsync
            Return MyBase.Channel.UpdateSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task once DT is in the request. Keep the table unchanged until the task
        ''' completes.
        ''' </summary>
        Public Function UpdateSettingAsync(ByVal DT As dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateSettingRequest = New SylaNia.RS_Setting.UpdateSettingRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the two-argument wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSODEOD(ByVal request As SylaNia.RS_Setting.UpdateSODEODRequest) As SylaNia.RS_Setting.UpdateSODEODResponse Implements SylaNia.RS_Setting.ISettingService.UpdateSODEOD
            Return MyBase.Channel.UpdateSODEOD(request)
        End Function
        
        ''' <summary>
        ''' The string comes first and the cycle second. Nothing for v_iCycle is sent as 0.
        ''' </summary>
        Public Sub UpdateSODEOD(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)
            Dim inValue As SylaNia.RS_Setting.UpdateSODEODRequest = New SylaNia.RS_Setting.UpdateSODEODRequest()
            ' v_strSODEOD is sent as given; nothing here limits it to particular values.
            inValue.v_strSODEOD = v_strSODEOD
            ' For example, UpdateSODEOD(x, 4) sends cycle 4 together with the string x. The cycle
            ' is not checked against GetCycle here.
            inValue.v_iCycle = v_iCycle
            CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSODEOD(inValue)
        End Sub
        
        ''' <summary>
        ''' Async twin of the SODEOD update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSODEODAsync(ByVal request As SylaNia.RS_Setting.UpdateSODEODRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSODEODResponse) Implements SylaNia.RS_Setting.ISettingService.UpdateSODEODAsync
            Return MyBase.Channel.UpdateSODEODAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets both fields and returns the task. Await it to learn whether the update failed.
        ''' </summary>
        Public Function UpdateSODEODAsync(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSODEODResponse)
            Dim inValue As SylaNia.RS_Setting.UpdateSODEODRequest = New SylaNia.RS_Setting.UpdateSODEODRequest()
            inValue.v_strSODEOD = v_strSODEOD
            inValue.v_iCycle = v_iCycle
            Return CType(Me,SylaNia.RS_Setting.ISettingService).UpdateSODEODAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the two-string wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EncryptString(ByVal request As SylaNia.RS_Setting.EncryptStringRequest) As SylaNia.RS_Setting.EncryptStringResponse Implements SylaNia.RS_Setting.ISettingService.EncryptString
            Return MyBase.Channel.EncryptString(request)
        End Function
        
        ''' <summary>
        ''' The text and the key go to the service in one request, and the work is done there. This
        ''' call needs a working channel, and the returned string is passed on unchecked.
        ''' </summary>
        Public Function EncryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
            Dim inValue As SylaNia.RS_Setting.EncryptStringRequest = New SylaNia.RS_Setting.EncryptStringRequest()
            ' The text and the key are copied unchanged. Nothing here pads, trims or encodes
            ' either one before sending.
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            Dim retVal As SylaNia.RS_Setting.EncryptStringResponse = CType(Me,SylaNia.RS_Setting.ISettingService).EncryptString(inValue)
            ' The service's string is returned as it arrived; this class does no decoding of it.
            Return retVal.EncryptStringResult
        End Function
        
        ''' <summary>
        ''' Async twin of the encrypt call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EncryptStringAsync(ByVal request As SylaNia.RS_Setting.EncryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.EncryptStringResponse) Implements SylaNia.RS_Setting.ISettingService.EncryptStringAsync
            Return MyBase.Channel.EncryptStringAsync(request)
        End Function
        
        ''' <summary>
        ''' Read EncryptStringResult from the awaited response to get the string.
        ''' </summary>
        Public Function EncryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.EncryptStringResponse)
            Dim inValue As SylaNia.RS_Setting.EncryptStringRequest = New SylaNia.RS_Setting.EncryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            Return CType(Me,SylaNia.RS_Setting.ISettingService).EncryptStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the two-string wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DecryptString(ByVal request As SylaNia.RS_Setting.DecryptStringRequest) As SylaNia.RS_Setting.DecryptStringResponse Implements SylaNia.RS_Setting.ISettingService.DecryptString
            Return MyBase.Channel.DecryptString(request)
        End Function
        
        ''' <summary>
        ''' This has the same request shape as EncryptString. Both arguments are String, so reversed
        ''' arguments are not caught here.
        ''' </summary>
        Public Function DecryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
            Dim inValue As SylaNia.RS_Setting.DecryptStringRequest = New SylaNia.RS_Setting.DecryptStringRequest()
            ' Sets the same two fields as EncryptString, in the same order.
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            Dim retVal As SylaNia.RS_Setting.DecryptStringResponse = CType(Me,SylaNia.RS_Setting.ISettingService).DecryptString(inValue)
            ' Whatever the service returns, or any fault it raises, reaches the caller unchanged.
            ' No retry with another key happens here.
            Return retVal.DecryptStringResult
        End Function
        
        ''' <summary>
        ''' Async twin of the decrypt call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DecryptStringAsync(ByVal request As SylaNia.RS_Setting.DecryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DecryptStringResponse) Implements SylaNia.RS_Setting.ISettingService.DecryptStringAsync
            Return MyBase.Channel.DecryptStringAsync(request)
        End Function
        
        ''' <summary>
        ''' Read DecryptStringResult from the awaited response to get the string.
        ''' </summary>
        Public Function DecryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DecryptStringResponse)
            Dim inValue As SylaNia.RS_Setting.DecryptStringRequest = New SylaNia.RS_Setting.DecryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            Return CType(Me,SylaNia.RS_Setting.ISettingService).DecryptStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the contract name and overloads the two-string wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserItemPermission(ByVal request As SylaNia.RS_Setting.GetUserItemPermissionRequest) As SylaNia.RS_Setting.GetUserItemPermissionResponse Implements SylaNia.RS_Setting.ISettingService.GetUserItemPermission
            Return MyBase.Channel.GetUserItemPermission(request)
        End Function
        
        ''' <summary>
        ''' A False answer and a failed call are different outcomes. Faults and transport errors
        ''' throw instead of returning False, so code that treats any failure as a denial must catch
        ''' the exception itself.
        ''' </summary>
        Public Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean
            Dim inValue As SylaNia.RS_Setting.GetUserItemPermissionRequest = New SylaNia.RS_Setting.GetUserItemPermissionRequest()
            ' v_sUserID comes before v_sItemID. Both are String, so reversing them compiles and
            ' asks about the wrong pair.
            inValue.v_sUserID = v_sUserID
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_Setting.GetUserItemPermissionResponse = CType(Me,SylaNia.RS_Setting.ISettingService).GetUserItemPermission(inValue)
            ' The Boolean is returned as the service sent it. This wrapper keeps no record of
            ' earlier answers, so each check is a fresh round trip.
            Return retVal.GetUserItemPermissionResult
        End Function
        
        ''' <summary>
        ''' Async twin of the item permission check. Its task yields the response message that holds
        ''' the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserItemPermissionAsync(ByVal request As SylaNia.RS_Setting.GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserItemPermissionResponse) Implements SylaNia.RS_Setting.ISettingService.GetUserItemPermissionAsync
            Return MyBase.Channel.GetUserItemPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' The Boolean is in GetUserItemPermissionResult of the awaited response, not in the task
        ''' itself. A failed call faults the task instead of yielding False.
        ''' </summary>
        Public Function GetUserItemPermissionAsync(ByVal v_sUserID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserItemPermissionResponse)
            ' Both fields are set before the channel's task is returned, so the pair being asked
            ' about is fixed at this point.
            Dim inValue As SylaNia.RS_Setting.GetUserItemPermissionRequest = New SylaNia.RS_Setting.GetUserItemPermissionRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sItemID = v_sItemID
            Return CType(Me,SylaNia.RS_Setting.ISettingService).GetUserItemPermissionAsync(inValue)
        End Function
    End Class
End Namespace
