Namespace RS_Common
	
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
	Partial Public Class SettingServiceClient
		Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Common.ISettingService)
		Implements SylaNia.RS_Common.ISettingService
		
		''' <summary>
		''' Client for ISettingService built on ClientBase. This constructor takes the one endpoint
		''' for this contract from the configuration file and throws InvalidOperationException if
		''' there is none or more than one. The channel is opened on the first call and kept for the
		''' life of the instance. After a communication error or timeout it is Faulted, and every
		''' later call on this instance throws too, so a failed client is aborted and replaced
		''' rather than retried.
		''' </summary>
		Public Sub New()
			' Configuration comes from the host application's configuration file, so the same
			' build can be pointed at another server by editing that file alone. Disposing the
			' instance, for example at the end of a Using block, calls Close, and Close on a
			' Faulted client throws in its turn; a client already known to be Faulted is therefore
			' ended with Abort.
			MyBase.New
		End Sub
		
		''' <summary>
		''' Uses the endpoint element whose name attribute equals endpointConfigurationName.
		''' Binding, address and behaviors all come from that element, and an unknown name throws
		''' here.
		''' </summary>
		Public Sub New(ByVal endpointConfigurationName As String)
			' The name is matched against the name attribute of an endpoint element, not against
			' the contract or class name. Renaming that element without changing the callers of
			' this overload makes construction fail at run time.
			MyBase.New(endpointConfigurationName)
		End Sub
		
		''' <summary>
		''' remoteAddress replaces only the address of the named endpoint; binding and behaviors
		''' still come from configuration. The string is turned into an EndpointAddress, so a value
		''' that is not an absolute URI fails at construction.
		''' </summary>
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
			' One named endpoint can keep its binding settings while being sent to another host,
			' for example a test server, by passing that host's URI here. The address written in
			' configuration is then not used.
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		''' <summary>
		''' Same as the string form, but the EndpointAddress can also carry the identity expected of
		''' the server.
		''' </summary>
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			' EndpointAddress is immutable, so one instance can be built once and handed to many
			' clients without any of them changing it for the others.
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		''' <summary>
		''' Reads nothing from configuration. The binding must match the service's security mode and
		''' encoding, or calls fail at run time rather than here. Its MaxReceivedMessageSize (65,536
		''' bytes unless raised) caps every reply, and whole-table reads such as Get_UserList or the
		''' audit log reads are the ones likely to exceed it.
		''' </summary>
		Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			' The address scheme has to suit the binding, such as an http address with an HTTP
			' binding or a net.tcp address with a TCP binding. A mismatch is reported when the
			' channel is created, which is the first call at the latest, not at this constructor.
			MyBase.New(binding, remoteAddress)
		End Sub
		
		''' <summary>
		''' The request/response overloads carry the Advanced attribute so that IntelliSense shows
		''' the plain-argument overloads first. This one keeps the contract name and is public.
		''' Others, such as Get_UserByUserID, implement the contract under an
		''' RS_Common_ISettingService_ name and are reachable with a request object only by that
		''' name or through the interface.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserList(ByVal request As SylaNia.RS_Common.Get_UserListRequest) As SylaNia.RS_Common.Get_UserListResponse Implements SylaNia.RS_Common.ISettingService.Get_UserList
			' Channel is the proxy held by ClientBase and shared by every call on this instance;
			' this member adds no handling of its own.
			Return MyBase.Channel.Get_UserList(request)
		End Function
		
		''' <summary>
		''' Sends an empty request and returns the whole user table in one message. The result is
		''' passed on unchecked, so a reply without a table reaches the caller as Nothing.
		''' </summary>
		Public Function Get_UserList() As dsClSecurity._UserDataTable
			' The request has no members to fill, so every call of this overload sends the same
			' empty body, and the service alone decides which rows come back.
			Dim inValue As SylaNia.RS_Common.Get_UserListRequest = New SylaNia.RS_Common.Get_UserListRequest()
			' Goes through the interface rather than Channel, so the call reaches whichever member
			' implements ISettingService.Get_UserList. For renamed members this cast is the only
			' path from the plain overload to the channel.
			Dim retVal As SylaNia.RS_Common.Get_UserListResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserList(inValue)
			' Only the table leaves this method and the response wrapper is dropped. A fault from
			' the service or the transport has already been thrown by the call above, so it never
			' reaches this read.
			Return retVal.Get_UserListResult
		End Function
		
		''' <summary>
		''' Contract async member. It has no CancellationToken parameter, so a call in flight can
		''' only be ended by aborting the client, which fails the task.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserListAsync(ByVal request As SylaNia.RS_Common.Get_UserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserListResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserListAsync
			' The channel's task is returned untouched, with no ConfigureAwait, continuation or
			' error translation added here.
			Return MyBase.Channel.Get_UserListAsync(request)
		End Function
		
		''' <summary>
		''' Unlike the synchronous form, the task yields the whole response message, and the table
		''' is read from its Get_UserListResult. Continuations may run off Excel's main thread,
		''' where Excel's object model must not be used.
		''' </summary>
		Public Function Get_UserListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserListResponse)
			' Built exactly as in the synchronous overload, so both forms put the same message on
			' the wire and differ only in how the reply is waited for.
			Dim inValue As SylaNia.RS_Common.Get_UserListRequest = New SylaNia.RS_Common.Get_UserListRequest()
			' The task is returned unawaited. The caller awaits it and reads Get_UserListResult
			' from the response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserListAsync(inValue)
		End Function
		
		''' <summary>
		''' Implements the contract member under another name. On the class itself Get_UserByUserID
		''' therefore accepts only a string, and code holding a request object has to cast to
		''' ISettingService.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserByUserID(ByVal request As SylaNia.RS_Common.Get_UserByUserIDRequest) As SylaNia.RS_Common.Get_UserByUserIDResponse Implements SylaNia.RS_Common.ISettingService.Get_UserByUserID
			' A bare pass-through. Nothing here catches, so FaultException for an error raised by
			' the service, and CommunicationException or TimeoutException for transport trouble,
			' reach the caller unchanged.
			Return MyBase.Channel.Get_UserByUserID(request)
		End Function
		
		''' <summary>
		''' v_UserID is sent exactly as given, with no trimming or case change here. A Nothing id
		''' goes out as a missing or nil element, not an empty string, and the service may treat the
		''' two differently.
		''' </summary>
		Public Function Get_UserByUserID(ByVal v_UserID As String) As dsClSecurity._UserDataTable
			' A new request object is made on each call, so two calls on the same client never
			' share request state.
			Dim inValue As SylaNia.RS_Common.Get_UserByUserIDRequest = New SylaNia.RS_Common.Get_UserByUserIDRequest()
			' Only the string reference is stored. Strings are immutable, so reassigning the
			' caller's variable later cannot change what is sent.
			inValue.v_UserID = v_UserID
			' Blocks the calling thread until the reply arrives or the binding's SendTimeout runs
			' out, whichever comes first. A timeout surfaces here as TimeoutException.
			Dim retVal As SylaNia.RS_Common.Get_UserByUserIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserByUserID(inValue)
			' Example: v_UserID "U01" returns whatever table the service built for "U01". An empty
			' table arrives here as it is, while a service fault has already been thrown by the
			' call above.
			Return retVal.Get_UserByUserIDResult
		End Function
		
		''' <summary>
		''' Renamed async contract member, reached from the plain overload only through the
		''' interface cast.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserByUserIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserByUserIDAsync
			' Async twin of the renamed member above. The channel's task is returned with no
			' continuation attached.
			Return MyBase.Channel.Get_UserByUserIDAsync(request)
		End Function
		
		''' <summary>
		''' The task holds the response message; the user table is its Get_UserByUserIDResult.
		''' </summary>
		Public Function Get_UserByUserIDAsync(ByVal v_UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserByUserIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserByUserIDRequest = New SylaNia.RS_Common.Get_UserByUserIDRequest()
			' The id is captured here, before this method returns, so reassigning the caller's
			' variable afterwards has no effect on the call in flight.
			inValue.v_UserID = v_UserID
			' A service fault is stored in the task and rethrown where the task is awaited or its
			' Result is read, not at this line.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserByUserIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed contract member for the update; the plain Update_User overload is a Sub and
		''' cannot return the response.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User(ByVal request As SylaNia.RS_Common.Update_UserRequest) As SylaNia.RS_Common.Update_UserResponse Implements SylaNia.RS_Common.ISettingService.Update_User
			' Contract callers receive the response here. The plain-table Sub below reaches this
			' member through the interface cast and then discards what it returns.
			Return MyBase.Channel.Update_User(request)
		End Function
		
		''' <summary>
		''' Sends the whole typed table with each row's state (Added, Modified, Deleted) and the
		''' original values of changed rows. Rows already accepted with AcceptChanges go out as
		''' Unchanged. All rows travel: a 1,000-row table with one edited row still sends 1,000 rows
		''' plus the old values of that one. The response is dropped, and v_DT is not refreshed, so
		''' values the service assigns never appear in it.
		''' </summary>
		Public Sub Update_User(ByVal v_DT As dsClSecurity._UserDataTable)
			' The request holds a reference to the caller's table, not a copy. The table is
			' serialized during the call below, so it is left unedited, including from other
			' threads, until this Sub returns.
			Dim inValue As SylaNia.RS_Common.Update_UserRequest = New SylaNia.RS_Common.Update_UserRequest()
			inValue.v_DT = v_DT
			' Because the response is ignored, success shows only as this call returning without
			' an exception. A caller that marks its rows as saved does so after this line, not
			' before it.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_User(inValue)
		End Sub
		
		''' <summary>
		''' Like every renamed member in this class, it is declared without an access modifier, and
		''' a VB class method with none is Public. It can therefore still be called directly by this
		''' long name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserAsync(ByVal request As SylaNia.RS_Common.Update_UserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserResponse) Implements SylaNia.RS_Common.ISettingService.Update_UserAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_UserAsync(request)
		End Function
		
		''' <summary>
		''' The task completes with an empty response. Awaiting it is the only way to see that the
		''' update failed.
		''' </summary>
		Public Function Update_UserAsync(ByVal v_DT As dsClSecurity._UserDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserResponse)
			' Same request shape as the synchronous Update_User, so both forms send the same
			' message.
			Dim inValue As SylaNia.RS_Common.Update_UserRequest = New SylaNia.RS_Common.Update_UserRequest()
			' The table may be read when the message is written, and that can happen after this
			' method returns. v_DT is therefore left alone until the task completes.
			inValue.v_DT = v_DT
			' The task completes only after the service has replied, so awaiting it also orders
			' any later read after this update.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_UserAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, so Get_UserSessions is overloaded here: this form takes
		''' the request object and the one below takes nothing.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserSessions(ByVal request As SylaNia.RS_Common.Get_UserSessionsRequest) As SylaNia.RS_Common.Get_UserSessionsResponse Implements SylaNia.RS_Common.ISettingService.Get_UserSessions
			' No wrapping is added. Whatever the channel returns, including a response whose array
			' is Nothing, goes straight back.
			Return MyBase.Channel.Get_UserSessions(request)
		End Function
		
		''' <summary>
		''' Returns an array of UserSecurityInfo rather than a table. The wrapper checks neither for
		''' Nothing nor for zero length.
		''' </summary>
		Public Function Get_UserSessions() As SylaNia.RS_Common.UserSecurityInfo()
			' The request is empty, so the call carries no user filter, and which sessions come
			' back is decided by the service.
			Dim inValue As SylaNia.RS_Common.Get_UserSessionsRequest = New SylaNia.RS_Common.Get_UserSessionsRequest()
			Dim retVal As SylaNia.RS_Common.Get_UserSessionsResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserSessions(inValue)
			' The array belongs to this reply only. Changing an element alters this local copy and
			' nothing on the server, and removing a session goes through RemoveUserSession.
			Return retVal.Get_UserSessionsResult
		End Function
		
		''' <summary>
		''' Async form under the contract name, public like its synchronous counterpart.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserSessionsAsync(ByVal request As SylaNia.RS_Common.Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserSessionsResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserSessionsAsync
			' The channel's task, passed back unawaited.
			Return MyBase.Channel.Get_UserSessionsAsync(request)
		End Function
		
		''' <summary>
		''' The array is in Get_UserSessionsResult of the task's response.
		''' </summary>
		Public Function Get_UserSessionsAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserSessionsResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserSessionsRequest = New SylaNia.RS_Common.Get_UserSessionsRequest()
			' Each call produces its own response and array, so two awaited calls never share
			' elements.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserSessionsAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, so RemoveUserSession has a request overload and a
		''' two-string overload.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RemoveUserSession(ByVal request As SylaNia.RS_Common.RemoveUserSessionRequest) As SylaNia.RS_Common.RemoveUserSessionResponse Implements SylaNia.RS_Common.ISettingService.RemoveUserSession
			' Transport failures and service faults arrive as exceptions, not as a False result. A
			' False here is always an answer the service actually sent.
			Return MyBase.Channel.RemoveUserSession(request)
		End Function
		
		''' <summary>
		''' Both values are passed on unchanged. The Boolean is the service's answer, and nothing
		''' here turns False into an exception; a reply lacking the element also reads as False.
		''' </summary>
		Public Function RemoveUserSession(ByVal UserId As String, ByVal clientIpAddress As String) As Boolean
			Dim inValue As SylaNia.RS_Common.RemoveUserSessionRequest = New SylaNia.RS_Common.RemoveUserSessionRequest()
			' Copied as typed. Nothing here trims UserId or checks its case against the ids that
			' the session list returns.
			inValue.UserId = UserId
			inValue.clientIpAddress = clientIpAddress
			Dim retVal As SylaNia.RS_Common.RemoveUserSessionResponse = CType(Me,SylaNia.RS_Common.ISettingService).RemoveUserSession(inValue)
			' The Boolean is read straight from the reply. No retry is made on False, and the
			' caller decides what False means for it.
			Return retVal.RemoveUserSessionResult
		End Function
		
		''' <summary>
		''' Async request form, public under the contract name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function RemoveUserSessionAsync(ByVal request As SylaNia.RS_Common.RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RemoveUserSessionResponse) Implements SylaNia.RS_Common.ISettingService.RemoveUserSessionAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.RemoveUserSessionAsync(request)
		End Function
		
		''' <summary>
		''' The Boolean sits in RemoveUserSessionResult of the task's result.
		''' </summary>
		Public Function RemoveUserSessionAsync(ByVal UserId As String, ByVal clientIpAddress As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RemoveUserSessionResponse)
			Dim inValue As SylaNia.RS_Common.RemoveUserSessionRequest = New SylaNia.RS_Common.RemoveUserSessionRequest()
			inValue.UserId = UserId
			inValue.clientIpAddress = clientIpAddress
			' The awaited response carries the Boolean. The task does not turn a False answer into
			' a faulted task, so the caller tests the value itself.
			Return CType(Me,SylaNia.RS_Common.ISettingService).RemoveUserSessionAsync(inValue)
		End Function
		
		''' <summary>
		''' Request-taking form for the role list, public under the contract name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserRoleList(ByVal request As SylaNia.RS_Common.Get_UserRoleListRequest) As SylaNia.RS_Common.Get_UserRoleListResponse Implements SylaNia.RS_Common.ISettingService.Get_UserRoleList
			' A direct pass-through to the channel.
			Return MyBase.Channel.Get_UserRoleList(request)
		End Function
		
		''' <summary>
		''' Returns every role in one table, with no filter argument.
		''' </summary>
		Public Function Get_UserRoleList() As dsClSecurity._UserRoleDataTable
			' This request has no filter member, so every call asks for the same full role list.
			Dim inValue As SylaNia.RS_Common.Get_UserRoleListRequest = New SylaNia.RS_Common.Get_UserRoleListRequest()
			Dim retVal As SylaNia.RS_Common.Get_UserRoleListResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRoleList(inValue)
			' The role table is handed back as received, with its rows in whatever order the reply
			' carried them.
			Return retVal.Get_UserRoleListResult
		End Function
		
		''' <summary>
		''' Async request form of the unfiltered role read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserRoleListAsync(ByVal request As SylaNia.RS_Common.Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleListResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserRoleListAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.Get_UserRoleListAsync(request)
		End Function
		
		''' <summary>
		''' The table is Get_UserRoleListResult of the awaited response.
		''' </summary>
		Public Function Get_UserRoleListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleListResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserRoleListRequest = New SylaNia.RS_Common.Get_UserRoleListRequest()
			' Sent through the interface like every plain overload in this class.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRoleListAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed contract member; from the class it is reachable only by this name or through
		''' ISettingService.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserRoleByRoleID(ByVal request As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest) As SylaNia.RS_Common.Get_UserRoleByRoleIDResponse Implements SylaNia.RS_Common.ISettingService.Get_UserRoleByRoleID
			' Pass-through. The response holds the table under Get_UserRoleByRoleIDResult.
			Return MyBase.Channel.Get_UserRoleByRoleID(request)
		End Function
		
		''' <summary>
		''' The role id is a string and is sent as given. The result is a table, so it can hold zero
		''' or several rows and is not a single row.
		''' </summary>
		Public Function Get_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._UserRoleDataTable
			Dim inValue As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest = New SylaNia.RS_Common.Get_UserRoleByRoleIDRequest()
			' Example: "ADMIN" is sent as "ADMIN", and "admin" is a different value at this point.
			' Whether the two match is decided by the service.
			inValue.v_sRoleID = v_sRoleID
			Dim retVal As SylaNia.RS_Common.Get_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRoleByRoleID(inValue)
			' May hold zero rows when nothing matches. Callers read rows by index only after
			' checking Count.
			Return retVal.Get_UserRoleByRoleIDResult
		End Function
		
		''' <summary>
		''' Renamed async member, Public by VB's default, Advanced-hidden from IntelliSense.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleByRoleIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserRoleByRoleIDAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_UserRoleByRoleIDAsync(request)
		End Function
		
		Public Function Get_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleByRoleIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest = New SylaNia.RS_Common.Get_UserRoleByRoleIDRequest()
			' The role id is fixed in the request before the task starts.
			inValue.v_sRoleID = v_sRoleID
			' The awaited response holds the table under Get_UserRoleByRoleIDResult.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRoleByRoleIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update member; the plain overload below drops its response.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserRole(ByVal request As SylaNia.RS_Common.Update_UserRoleRequest) As SylaNia.RS_Common.Update_UserRoleResponse Implements SylaNia.RS_Common.ISettingService.Update_UserRole
			' The response is returned to contract callers. The Sub below drops it.
			Return MyBase.Channel.Update_UserRole(request)
		End Function
		
		''' <summary>
		''' Same row-state rules as Update_User: state and original values travel, and the caller's
		''' table is not refreshed.
		''' </summary>
		Public Sub Update_UserRole(ByVal v_DT As dsClSecurity._UserRoleDataTable)
			Dim inValue As SylaNia.RS_Common.Update_UserRoleRequest = New SylaNia.RS_Common.Update_UserRoleRequest()
			' Rows deleted locally still go out as Deleted rows carrying their original values,
			' because a Deleted row has no current values to send.
			inValue.v_DT = v_DT
			' Returns nothing, so success shows only as the absence of an exception. A later
			' Get_UserRoleList or Get_UserRoleByRoleID shows what the service stored.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_UserRole(inValue)
		End Sub
		
		''' <summary>
		''' Renamed async update for roles, callable only by this name or through ISettingService
		''' when a request object is at hand.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserRoleAsync(ByVal request As SylaNia.RS_Common.Update_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRoleResponse) Implements SylaNia.RS_Common.ISettingService.Update_UserRoleAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_UserRoleAsync(request)
		End Function
		
		Public Function Update_UserRoleAsync(ByVal v_DT As dsClSecurity._UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRoleResponse)
			Dim inValue As SylaNia.RS_Common.Update_UserRoleRequest = New SylaNia.RS_Common.Update_UserRoleRequest()
			' The table reference goes into the request, and the table is not edited until the
			' task completes.
			inValue.v_DT = v_DT
			' The task yields an empty response once the service has replied.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_UserRoleAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed member, reachable from the string overload only through the interface cast.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_RolePermissionByRoleID(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest) As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse Implements SylaNia.RS_Common.ISettingService.Get_User_RolePermissionByRoleID
			' A pass-through with no added handling.
			Return MyBase.Channel.Get_User_RolePermissionByRoleID(request)
		End Function
		
		''' <summary>
		''' Filters the role-permission table by role. Get_User_RolePermissionByItemID returns the
		''' same table type filtered by item, so a table from either can be edited and passed to
		''' Update_User_RolePermission.
		''' </summary>
		Public Function Get_User_RolePermissionByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_RolePermissionDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest()
			' Example: role "R1" puts "R1" in v_sRoleID and returns the rows of the
			' role-permission table the service selects for it.
			inValue.v_sRoleID = v_sRoleID
			Dim retVal As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_RolePermissionByRoleID(inValue)
			' The typed table comes back as received and can be edited in place and then sent to
			' Update_User_RolePermission.
			Return retVal.Get_User_RolePermissionByRoleIDResult
		End Function
		
		''' <summary>
		''' Async twin of the renamed role-permission read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_RolePermissionByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_RolePermissionByRoleIDAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_User_RolePermissionByRoleIDAsync(request)
		End Function
		
		Public Function Get_User_RolePermissionByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest()
			' Copied at call time, so later changes to the caller's variable do not affect this
			' request.
			inValue.v_sRoleID = v_sRoleID
			' The table sits in Get_User_RolePermissionByRoleIDResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_RolePermissionByRoleIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed item-filtered read. The request member is v_sItemID, not v_sRoleID.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_RolePermissionByItemID(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest) As SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse Implements SylaNia.RS_Common.ISettingService.Get_User_RolePermissionByItemID
			' A pass-through. Exceptions from the channel reach the caller unchanged.
			Return MyBase.Channel.Get_User_RolePermissionByItemID(request)
		End Function
		
		''' <summary>
		''' v_sItemID is the only key here; a role id passed by mistake compiles, since both are
		''' String.
		''' </summary>
		Public Function Get_User_RolePermissionByItemID(ByVal v_sItemID As String) As dsClSecurity._User_RolePermissionDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest()
			' The item key goes out unchanged, with no trimming or case folding.
			inValue.v_sItemID = v_sItemID
			Dim retVal As SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_RolePermissionByItemID(inValue)
			' The same table type as the role-filtered read, so code handling one result handles
			' the other too.
			Return retVal.Get_User_RolePermissionByItemIDResult
		End Function
		
		''' <summary>
		''' Async form of the item-filtered read, Public by VB's default.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_RolePermissionByItemIDAsync(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_RolePermissionByItemIDAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.Get_User_RolePermissionByItemIDAsync(request)
		End Function
		
		Public Function Get_User_RolePermissionByItemIDAsync(ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest()
			inValue.v_sItemID = v_sItemID
			' The awaited response holds the table under Get_User_RolePermissionByItemIDResult.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_RolePermissionByItemIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update whose response is returned only to interface callers.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_RolePermission(ByVal request As SylaNia.RS_Common.Update_User_RolePermissionRequest) As SylaNia.RS_Common.Update_User_RolePermissionResponse Implements SylaNia.RS_Common.ISettingService.Update_User_RolePermission
			' Pass-through to the channel.
			Return MyBase.Channel.Update_User_RolePermission(request)
		End Function
		
		''' <summary>
		''' No result comes back, so changed permissions show up only in a later read such as
		''' Get_User_RolePermissionByRoleID or GetUserItemPermission.
		''' </summary>
		Public Sub Update_User_RolePermission(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable)
			Dim inValue As SylaNia.RS_Common.Update_User_RolePermissionRequest = New SylaNia.RS_Common.Update_User_RolePermissionRequest()
			' A table from either permission read can be passed after editing. Its rows keep the
			' states those edits gave them, and unchanged rows travel as Unchanged.
			inValue.v_DT = v_DT
			' Returns nothing. An exception is the only sign that the update failed.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_User_RolePermission(inValue)
		End Sub
		
		''' <summary>
		''' Async update for role permissions, renamed and Advanced-hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_RolePermissionAsync(ByVal request As SylaNia.RS_Common.Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_RolePermissionResponse) Implements SylaNia.RS_Common.ISettingService.Update_User_RolePermissionAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_User_RolePermissionAsync(request)
		End Function
		
		Public Function Update_User_RolePermissionAsync(ByVal v_DT As dsClSecurity._User_RolePermissionDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_RolePermissionResponse)
			Dim inValue As SylaNia.RS_Common.Update_User_RolePermissionRequest = New SylaNia.RS_Common.Update_User_RolePermissionRequest()
			' The table is left unedited until the task completes, since it may be read while the
			' message is written.
			inValue.v_DT = v_DT
			' The task's response carries no data. Awaiting it gives completion and any fault.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_User_RolePermissionAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed single-key read of the user/fund-group table.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserFundGrpByID(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest) As SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrpByID
			' A direct pass-through.
			Return MyBase.Channel.Get_User_UserFundGrpByID(request)
		End Function
		
		''' <summary>
		''' Takes a single key, v_sID. The overload with v_sFundGrp sends that as a second key in
		''' the same request shape.
		''' </summary>
		Public Function Get_User_UserFundGrpByID(ByVal v_sID As String) As dsClSecurity._User_UserFundGrpDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest()
			' Only v_sID is set here. The request has no v_sFundGrp member, and that second key
			' belongs to the _FundGrp request.
			inValue.v_sID = v_sID
			Dim retVal As SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrpByID(inValue)
			' The table may hold several rows for one id, one for each fund group the service
			' links to it.
			Return retVal.Get_User_UserFundGrpByIDResult
		End Function
		
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserFundGrpByIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrpByIDAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_User_UserFundGrpByIDAsync(request)
		End Function
		
		Public Function Get_User_UserFundGrpByIDAsync(ByVal v_sID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest()
			' The id is copied into the request before the task starts.
			inValue.v_sID = v_sID
			' The table is in Get_User_UserFundGrpByIDResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrpByIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, so this class has two Get_User_UserFundGrpByID_FundGrp
		''' overloads: one taking the request, one taking two strings.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_UserFundGrpByID_FundGrp(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest) As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrpByID_FundGrp
			' A pass-through. A fault or transport error propagates unchanged.
			Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrp(request)
		End Function
		
		''' <summary>
		''' v_sID comes first and v_sFundGrp second. Both are String, so swapping them compiles and
		''' silently queries with the keys reversed.
		''' </summary>
		Public Function Get_User_UserFundGrpByID_FundGrp(ByVal v_sID As String, ByVal v_sFundGrp As String) As dsClSecurity._User_UserFundGrpDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest()
			' v_sID fills the first request member.
			inValue.v_sID = v_sID
			' v_sFundGrp fills the second. Example: ("U01", "FG2") sends v_sID "U01" and
			' v_sFundGrp "FG2", and ("FG2", "U01") compiles just the same.
			inValue.v_sFundGrp = v_sFundGrp
			Dim retVal As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrpByID_FundGrp(inValue)
			' Returned as received. An empty table means the service found no row for that pair.
			Return retVal.Get_User_UserFundGrpByID_FundGrpResult
		End Function
		
		''' <summary>
		''' Async request form, public under the contract name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrpByID_FundGrpAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrpAsync(request)
		End Function
		
		Public Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal v_sID As String, ByVal v_sFundGrp As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest()
			inValue.v_sID = v_sID
			' Both keys are set before the task starts, in the same order as the synchronous
			' overload.
			inValue.v_sFundGrp = v_sFundGrp
			' The table is Get_User_UserFundGrpByID_FundGrpResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrpByID_FundGrpAsync(inValue)
		End Function
		
		''' <summary>
		''' Unfiltered read of the user/fund-group table, public under the contract name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_UserFundGrp(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpRequest) As SylaNia.RS_Common.Get_User_UserFundGrpResponse Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrp
			' A direct pass-through.
			Return MyBase.Channel.Get_User_UserFundGrp(request)
		End Function
		
		''' <summary>
		''' Returns every row of the user/fund-group table in one reply, with no filter.
		''' </summary>
		Public Function Get_User_UserFundGrp() As dsClSecurity._User_UserFundGrpDataTable
			' The request is empty, so each call asks for the whole table again, and no filter can
			' be added through this overload.
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpRequest = New SylaNia.RS_Common.Get_User_UserFundGrpRequest()
			Dim retVal As SylaNia.RS_Common.Get_User_UserFundGrpResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrp(inValue)
			' The full table is returned as one object, and its size grows with every row stored
			' by the service.
			Return retVal.Get_User_UserFundGrpResult
		End Function
		
		''' <summary>
		''' Async request form of the unfiltered fund-group read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_UserFundGrpAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Get_User_UserFundGrpAsync(request)
		End Function
		
		Public Function Get_User_UserFundGrpAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_UserFundGrpRequest = New SylaNia.RS_Common.Get_User_UserFundGrpRequest()
			' The table is Get_User_UserFundGrpResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserFundGrpAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update for user/fund-group rows.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_UserFundGrp(ByVal request As SylaNia.RS_Common.Update_User_UserFundGrpRequest) As SylaNia.RS_Common.Update_User_UserFundGrpResponse Implements SylaNia.RS_Common.ISettingService.Update_User_UserFundGrp
			' Pass-through. The response reaches only callers that use the interface or this name.
			Return MyBase.Channel.Update_User_UserFundGrp(request)
		End Function
		
		''' <summary>
		''' Same row-state rules as Update_User; the reply is discarded.
		''' </summary>
		Public Sub Update_User_UserFundGrp(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable)
			Dim inValue As SylaNia.RS_Common.Update_User_UserFundGrpRequest = New SylaNia.RS_Common.Update_User_UserFundGrpRequest()
			' Added, modified and deleted rows all travel in this one table, so a single call can
			' carry every kind of change.
			inValue.v_DT = v_DT
			' No reply data is kept. A later Get_User_UserFundGrp read shows what the service
			' stored.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_User_UserFundGrp(inValue)
		End Sub
		
		''' <summary>
		''' Async update, renamed and hidden from the editor list.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Common.Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserFundGrpResponse) Implements SylaNia.RS_Common.ISettingService.Update_User_UserFundGrpAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Update_User_UserFundGrpAsync(request)
		End Function
		
		Public Function Update_User_UserFundGrpAsync(ByVal v_DT As dsClSecurity._User_UserFundGrpDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserFundGrpResponse)
			Dim inValue As SylaNia.RS_Common.Update_User_UserFundGrpRequest = New SylaNia.RS_Common.Update_User_UserFundGrpRequest()
			' The table is left untouched until the task completes.
			inValue.v_DT = v_DT
			' The task's response is empty. Awaiting it surfaces any fault.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_User_UserFundGrpAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed read of user/role links filtered by role.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserRoleByRoleID(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest) As SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse Implements SylaNia.RS_Common.ISettingService.Get_User_UserRoleByRoleID
			' A direct pass-through.
			Return MyBase.Channel.Get_User_UserRoleByRoleID(request)
		End Function
		
		''' <summary>
		''' ByRoleID and ByUserID return the same table type and both take one String. Passing a
		''' user id here compiles and is simply matched against the role key.
		''' </summary>
		Public Function Get_User_UserRoleByRoleID(ByVal v_sRoleID As String) As dsClSecurity._User_UserRoleDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest()
			' The role id is sent as given. Example: "R1" returns the link rows the service finds
			' for role "R1", one row for each linked user it returns.
			inValue.v_sRoleID = v_sRoleID
			Dim retVal As SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserRoleByRoleID(inValue)
			' The link table comes back as received. It is the same type that Update_User_UserRole
			' accepts.
			Return retVal.Get_User_UserRoleByRoleIDResult
		End Function
		
		''' <summary>
		''' Async form of the role-filtered link read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_UserRoleByRoleIDAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Get_User_UserRoleByRoleIDAsync(request)
		End Function
		
		Public Function Get_User_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest()
			' The role id is fixed before the task starts.
			inValue.v_sRoleID = v_sRoleID
			' The table is Get_User_UserRoleByRoleIDResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserRoleByRoleIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed read of user/role links filtered by user.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserRoleByUserID(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest) As SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse Implements SylaNia.RS_Common.ISettingService.Get_User_UserRoleByUserID
			' Pass-through. Nothing here catches.
			Return MyBase.Channel.Get_User_UserRoleByUserID(request)
		End Function
		
		''' <summary>
		''' The parameter is UserID, not v_UserID, because request member names follow the message
		''' contract. The request member must keep its name for the message to match.
		''' </summary>
		Public Function Get_User_UserRoleByUserID(ByVal UserID As String) As dsClSecurity._User_UserRoleDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest()
			' Example: UserID "U01" sends UserID "U01" and returns the link rows for that user,
			' which name the roles the service links to it.
			inValue.UserID = UserID
			Dim retVal As SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserRoleByUserID(inValue)
			' Zero rows means the service returned no link for that user. A service fault would
			' already have been thrown by the call above.
			Return retVal.Get_User_UserRoleByUserIDResult
		End Function
		
		''' <summary>
		''' Async form of the user-filtered link read, Public by VB's default.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_User_UserRoleByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_UserRoleByUserIDAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_User_UserRoleByUserIDAsync(request)
		End Function
		
		Public Function Get_User_UserRoleByUserIDAsync(ByVal UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest()
			' UserID is copied now, so later changes to the caller's variable are not seen.
			inValue.UserID = UserID
			' The table is Get_User_UserRoleByUserIDResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_UserRoleByUserIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update for user/role link rows.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_UserRole(ByVal request As SylaNia.RS_Common.Update_User_UserRoleRequest) As SylaNia.RS_Common.Update_User_UserRoleResponse Implements SylaNia.RS_Common.ISettingService.Update_User_UserRole
			' A direct pass-through. The response goes only to interface callers.
			Return MyBase.Channel.Update_User_UserRole(request)
		End Function
		
		''' <summary>
		''' Sends user/role link rows with their row states; nothing comes back to the caller.
		''' </summary>
		Public Sub Update_User_UserRole(ByVal v_DT As dsClSecurity._User_UserRoleDataTable)
			Dim inValue As SylaNia.RS_Common.Update_User_UserRoleRequest = New SylaNia.RS_Common.Update_User_UserRoleRequest()
			' The request holds the caller's table by reference, and serialization happens inside
			' the call below.
			inValue.v_DT = v_DT
			' Only an exception reports failure, and AcceptChanges on the caller's table is left
			' to the caller.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_User_UserRole(inValue)
		End Sub
		
		''' <summary>
		''' Async link update, renamed and Advanced-hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_UserRoleAsync(ByVal request As SylaNia.RS_Common.Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserRoleResponse) Implements SylaNia.RS_Common.ISettingService.Update_User_UserRoleAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.Update_User_UserRoleAsync(request)
		End Function
		
		Public Function Update_User_UserRoleAsync(ByVal v_DT As dsClSecurity._User_UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserRoleResponse)
			Dim inValue As SylaNia.RS_Common.Update_User_UserRoleRequest = New SylaNia.RS_Common.Update_User_UserRoleRequest()
			' The table is not edited until the task completes.
			inValue.v_DT = v_DT
			' The awaited response is empty. Completion without an exception is the only success
			' signal.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_User_UserRoleAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, so Get_User_DashBoardByID_Type has a request overload
		''' and a two-string overload.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_DashBoardByID_Type(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest) As SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse Implements SylaNia.RS_Common.ISettingService.Get_User_DashBoardByID_Type
			' A pass-through. Any exception reaches the caller unchanged.
			Return MyBase.Channel.Get_User_DashBoardByID_Type(request)
		End Function
		
		''' <summary>
		''' v_sUID then v_sDashBoard_Type, both String, so a swap compiles.
		''' </summary>
		Public Function Get_User_DashBoardByID_Type(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As dsClSecurity._User_DashBoardDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest()
			' The user key goes first.
			inValue.v_sUID = v_sUID
			' The dashboard type goes second. Example: ("U01", "Main") sends v_sUID "U01" and
			' v_sDashBoard_Type "Main".
			inValue.v_sDashBoard_Type = v_sDashBoard_Type
			Dim retVal As SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_DashBoardByID_Type(inValue)
			' The dashboard table is returned as received, possibly with no rows.
			Return retVal.Get_User_DashBoardByID_TypeResult
		End Function
		
		''' <summary>
		''' Async request form for the type-filtered dashboard read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_DashBoardByID_TypeAsync(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_DashBoardByID_TypeAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_User_DashBoardByID_TypeAsync(request)
		End Function
		
		Public Function Get_User_DashBoardByID_TypeAsync(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest()
			inValue.v_sUID = v_sUID
			' Both keys are in the request before the task starts.
			inValue.v_sDashBoard_Type = v_sDashBoard_Type
			' The table is Get_User_DashBoardByID_TypeResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_DashBoardByID_TypeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with a request overload and a two-string overload.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_DashBoardByID_Item(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest) As SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse Implements SylaNia.RS_Common.ISettingService.Get_User_DashBoardByID_Item
			' A direct pass-through.
			Return MyBase.Channel.Get_User_DashBoardByID_Item(request)
		End Function
		
		''' <summary>
		''' Same argument types as Get_User_DashBoardByID_Type, so the Type and Item overloads
		''' cannot be told apart by the compiler; only the method name decides which key the second
		''' string is.
		''' </summary>
		Public Function Get_User_DashBoardByID_Item(ByVal v_sUID As String, ByVal v_sItemID As String) As dsClSecurity._User_DashBoardDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest()
			' The same user key as the type-filtered read.
			inValue.v_sUID = v_sUID
			' The second string fills v_sItemID here, not v_sDashBoard_Type, and only the method
			' called decides which.
			inValue.v_sItemID = v_sItemID
			Dim retVal As SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_DashBoardByID_Item(inValue)
			' Returns the same _User_DashBoardDataTable type as the type-filtered read.
			Return retVal.Get_User_DashBoardByID_ItemResult
		End Function
		
		''' <summary>
		''' Async request form of the item-filtered dashboard read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_DashBoardByID_ItemAsync(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_DashBoardByID_ItemAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.Get_User_DashBoardByID_ItemAsync(request)
		End Function
		
		Public Function Get_User_DashBoardByID_ItemAsync(ByVal v_sUID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest()
			inValue.v_sUID = v_sUID
			' The item key is copied before the task starts.
			inValue.v_sItemID = v_sItemID
			' The table is Get_User_DashBoardByID_ItemResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_DashBoardByID_ItemAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed dashboard update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_DashBoard(ByVal request As SylaNia.RS_Common.Update_User_DashBoardRequest) As SylaNia.RS_Common.Update_User_DashBoardResponse Implements SylaNia.RS_Common.ISettingService.Update_User_DashBoard
			' Pass-through. The response is returned only to interface callers.
			Return MyBase.Channel.Update_User_DashBoard(request)
		End Function
		
		''' <summary>
		''' Dashboard rows go out with their row states; the reply is dropped and v_DT is not
		''' refreshed.
		''' </summary>
		Public Sub Update_User_DashBoard(ByVal v_DT As dsClSecurity._User_DashBoardDataTable)
			Dim inValue As SylaNia.RS_Common.Update_User_DashBoardRequest = New SylaNia.RS_Common.Update_User_DashBoardRequest()
			' A table from either dashboard read can be edited and passed here, since both return
			' this type.
			inValue.v_DT = v_DT
			' Returns nothing. Success is the absence of an exception.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_User_DashBoard(inValue)
		End Sub
		
		''' <summary>
		''' Async dashboard update, renamed and hidden from the editor list.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_User_DashBoardAsync(ByVal request As SylaNia.RS_Common.Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_DashBoardResponse) Implements SylaNia.RS_Common.ISettingService.Update_User_DashBoardAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_User_DashBoardAsync(request)
		End Function
		
		Public Function Update_User_DashBoardAsync(ByVal v_DT As dsClSecurity._User_DashBoardDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_DashBoardResponse)
			Dim inValue As SylaNia.RS_Common.Update_User_DashBoardRequest = New SylaNia.RS_Common.Update_User_DashBoardRequest()
			' The table stays unedited until the task completes.
			inValue.v_DT = v_DT
			' The awaited response carries no data.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_User_DashBoardAsync(inValue)
		End Function
		
		''' <summary>
		''' Unfiltered permission read, public under the contract name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserPermission(ByVal request As SylaNia.RS_Common.Get_UserPermissionRequest) As SylaNia.RS_Common.Get_UserPermissionResponse Implements SylaNia.RS_Common.ISettingService.Get_UserPermission
			' A direct pass-through.
			Return MyBase.Channel.Get_UserPermission(request)
		End Function
		
		''' <summary>
		''' Takes no user. It returns the permission table as a whole, while GetUserItemPermission
		''' answers for one user and one item.
		''' </summary>
		Public Function Get_UserPermission() As dsClSecurity._UserPermissionDataTable
			' The request is empty, so the same whole permission table is requested on every call.
			Dim inValue As SylaNia.RS_Common.Get_UserPermissionRequest = New SylaNia.RS_Common.Get_UserPermissionRequest()
			Dim retVal As SylaNia.RS_Common.Get_UserPermissionResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPermission(inValue)
			' The table is returned as received. Its size grows with every permission row the
			' service holds.
			Return retVal.Get_UserPermissionResult
		End Function
		
		''' <summary>
		''' Async request form of the whole-table permission read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserPermissionAsync(ByVal request As SylaNia.RS_Common.Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPermissionResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserPermissionAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_UserPermissionAsync(request)
		End Function
		
		Public Function Get_UserPermissionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPermissionResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserPermissionRequest = New SylaNia.RS_Common.Get_UserPermissionRequest()
			' The table is Get_UserPermissionResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPermissionAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed password-history read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserPasswordHstByUserID(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest) As SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse Implements SylaNia.RS_Common.ISettingService.Get_UserPasswordHstByUserID
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.Get_UserPasswordHstByUserID(request)
		End Function
		
		''' <summary>
		''' Reads the password history for one user. Which rows it returns, as against
		''' Get_UserPasswordHstByUserIDAll, is decided by the service, and both take only v_sUserID.
		''' </summary>
		Public Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
			Dim inValue As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest()
			' Example: v_sUserID "U01" goes out as "U01", and the service picks which history rows
			' to return.
			inValue.v_sUserID = v_sUserID
			Dim retVal As SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPasswordHstByUserID(inValue)
			' Returned as received. The rows can be edited and sent back through
			' Update_UserPasswordHst.
			Return retVal.Get_UserPasswordHstByUserIDResult
		End Function
		
		''' <summary>
		''' Async form of the password-history read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserPasswordHstByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserPasswordHstByUserIDAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.Get_UserPasswordHstByUserIDAsync(request)
		End Function
		
		Public Function Get_UserPasswordHstByUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest()
			' The user id is copied before the task starts.
			inValue.v_sUserID = v_sUserID
			' The table is Get_UserPasswordHstByUserIDResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPasswordHstByUserIDAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed member for the second history read, reached from the string overload only
		''' through the interface.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserPasswordHstByUserIDAll(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest) As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse Implements SylaNia.RS_Common.ISettingService.Get_UserPasswordHstByUserIDAll
			' A direct pass-through.
			Return MyBase.Channel.Get_UserPasswordHstByUserIDAll(request)
		End Function
		
		''' <summary>
		''' Same table type and argument as Get_UserPasswordHstByUserID; only the operation called
		''' differs.
		''' </summary>
		Public Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
			Dim inValue As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest()
			' The request member has the same name as in the other history request, but it belongs
			' to a different request class, so each call goes to its own operation.
			inValue.v_sUserID = v_sUserID
			Dim retVal As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPasswordHstByUserIDAll(inValue)
			' The same _UserPasswordHstDataTable type as the other history read, so code handling
			' one handles both.
			Return retVal.Get_UserPasswordHstByUserIDAllResult
		End Function
		
		''' <summary>
		''' Async form of the second history read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_UserPasswordHstByUserIDAllAsync(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserPasswordHstByUserIDAllAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_UserPasswordHstByUserIDAllAsync(request)
		End Function
		
		Public Function Get_UserPasswordHstByUserIDAllAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest()
			' The user id is fixed before the task starts.
			inValue.v_sUserID = v_sUserID
			' The table is Get_UserPasswordHstByUserIDAllResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserPasswordHstByUserIDAllAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update for password-history rows.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserPasswordHst(ByVal request As SylaNia.RS_Common.Update_UserPasswordHstRequest) As SylaNia.RS_Common.Update_UserPasswordHstResponse Implements SylaNia.RS_Common.ISettingService.Update_UserPasswordHst
			' Pass-through. Interface callers receive the empty response.
			Return MyBase.Channel.Update_UserPasswordHst(request)
		End Function
		
		''' <summary>
		''' History rows go out with their row states; no reply reaches the caller.
		''' </summary>
		Public Sub Update_UserPasswordHst(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable)
			Dim inValue As SylaNia.RS_Common.Update_UserPasswordHstRequest = New SylaNia.RS_Common.Update_UserPasswordHstRequest()
			' The caller's table goes into the request by reference, and its rows keep the states
			' they had when it was passed.
			inValue.v_DT = v_DT
			' Only an exception reports a failed update. A later history read shows what was
			' stored.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_UserPasswordHst(inValue)
		End Sub
		
		''' <summary>
		''' Async history update, renamed and Advanced-hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserPasswordHstAsync(ByVal request As SylaNia.RS_Common.Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserPasswordHstResponse) Implements SylaNia.RS_Common.ISettingService.Update_UserPasswordHstAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_UserPasswordHstAsync(request)
		End Function
		
		Public Function Update_UserPasswordHstAsync(ByVal v_DT As dsClSecurity._UserPasswordHstDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserPasswordHstResponse)
			Dim inValue As SylaNia.RS_Common.Update_UserPasswordHstRequest = New SylaNia.RS_Common.Update_UserPasswordHstRequest()
			' The table is not edited until the task completes.
			inValue.v_DT = v_DT
			' The awaited response is empty.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_UserPasswordHstAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and no-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserRestrictedPassword(ByVal request As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest) As SylaNia.RS_Common.Get_UserRestrictedPasswordResponse Implements SylaNia.RS_Common.ISettingService.Get_UserRestrictedPassword
			' A direct pass-through.
			Return MyBase.Channel.Get_UserRestrictedPassword(request)
		End Function
		
		''' <summary>
		''' Returns the whole restricted-password table with no filter.
		''' </summary>
		Public Function Get_UserRestrictedPassword() As dsClSecurity._UserRestrictedPasswordDataTable
			' The request is empty, so every row of the restricted list is requested each time.
			Dim inValue As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest = New SylaNia.RS_Common.Get_UserRestrictedPasswordRequest()
			Dim retVal As SylaNia.RS_Common.Get_UserRestrictedPasswordResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRestrictedPassword(inValue)
			' The same table type as GetRSTPasswordByName returns, and the same type that
			' Update_UserRestrictedPassword accepts.
			Return retVal.Get_UserRestrictedPasswordResult
		End Function
		
		''' <summary>
		''' Async request form of the restricted-password read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRestrictedPasswordResponse) Implements SylaNia.RS_Common.ISettingService.Get_UserRestrictedPasswordAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.Get_UserRestrictedPasswordAsync(request)
		End Function
		
		Public Function Get_UserRestrictedPasswordAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRestrictedPasswordResponse)
			Dim inValue As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest = New SylaNia.RS_Common.Get_UserRestrictedPasswordRequest()
			' The table is Get_UserRestrictedPasswordResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_UserRestrictedPasswordAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed lookup taking the candidate in the request's Pass member.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetRSTPasswordByName(ByVal request As SylaNia.RS_Common.GetRSTPasswordByNameRequest) As SylaNia.RS_Common.GetRSTPasswordByNameResponse Implements SylaNia.RS_Common.ISettingService.GetRSTPasswordByName
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.GetRSTPasswordByName(request)
		End Function
		
		''' <summary>
		''' Pass is the candidate password itself, sent as a plain message field. Its protection in
		''' transit depends only on the binding's security mode, since nothing here hashes or
		''' encrypts it. A table comes back, not a Boolean.
		''' </summary>
		Public Function GetRSTPasswordByName(ByVal Pass As String) As dsClSecurity._UserRestrictedPasswordDataTable
			Dim inValue As SylaNia.RS_Common.GetRSTPasswordByNameRequest = New SylaNia.RS_Common.GetRSTPasswordByNameRequest()
			' The string is placed in the request as given, with no trimming or case change, so
			' "abc " and "abc" are different lookups here.
			inValue.Pass = Pass
			Dim retVal As SylaNia.RS_Common.GetRSTPasswordByNameResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetRSTPasswordByName(inValue)
			' The caller decides from the table's rows, for example by whether it has any, what
			' the lookup means, and this wrapper adds no Boolean.
			Return retVal.GetRSTPasswordByNameResult
		End Function
		
		''' <summary>
		''' Async form of the restricted-password lookup.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetRSTPasswordByNameAsync(ByVal request As SylaNia.RS_Common.GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetRSTPasswordByNameResponse) Implements SylaNia.RS_Common.ISettingService.GetRSTPasswordByNameAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetRSTPasswordByNameAsync(request)
		End Function
		
		Public Function GetRSTPasswordByNameAsync(ByVal Pass As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetRSTPasswordByNameResponse)
			Dim inValue As SylaNia.RS_Common.GetRSTPasswordByNameRequest = New SylaNia.RS_Common.GetRSTPasswordByNameRequest()
			' The candidate string sits in the request object until the message is written.
			inValue.Pass = Pass
			' The table is GetRSTPasswordByNameResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetRSTPasswordByNameAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed update for the restricted-password list.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserRestrictedPassword(ByVal request As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest) As SylaNia.RS_Common.Update_UserRestrictedPasswordResponse Implements SylaNia.RS_Common.ISettingService.Update_UserRestrictedPassword
			' A direct pass-through.
			Return MyBase.Channel.Update_UserRestrictedPassword(request)
		End Function
		
		''' <summary>
		''' The request member here is DT, not v_DT as in the other updates. These names follow the
		''' message contract, so the request member must not be renamed to match.
		''' </summary>
		Public Sub Update_UserRestrictedPassword(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable)
			Dim inValue As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest = New SylaNia.RS_Common.Update_UserRestrictedPasswordRequest()
			' DT is stored by reference, and rows keep their states for the service to act on.
			inValue.DT = DT
			' Returns nothing, and failure shows only as an exception.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_UserRestrictedPassword(inValue)
		End Sub
		
		''' <summary>
		''' Async update of the restricted list, renamed and hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRestrictedPasswordResponse) Implements SylaNia.RS_Common.ISettingService.Update_UserRestrictedPasswordAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.Update_UserRestrictedPasswordAsync(request)
		End Function
		
		Public Function Update_UserRestrictedPasswordAsync(ByVal DT As dsClSecurity._UserRestrictedPasswordDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRestrictedPasswordResponse)
			Dim inValue As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest = New SylaNia.RS_Common.Update_UserRestrictedPasswordRequest()
			' DT is left unedited until the task completes.
			inValue.DT = DT
			' The awaited response carries no data.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_UserRestrictedPasswordAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed member for writing authentication log rows.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserAuthenticationLog(ByVal request As SylaNia.RS_Common.Update_UserAuthenticationLogRequest) As SylaNia.RS_Common.Update_UserAuthenticationLogResponse Implements SylaNia.RS_Common.ISettingService.Update_UserAuthenticationLog
			' Pass-through. Interface callers receive the empty response.
			Return MyBase.Channel.Update_UserAuthenticationLog(request)
		End Function
		
		''' <summary>
		''' Sends authentication log rows with no reply. A row the service rejects is reported only
		''' as an exception, and an unawaited async form loses even that.
		''' </summary>
		Public Sub Update_UserAuthenticationLog(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable)
			Dim inValue As SylaNia.RS_Common.Update_UserAuthenticationLogRequest = New SylaNia.RS_Common.Update_UserAuthenticationLogRequest()
			' New log rows normally arrive here as Added, and they travel with that state.
			inValue.v_DT = v_DT
			' Blocks until the service replies or the send timeout runs out, so a slow service
			' delays the caller that writes the log.
			CType(Me,SylaNia.RS_Common.ISettingService).Update_UserAuthenticationLog(inValue)
		End Sub
		
		''' <summary>
		''' Async log write, renamed and Advanced-hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Update_UserAuthenticationLogAsync(ByVal request As SylaNia.RS_Common.Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserAuthenticationLogResponse) Implements SylaNia.RS_Common.ISettingService.Update_UserAuthenticationLogAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Update_UserAuthenticationLogAsync(request)
		End Function
		
		Public Function Update_UserAuthenticationLogAsync(ByVal v_DT As dsClSecurity._UserAuthenticationLogDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserAuthenticationLogResponse)
			Dim inValue As SylaNia.RS_Common.Update_UserAuthenticationLogRequest = New SylaNia.RS_Common.Update_UserAuthenticationLogRequest()
			' The table is not edited until the task completes.
			inValue.v_DT = v_DT
			' Awaiting this task is what reports a failed log write to the caller.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Update_UserAuthenticationLogAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with a request overload and a two-string overload.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse Implements SylaNia.RS_Common.ISettingService.Get_User_AuthenticationLogByU_ID_Event_Type
			' A direct pass-through.
			Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_Type(request)
		End Function
		
		''' <summary>
		''' v_sUser then v_sEventType, both String, so a swap compiles.
		''' </summary>
		Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal v_sUser As String, ByVal v_sEventType As String) As dsClSecurity._UserAuthenticationLogDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
			' The user key goes first.
			inValue.v_sUser = v_sUser
			' The event type goes second. Example: ("U01", "LOGIN") sends v_sUser "U01" and
			' v_sEventType "LOGIN".
			inValue.v_sEventType = v_sEventType
			Dim retVal As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AuthenticationLogByU_ID_Event_Type(inValue)
			' Returns the log table as received, possibly empty.
			Return retVal.Get_User_AuthenticationLogByU_ID_Event_TypeResult
		End Function
		
		''' <summary>
		''' Async request form of the user-and-event log read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_AuthenticationLogByU_ID_Event_TypeAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_TypeAsync(request)
		End Function
		
		Public Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal v_sUser As String, ByVal v_sEventType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
			inValue.v_sUser = v_sUser
			' Both keys are set before the task starts.
			inValue.v_sEventType = v_sEventType
			' The table is Get_User_AuthenticationLogByU_ID_Event_TypeResult of the awaited
			' response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AuthenticationLogByU_ID_Event_TypeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and three-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse Implements SylaNia.RS_Common.ISettingService.Get_User_AUthenticationLogByU_ID_DateRange
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRange(request)
		End Function
		
		''' <summary>
		''' The dates are Date values and can never be Nothing. Their Kind is sent as well: Utc with
		''' a Z suffix, Local with an offset, Unspecified with neither. DateTime.Today is Local, so
		''' at UTC+08:00 midnight goes out as 00:00:00+08:00. Whether v_DTEnd is inclusive is up to
		''' the service.
		''' </summary>
		Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
			' The user key is sent as given.
			inValue.v_sUser = v_sUser
			' In VB, Nothing assigned to a Date becomes DateTime.MinValue, and that value is then
			' sent as a real start.
			inValue.v_DtStart = v_DtStart
			' No check here that v_DTEnd is not before v_DtStart. A reversed pair is sent as it
			' is.
			inValue.v_DTEnd = v_DTEnd
			Dim retVal As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AUthenticationLogByU_ID_DateRange(inValue)
			' The log table comes back as received, and a wide range can produce a large reply.
			Return retVal.Get_User_AUthenticationLogByU_ID_DateRangeResult
		End Function
		
		''' <summary>
		''' Async request form of the per-user range read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_AUthenticationLogByU_ID_DateRangeAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRangeAsync(request)
		End Function
		
		Public Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
			inValue.v_sUser = v_sUser
			inValue.v_DtStart = v_DtStart
			' Both dates keep their Kind in the request, as in the synchronous form.
			inValue.v_DTEnd = v_DTEnd
			' The table is Get_User_AUthenticationLogByU_ID_DateRangeResult of the awaited
			' response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AUthenticationLogByU_ID_DateRangeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-date overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AUthenticationLogByDateRange(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest) As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse Implements SylaNia.RS_Common.ISettingService.Get_User_AUthenticationLogByDateRange
			' A direct pass-through.
			Return MyBase.Channel.Get_User_AUthenticationLogByDateRange(request)
		End Function
		
		''' <summary>
		''' Same date handling as the per-user range, without a user filter; every user's rows in
		''' the range come back in one reply.
		''' </summary>
		Public Function Get_User_AUthenticationLogByDateRange(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As dsClSecurity._UserAuthenticationLogDataTable
			Dim inValue As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest()
			' The start keeps its DateTime Kind when sent. Local, Utc and Unspecified values are
			' written differently.
			inValue.v_DtStart = v_DtStart
			' The end is sent as given, with no order check against the start.
			inValue.v_DTEnd = v_DTEnd
			Dim retVal As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AUthenticationLogByDateRange(inValue)
			' Rows for every user in the range come back in one table.
			Return retVal.Get_User_AUthenticationLogByDateRangeResult
		End Function
		
		''' <summary>
		''' Async request form of the all-user range read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse) Implements SylaNia.RS_Common.ISettingService.Get_User_AUthenticationLogByDateRangeAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.Get_User_AUthenticationLogByDateRangeAsync(request)
		End Function
		
		Public Function Get_User_AUthenticationLogByDateRangeAsync(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse)
			Dim inValue As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest()
			inValue.v_DtStart = v_DtStart
			' Both dates are fixed in the request before the task starts.
			inValue.v_DTEnd = v_DTEnd
			' The table is Get_User_AUthenticationLogByDateRangeResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_User_AUthenticationLogByDateRangeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-date overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRange(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRange
			' Pass-through. Exceptions reach the caller unchanged.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRange(request)
		End Function
		
		''' <summary>
		''' The audit log result is a dsSDFGeneral table, a different typed data set from the
		''' dsClSecurity tables returned by the login log reads.
		''' </summary>
		Public Function GetaaAAAAuditLogByDateRange(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsSDFGeneral.aaAAAAuditLogDataTable
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest()
			' Date handling matches the login log reads, and the Kind of v_dtStart travels with
			' it.
			inValue.v_dtStart = v_dtStart
			' Sent as given. Whether the end is inclusive is decided by the service.
			inValue.v_dtEnd = v_dtEnd
			Dim retVal As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRange(inValue)
			' Returns a dsSDFGeneral table with the audit rows in the range.
			Return retVal.GetaaAAAAuditLogByDateRangeResult
		End Function
		
		''' <summary>
		''' Async request form of the range-only audit read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse) Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeAsync(request)
		End Function
		
		Public Function GetaaAAAAuditLogByDateRangeAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse)
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest()
			inValue.v_dtStart = v_dtStart
			' Both dates are copied before the task starts.
			inValue.v_dtEnd = v_dtEnd
			' The table is GetaaAAAAuditLogByDateRangeResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and three-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeUser(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeUser
			' A direct pass-through.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUser(request)
		End Function
		
		''' <summary>
		''' Argument order is start, end, user, whereas Get_User_AUthenticationLogByU_ID_DateRange
		''' puts the user first. The types differ, so the compiler catches that mix-up.
		''' </summary>
		Public Function GetaaAAAAuditLogByDateRangeUser(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As dsSDFGeneral.aaAAAAuditLogDataTable
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest()
			' The range comes first in this request, before the user.
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			' The user filter is sent as given. Example: (start, end, "U01") asks only for audit
			' rows attributed to "U01".
			inValue.v_sUser = v_sUser
			Dim retVal As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeUser(inValue)
			' Same audit table type as the range-only read, so code handling one handles the
			' other.
			Return retVal.GetaaAAAAuditLogByDateRangeUserResult
		End Function
		
		''' <summary>
		''' Async request form of the user-filtered audit read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse) Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeUserAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserAsync(request)
		End Function
		
		Public Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse)
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest()
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			' All three values are in the request before the task starts.
			inValue.v_sUser = v_sUser
			' The table is GetaaAAAAuditLogByDateRangeUserResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeUserAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and four-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeUserTable
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTable(request)
		End Function
		
		''' <summary>
		''' v_sUser and v_sTable are adjacent strings, so swapping them compiles and filters on the
		''' wrong column.
		''' </summary>
		Public Function GetaaAAAAuditLogByDateRangeUserTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As dsSDFGeneral.aaAAAAuditLogDataTable
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest()
			' The start date keeps its Kind when sent.
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			' Third argument, the user.
			inValue.v_sUser = v_sUser
			' Fourth argument, the table name. Example: (start, end, "U01", "Setting") filters on
			' user "U01" and table "Setting".
			inValue.v_sTable = v_sTable
			Dim retVal As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeUserTable(inValue)
			' The audit table is returned as received.
			Return retVal.GetaaAAAAuditLogByDateRangeUserTableResult
		End Function
		
		''' <summary>
		''' Async request form of the user-and-table audit read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse) Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeUserTableAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTableAsync(request)
		End Function
		
		Public Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse)
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest()
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			inValue.v_sUser = v_sUser
			' All four values are set before the task starts, in the synchronous order.
			inValue.v_sTable = v_sTable
			' The table is GetaaAAAAuditLogByDateRangeUserTableResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeUserTableAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and three-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeTable(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeTable
			' A direct pass-through.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTable(request)
		End Function
		
		''' <summary>
		''' Filters by table name only; v_sTable is sent as given.
		''' </summary>
		Public Function GetaaAAAAuditLogByDateRangeTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As dsSDFGeneral.aaAAAAuditLogDataTable
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest()
			' Date handling is the same as in the other audit reads.
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			' The table name takes the third position, where GetaaAAAAuditLogByDateRangeUser takes
			' the user. Both are String, so using the wrong method compiles.
			inValue.v_sTable = v_sTable
			Dim retVal As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeTable(inValue)
			' Returns the audit table as received.
			Return retVal.GetaaAAAAuditLogByDateRangeTableResult
		End Function
		
		''' <summary>
		''' Async request form of the table-filtered audit read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse) Implements SylaNia.RS_Common.ISettingService.GetaaAAAAuditLogByDateRangeTableAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTableAsync(request)
		End Function
		
		Public Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse)
			Dim inValue As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest()
			inValue.v_dtStart = v_dtStart
			inValue.v_dtEnd = v_dtEnd
			' The table name is copied before the task starts.
			inValue.v_sTable = v_sTable
			' The table is GetaaAAAAuditLogByDateRangeTableResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetaaAAAAuditLogByDateRangeTableAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed single-cycle read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetCycleDetails(ByVal request As SylaNia.RS_Common.GetCycleDetailsRequest) As SylaNia.RS_Common.GetCycleDetailsResponse Implements SylaNia.RS_Common.ISettingService.GetCycleDetails
			' Pass-through. Exceptions reach the caller unchanged.
			Return MyBase.Channel.GetCycleDetails(request)
		End Function
		
		''' <summary>
		''' v_iCycle selects one cycle. GetCycle returns the same table type without a filter.
		''' </summary>
		Public Function GetCycleDetails(ByVal v_iCycle As Integer) As dsClSetting._aaAAACycleSdfDataTable
			Dim inValue As SylaNia.RS_Common.GetCycleDetailsRequest = New SylaNia.RS_Common.GetCycleDetailsRequest()
			' An Integer, so zero or a negative number is sent as it is, and Nothing from a VB
			' caller becomes 0.
			inValue.v_iCycle = v_iCycle
			Dim retVal As SylaNia.RS_Common.GetCycleDetailsResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetCycleDetails(inValue)
			' The result is a table type and may hold no rows when the service finds no such
			' cycle.
			Return retVal.GetCycleDetailsResult
		End Function
		
		''' <summary>
		''' Async single-cycle read, renamed and hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetCycleDetailsAsync(ByVal request As SylaNia.RS_Common.GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleDetailsResponse) Implements SylaNia.RS_Common.ISettingService.GetCycleDetailsAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetCycleDetailsAsync(request)
		End Function
		
		Public Function GetCycleDetailsAsync(ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleDetailsResponse)
			Dim inValue As SylaNia.RS_Common.GetCycleDetailsRequest = New SylaNia.RS_Common.GetCycleDetailsRequest()
			' The cycle number is copied before the task starts.
			inValue.v_iCycle = v_iCycle
			' The table is GetCycleDetailsResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetCycleDetailsAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and eight-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateCycleSequence(ByVal request As SylaNia.RS_Common.UpdateCycleSequenceRequest) As SylaNia.RS_Common.UpdateCycleSequenceResponse Implements SylaNia.RS_Common.ISettingService.UpdateCycleSequence
			' A direct pass-through.
			Return MyBase.Channel.UpdateCycleSequence(request)
		End Function
		
		''' <summary>
		''' Eight positional arguments. The three Dates (v_dtBizDate, v_dtLstBizDate,
		''' v_dtLstLstBizDate) can be swapped without a compile error, and so can the two Integers
		''' (v_iCycle, v_iCurrSeq). Nothing here checks that the dates are in order, and named
		''' arguments make the order explicit at the call site.
		''' </summary>
		Public Sub UpdateCycleSequence(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean)
			Dim inValue As SylaNia.RS_Common.UpdateCycleSequenceRequest = New SylaNia.RS_Common.UpdateCycleSequenceRequest()
			' The cycle number picks which cycle the service changes.
			inValue.v_iCycle = v_iCycle
			' The description is sent as given, with no length or empty check here.
			inValue.v_sDesc = v_sDesc
			' The three business dates each keep their DateTime Kind, so mixing Local and Utc
			' values sends them with different offsets.
			inValue.v_dtBizDate = v_dtBizDate
			inValue.v_dtLstBizDate = v_dtLstBizDate
			' A Date left as Nothing in VB arrives here as DateTime.MinValue and is sent as that
			' value.
			inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
			' v_sSeq is a String and v_iCurrSeq below is an Integer. Both are sent without
			' cross-checking.
			inValue.v_sSeq = v_sSeq
			inValue.v_iCurrSeq = v_iCurrSeq
			' Boolean, so Nothing from a VB caller becomes False.
			inValue.v_bEODLock = v_bEODLock
			' No reply is kept, and only an exception reports that the service refused the change.
			CType(Me,SylaNia.RS_Common.ISettingService).UpdateCycleSequence(inValue)
		End Sub
		
		''' <summary>
		''' Async request form of the cycle-sequence update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateCycleSequenceAsync(ByVal request As SylaNia.RS_Common.UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleSequenceResponse) Implements SylaNia.RS_Common.ISettingService.UpdateCycleSequenceAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.UpdateCycleSequenceAsync(request)
		End Function
		
		''' <summary>
		''' Same eight arguments in the same order; the task yields an empty response.
		''' </summary>
		Public Function UpdateCycleSequenceAsync(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleSequenceResponse)
			Dim inValue As SylaNia.RS_Common.UpdateCycleSequenceRequest = New SylaNia.RS_Common.UpdateCycleSequenceRequest()
			' Filled in the same order as the synchronous overload, so the two forms send
			' identical messages for identical arguments.
			inValue.v_iCycle = v_iCycle
			inValue.v_sDesc = v_sDesc
			inValue.v_dtBizDate = v_dtBizDate
			inValue.v_dtLstBizDate = v_dtLstBizDate
			' Dates keep their Kind, as in the synchronous form.
			inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
			inValue.v_sSeq = v_sSeq
			inValue.v_iCurrSeq = v_iCurrSeq
			' The lock flag is sent as given.
			inValue.v_bEODLock = v_bEODLock
			' The awaited response is empty. Completion without an exception is the success
			' signal.
			Return CType(Me,SylaNia.RS_Common.ISettingService).UpdateCycleSequenceAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and no-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetCycle(ByVal request As SylaNia.RS_Common.GetCycleRequest) As SylaNia.RS_Common.GetCycleResponse Implements SylaNia.RS_Common.ISettingService.GetCycle
			' A direct pass-through.
			Return MyBase.Channel.GetCycle(request)
		End Function
		
		''' <summary>
		''' Returns all cycles in the same table type as GetCycleDetails.
		''' </summary>
		Public Function GetCycle() As dsClSetting._aaAAACycleSdfDataTable
			' The request is empty, so every cycle is requested on each call.
			Dim inValue As SylaNia.RS_Common.GetCycleRequest = New SylaNia.RS_Common.GetCycleRequest()
			Dim retVal As SylaNia.RS_Common.GetCycleResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetCycle(inValue)
			' Returns all cycles in one table. A single cycle can also be read with
			' GetCycleDetails.
			Return retVal.GetCycleResult
		End Function
		
		''' <summary>
		''' Async request form of the all-cycle read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetCycleAsync(ByVal request As SylaNia.RS_Common.GetCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleResponse) Implements SylaNia.RS_Common.ISettingService.GetCycleAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.GetCycleAsync(request)
		End Function
		
		Public Function GetCycleAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleResponse)
			Dim inValue As SylaNia.RS_Common.GetCycleRequest = New SylaNia.RS_Common.GetCycleRequest()
			' The table is GetCycleResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetCycleAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed table-based cycle update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_UpdateCycle(ByVal request As SylaNia.RS_Common.UpdateCycleRequest) As SylaNia.RS_Common.UpdateCycleResponse Implements SylaNia.RS_Common.ISettingService.UpdateCycle
			' Pass-through. Interface callers receive the empty response.
			Return MyBase.Channel.UpdateCycle(request)
		End Function
		
		''' <summary>
		''' Sends the cycle table with row states. UpdateCycleSequence changes one cycle through
		''' scalar arguments instead of rows.
		''' </summary>
		Public Sub UpdateCycle(ByVal v_DT As dsClSetting._aaAAACycleSdfDataTable)
			Dim inValue As SylaNia.RS_Common.UpdateCycleRequest = New SylaNia.RS_Common.UpdateCycleRequest()
			' A table from GetCycle or GetCycleDetails can be edited and passed here, since all
			' three use the same type.
			inValue.v_DT = v_DT
			' Returns nothing, and failure shows only as an exception.
			CType(Me,SylaNia.RS_Common.ISettingService).UpdateCycle(inValue)
		End Sub
		
		''' <summary>
		''' Async cycle update, renamed and Advanced-hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_UpdateCycleAsync(ByVal request As SylaNia.RS_Common.UpdateCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleResponse) Implements SylaNia.RS_Common.ISettingService.UpdateCycleAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.UpdateCycleAsync(request)
		End Function
		
		Public Function UpdateCycleAsync(ByVal v_DT As dsClSetting._aaAAACycleSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleResponse)
			Dim inValue As SylaNia.RS_Common.UpdateCycleRequest = New SylaNia.RS_Common.UpdateCycleRequest()
			' The table stays unedited until the task completes.
			inValue.v_DT = v_DT
			' The awaited response carries no data.
			Return CType(Me,SylaNia.RS_Common.ISettingService).UpdateCycleAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and no-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetSetting(ByVal request As SylaNia.RS_Common.GetSettingRequest) As SylaNia.RS_Common.GetSettingResponse Implements SylaNia.RS_Common.ISettingService.GetSetting
			' A direct pass-through.
			Return MyBase.Channel.GetSetting(request)
		End Function
		
		''' <summary>
		''' Returns the whole setting table in one reply.
		''' </summary>
		Public Function GetSetting() As dsClSetting._SettingDataTable
			' The request is empty, and each call asks for the whole setting table.
			Dim inValue As SylaNia.RS_Common.GetSettingRequest = New SylaNia.RS_Common.GetSettingRequest()
			Dim retVal As SylaNia.RS_Common.GetSettingResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetSetting(inValue)
			' This type is shared by every setting read here, so any of their results can be
			' passed to UpdateSetting after editing.
			Return retVal.GetSettingResult
		End Function
		
		''' <summary>
		''' Async request form of the whole-table setting read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetSettingAsync(ByVal request As SylaNia.RS_Common.GetSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingResponse) Implements SylaNia.RS_Common.ISettingService.GetSettingAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.GetSettingAsync(request)
		End Function
		
		Public Function GetSettingAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingResponse)
			Dim inValue As SylaNia.RS_Common.GetSettingRequest = New SylaNia.RS_Common.GetSettingRequest()
			' The table is GetSettingResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetSettingAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed setting read by name.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingBySettingName(ByVal request As SylaNia.RS_Common.GetSettingBySettingNameRequest) As SylaNia.RS_Common.GetSettingBySettingNameResponse Implements SylaNia.RS_Common.ISettingService.GetSettingBySettingName
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.GetSettingBySettingName(request)
		End Function
		
		''' <summary>
		''' The result is a table, not a single value. An unknown name shows up as whatever the
		''' service sends (rows, Nothing or a fault), not as a special value from this wrapper.
		''' </summary>
		Public Function GetSettingBySettingName(ByVal v_sSettingName As String) As dsClSetting._SettingDataTable
			Dim inValue As SylaNia.RS_Common.GetSettingBySettingNameRequest = New SylaNia.RS_Common.GetSettingBySettingNameRequest()
			' The name is sent as given. Example: "SmtpHost" and "smtphost" are different strings
			' here, and whether they match is decided by the service.
			inValue.v_sSettingName = v_sSettingName
			Dim retVal As SylaNia.RS_Common.GetSettingBySettingNameResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetSettingBySettingName(inValue)
			' The table is returned as received. A caller expecting one value reads the first row
			' after checking Count.
			Return retVal.GetSettingBySettingNameResult
		End Function
		
		''' <summary>
		''' Async form of the by-name setting read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingBySettingNameAsync(ByVal request As SylaNia.RS_Common.GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingBySettingNameResponse) Implements SylaNia.RS_Common.ISettingService.GetSettingBySettingNameAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.GetSettingBySettingNameAsync(request)
		End Function
		
		Public Function GetSettingBySettingNameAsync(ByVal v_sSettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingBySettingNameResponse)
			Dim inValue As SylaNia.RS_Common.GetSettingBySettingNameRequest = New SylaNia.RS_Common.GetSettingBySettingNameRequest()
			' The name is copied before the task starts.
			inValue.v_sSettingName = v_sSettingName
			' The table is GetSettingBySettingNameResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetSettingBySettingNameAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed category read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_SettingCategoryByType(ByVal request As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest) As SylaNia.RS_Common.Get_SettingCategoryByTypeResponse Implements SylaNia.RS_Common.ISettingService.Get_SettingCategoryByType
			' A direct pass-through.
			Return MyBase.Channel.Get_SettingCategoryByType(request)
		End Function
		
		''' <summary>
		''' Categories for one type; the type string is sent as given.
		''' </summary>
		Public Function Get_SettingCategoryByType(ByVal v_sType As String) As dsClSetting._SettingCategoryDataTable
			Dim inValue As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest = New SylaNia.RS_Common.Get_SettingCategoryByTypeRequest()
			' The type string goes out unchanged, with no trimming.
			inValue.v_sType = v_sType
			Dim retVal As SylaNia.RS_Common.Get_SettingCategoryByTypeResponse = CType(Me,SylaNia.RS_Common.ISettingService).Get_SettingCategoryByType(inValue)
			' Returns a _SettingCategoryDataTable, a different type from the setting rows, and no
			' update member in this class takes it.
			Return retVal.Get_SettingCategoryByTypeResult
		End Function
		
		''' <summary>
		''' Async form of the category read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_Get_SettingCategoryByTypeAsync(ByVal request As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_SettingCategoryByTypeResponse) Implements SylaNia.RS_Common.ISettingService.Get_SettingCategoryByTypeAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.Get_SettingCategoryByTypeAsync(request)
		End Function
		
		Public Function Get_SettingCategoryByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_SettingCategoryByTypeResponse)
			Dim inValue As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest = New SylaNia.RS_Common.Get_SettingCategoryByTypeRequest()
			' The type is copied before the task starts.
			inValue.v_sType = v_sType
			' The table is Get_SettingCategoryByTypeResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).Get_SettingCategoryByTypeAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed setting read by type.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingByType(ByVal request As SylaNia.RS_Common.GetSettingByTypeRequest) As SylaNia.RS_Common.GetSettingByTypeResponse Implements SylaNia.RS_Common.ISettingService.GetSettingByType
			' Pass-through. Exceptions reach the caller unchanged.
			Return MyBase.Channel.GetSettingByType(request)
		End Function
		
		''' <summary>
		''' v_sType is the same kind of key that UpdateSettingByType takes as v_s_Type.
		''' </summary>
		Public Function GetSettingByType(ByVal v_sType As String) As dsClSetting._SettingDataTable
			Dim inValue As SylaNia.RS_Common.GetSettingByTypeRequest = New SylaNia.RS_Common.GetSettingByTypeRequest()
			' Example: type "EMAIL" sends v_sType "EMAIL" and returns the setting rows the service
			' files under it.
			inValue.v_sType = v_sType
			Dim retVal As SylaNia.RS_Common.GetSettingByTypeResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetSettingByType(inValue)
			' Rows from here can be edited and sent back with UpdateSettingByType, using the same
			' type string.
			Return retVal.GetSettingByTypeResult
		End Function
		
		''' <summary>
		''' Async form of the by-type setting read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingByTypeAsync(ByVal request As SylaNia.RS_Common.GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingByTypeResponse) Implements SylaNia.RS_Common.ISettingService.GetSettingByTypeAsync
			' The channel's task, with nothing added.
			Return MyBase.Channel.GetSettingByTypeAsync(request)
		End Function
		
		Public Function GetSettingByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingByTypeResponse)
			Dim inValue As SylaNia.RS_Common.GetSettingByTypeRequest = New SylaNia.RS_Common.GetSettingByTypeRequest()
			' The type is fixed in the request before the task starts.
			inValue.v_sType = v_sType
			' The table is GetSettingByTypeResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetSettingByTypeAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and no-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetSettingForEmail(ByVal request As SylaNia.RS_Common.GetSettingForEmailRequest) As SylaNia.RS_Common.GetSettingForEmailResponse Implements SylaNia.RS_Common.ISettingService.GetSettingForEmail
			' A direct pass-through.
			Return MyBase.Channel.GetSettingForEmail(request)
		End Function
		
		''' <summary>
		''' No argument. The rows come back in the same _SettingDataTable as every other setting
		''' read.
		''' </summary>
		Public Function GetSettingForEmail() As dsClSetting._SettingDataTable
			' The request is empty. Which rows count as email settings is chosen entirely by the
			' service.
			Dim inValue As SylaNia.RS_Common.GetSettingForEmailRequest = New SylaNia.RS_Common.GetSettingForEmailRequest()
			Dim retVal As SylaNia.RS_Common.GetSettingForEmailResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetSettingForEmail(inValue)
			' Returned as received. The rows can be edited and sent through UpdateSetting.
			Return retVal.GetSettingForEmailResult
		End Function
		
		''' <summary>
		''' Async request form of the email-setting read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetSettingForEmailAsync(ByVal request As SylaNia.RS_Common.GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingForEmailResponse) Implements SylaNia.RS_Common.ISettingService.GetSettingForEmailAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.GetSettingForEmailAsync(request)
		End Function
		
		Public Function GetSettingForEmailAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingForEmailResponse)
			Dim inValue As SylaNia.RS_Common.GetSettingForEmailRequest = New SylaNia.RS_Common.GetSettingForEmailRequest()
			' The table is GetSettingForEmailResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetSettingForEmailAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed read of the options for one setting.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingOption(ByVal request As SylaNia.RS_Common.GetSettingOptionRequest) As SylaNia.RS_Common.GetSettingOptionResponse Implements SylaNia.RS_Common.ISettingService.GetSettingOption
			' Pass-through. A fault reaches the caller unchanged.
			Return MyBase.Channel.GetSettingOption(request)
		End Function
		
		''' <summary>
		''' The parameter is v_SettingName, without the s used elsewhere, because it mirrors the
		''' request member name.
		''' </summary>
		Public Function GetSettingOption(ByVal v_SettingName As String) As dsClSetting._SettingOptionDataTable
			Dim inValue As SylaNia.RS_Common.GetSettingOptionRequest = New SylaNia.RS_Common.GetSettingOptionRequest()
			' The setting name is sent as given, so it matches the service's names exactly as
			' typed.
			inValue.v_SettingName = v_SettingName
			Dim retVal As SylaNia.RS_Common.GetSettingOptionResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetSettingOption(inValue)
			' Returns a _SettingOptionDataTable, a type distinct from the setting rows, so its
			' results cannot be passed to UpdateSetting.
			Return retVal.GetSettingOptionResult
		End Function
		
		''' <summary>
		''' Async form of the option read.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_GetSettingOptionAsync(ByVal request As SylaNia.RS_Common.GetSettingOptionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingOptionResponse) Implements SylaNia.RS_Common.ISettingService.GetSettingOptionAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetSettingOptionAsync(request)
		End Function
		
		Public Function GetSettingOptionAsync(ByVal v_SettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingOptionResponse)
			Dim inValue As SylaNia.RS_Common.GetSettingOptionRequest = New SylaNia.RS_Common.GetSettingOptionRequest()
			' The name is copied before the task starts.
			inValue.v_SettingName = v_SettingName
			' The table is GetSettingOptionResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetSettingOptionAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateSettingByType(ByVal request As SylaNia.RS_Common.UpdateSettingByTypeRequest) As SylaNia.RS_Common.UpdateSettingByTypeResponse Implements SylaNia.RS_Common.ISettingService.UpdateSettingByType
			' A direct pass-through.
			Return MyBase.Channel.UpdateSettingByType(request)
		End Function
		
		''' <summary>
		''' The type travels apart from the rows, and nothing here checks that the rows in DT belong
		''' to v_s_Type. DT goes out with its row states, as in UpdateSetting.
		''' </summary>
		Public Sub UpdateSettingByType(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable)
			Dim inValue As SylaNia.RS_Common.UpdateSettingByTypeRequest = New SylaNia.RS_Common.UpdateSettingByTypeRequest()
			' The type string goes out in its own request member, separate from the rows.
			inValue.v_s_Type = v_s_Type
			' DT travels by reference in the request and is serialized during the call below.
			inValue.DT = DT
			' Returns nothing, and only an exception signals that the service rejected the update.
			CType(Me,SylaNia.RS_Common.ISettingService).UpdateSettingByType(inValue)
		End Sub
		
		''' <summary>
		''' Async request form of the by-type setting update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateSettingByTypeAsync(ByVal request As SylaNia.RS_Common.UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingByTypeResponse) Implements SylaNia.RS_Common.ISettingService.UpdateSettingByTypeAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.UpdateSettingByTypeAsync(request)
		End Function
		
		Public Function UpdateSettingByTypeAsync(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingByTypeResponse)
			Dim inValue As SylaNia.RS_Common.UpdateSettingByTypeRequest = New SylaNia.RS_Common.UpdateSettingByTypeRequest()
			inValue.v_s_Type = v_s_Type
			' DT is left unedited until the task completes.
			inValue.DT = DT
			' The awaited response is empty.
			Return CType(Me,SylaNia.RS_Common.ISettingService).UpdateSettingByTypeAsync(inValue)
		End Function
		
		''' <summary>
		''' Renamed whole-table setting update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_UpdateSetting(ByVal request As SylaNia.RS_Common.UpdateSettingRequest) As SylaNia.RS_Common.UpdateSettingResponse Implements SylaNia.RS_Common.ISettingService.UpdateSetting
			' Pass-through. Interface callers receive the empty response.
			Return MyBase.Channel.UpdateSetting(request)
		End Function
		
		''' <summary>
		''' Sends the setting table with row states and no type; the reply is dropped.
		''' </summary>
		Public Sub UpdateSetting(ByVal DT As dsClSetting._SettingDataTable)
			Dim inValue As SylaNia.RS_Common.UpdateSettingRequest = New SylaNia.RS_Common.UpdateSettingRequest()
			' Any of the setting reads can supply DT, since they all return _SettingDataTable.
			inValue.DT = DT
			' Success is the absence of an exception, and the caller's table keeps its row states
			' afterwards.
			CType(Me,SylaNia.RS_Common.ISettingService).UpdateSetting(inValue)
		End Sub
		
		''' <summary>
		''' Async whole-table setting update, renamed and hidden.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Function RS_Common_ISettingService_UpdateSettingAsync(ByVal request As SylaNia.RS_Common.UpdateSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingResponse) Implements SylaNia.RS_Common.ISettingService.UpdateSettingAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.UpdateSettingAsync(request)
		End Function
		
		Public Function UpdateSettingAsync(ByVal DT As dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingResponse)
			Dim inValue As SylaNia.RS_Common.UpdateSettingRequest = New SylaNia.RS_Common.UpdateSettingRequest()
			' DT stays untouched until the task completes.
			inValue.DT = DT
			' The awaited response carries no data.
			Return CType(Me,SylaNia.RS_Common.ISettingService).UpdateSettingAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-argument overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateSODEOD(ByVal request As SylaNia.RS_Common.UpdateSODEODRequest) As SylaNia.RS_Common.UpdateSODEODResponse Implements SylaNia.RS_Common.ISettingService.UpdateSODEOD
			' A direct pass-through.
			Return MyBase.Channel.UpdateSODEOD(request)
		End Function
		
		''' <summary>
		''' v_strSODEOD is a free string whose accepted values are defined by the service alone;
		''' v_iCycle names the cycle it applies to.
		''' </summary>
		Public Sub UpdateSODEOD(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)
			Dim inValue As SylaNia.RS_Common.UpdateSODEODRequest = New SylaNia.RS_Common.UpdateSODEODRequest()
			' The string goes out unchanged, so its case and spacing have to match what the
			' service expects.
			inValue.v_strSODEOD = v_strSODEOD
			' An Integer cycle number, sent without range checks. Nothing from a VB caller becomes
			' 0.
			inValue.v_iCycle = v_iCycle
			' Returns nothing. A refused switch shows only as an exception, and GetCycle or
			' GetCycleDetails can read the outcome back.
			CType(Me,SylaNia.RS_Common.ISettingService).UpdateSODEOD(inValue)
		End Sub
		
		''' <summary>
		''' Async request form of the SOD/EOD update.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function UpdateSODEODAsync(ByVal request As SylaNia.RS_Common.UpdateSODEODRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSODEODResponse) Implements SylaNia.RS_Common.ISettingService.UpdateSODEODAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.UpdateSODEODAsync(request)
		End Function
		
		Public Function UpdateSODEODAsync(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSODEODResponse)
			Dim inValue As SylaNia.RS_Common.UpdateSODEODRequest = New SylaNia.RS_Common.UpdateSODEODRequest()
			inValue.v_strSODEOD = v_strSODEOD
			' Both values are in the request before the task starts.
			inValue.v_iCycle = v_iCycle
			' The awaited response is empty. Awaiting it surfaces any fault.
			Return CType(Me,SylaNia.RS_Common.ISettingService).UpdateSODEODAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-string overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EncryptString(ByVal request As SylaNia.RS_Common.EncryptStringRequest) As SylaNia.RS_Common.EncryptStringResponse Implements SylaNia.RS_Common.ISettingService.EncryptString
			' A direct pass-through.
			Return MyBase.Channel.EncryptString(request)
		End Function
		
		''' <summary>
		''' Both the text and the key are sent to the service in the same request, so what can read
		''' the message can read both; protection depends on the binding's security mode.
		''' DecryptString takes the same two arguments in the same order.
		''' </summary>
		Public Function EncryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
			Dim inValue As SylaNia.RS_Common.EncryptStringRequest = New SylaNia.RS_Common.EncryptStringRequest()
			' The text goes in as given, and Nothing goes out as a missing value rather than an
			' empty string.
			inValue.v_sString = v_sString
			' The key travels in the same message as the text.
			inValue.v_sKey = v_sKey
			Dim retVal As SylaNia.RS_Common.EncryptStringResponse = CType(Me,SylaNia.RS_Common.ISettingService).EncryptString(inValue)
			' The service's result string is returned unchanged. Passing it with the same key to
			' DecryptString is the matching reverse call.
			Return retVal.EncryptStringResult
		End Function
		
		''' <summary>
		''' Async request form of EncryptString.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function EncryptStringAsync(ByVal request As SylaNia.RS_Common.EncryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.EncryptStringResponse) Implements SylaNia.RS_Common.ISettingService.EncryptStringAsync
			' The channel's task, with no continuation.
			Return MyBase.Channel.EncryptStringAsync(request)
		End Function
		
		Public Function EncryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.EncryptStringResponse)
			Dim inValue As SylaNia.RS_Common.EncryptStringRequest = New SylaNia.RS_Common.EncryptStringRequest()
			inValue.v_sString = v_sString
			' Both strings are set before the task starts.
			inValue.v_sKey = v_sKey
			' The result is EncryptStringResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).EncryptStringAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-string overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function DecryptString(ByVal request As SylaNia.RS_Common.DecryptStringRequest) As SylaNia.RS_Common.DecryptStringResponse Implements SylaNia.RS_Common.ISettingService.DecryptString
			' Pass-through. A fault, for example from a key that does not fit the text, reaches
			' the caller unchanged.
			Return MyBase.Channel.DecryptString(request)
		End Function
		
		''' <summary>
		''' Same request shape as EncryptString. The string is the service's reply, passed on
		''' unchecked.
		''' </summary>
		Public Function DecryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
			Dim inValue As SylaNia.RS_Common.DecryptStringRequest = New SylaNia.RS_Common.DecryptStringRequest()
			' The text to decrypt, as returned earlier by EncryptString.
			inValue.v_sString = v_sString
			' The key, sent in the same message as the text.
			inValue.v_sKey = v_sKey
			Dim retVal As SylaNia.RS_Common.DecryptStringResponse = CType(Me,SylaNia.RS_Common.ISettingService).DecryptString(inValue)
			' The service's reply is returned as a plain string.
			Return retVal.DecryptStringResult
		End Function
		
		''' <summary>
		''' Async request form of DecryptString.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function DecryptStringAsync(ByVal request As SylaNia.RS_Common.DecryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DecryptStringResponse) Implements SylaNia.RS_Common.ISettingService.DecryptStringAsync
			' The channel's task, returned as it is.
			Return MyBase.Channel.DecryptStringAsync(request)
		End Function
		
		Public Function DecryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DecryptStringResponse)
			Dim inValue As SylaNia.RS_Common.DecryptStringRequest = New SylaNia.RS_Common.DecryptStringRequest()
			inValue.v_sString = v_sString
			' Both strings are set before the task starts.
			inValue.v_sKey = v_sKey
			' The result is DecryptStringResult of the awaited response.
			Return CType(Me,SylaNia.RS_Common.ISettingService).DecryptStringAsync(inValue)
		End Function
		
		''' <summary>
		''' Public under the contract name, with request and two-string overloads.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetUserItemPermission(ByVal request As SylaNia.RS_Common.GetUserItemPermissionRequest) As SylaNia.RS_Common.GetUserItemPermissionResponse Implements SylaNia.RS_Common.ISettingService.GetUserItemPermission
			' A direct pass-through.
			Return MyBase.Channel.GetUserItemPermission(request)
		End Function
		
		''' <summary>
		''' Returns the service's Boolean for one user and one item. A communication failure throws
		''' instead of returning False, but a reply lacking the element also reads as False.
		''' </summary>
		Public Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean
			Dim inValue As SylaNia.RS_Common.GetUserItemPermissionRequest = New SylaNia.RS_Common.GetUserItemPermissionRequest()
			' The user key goes first.
			inValue.v_sUserID = v_sUserID
			' The item key goes second. Example: ("U01", "MNU_SETTING") asks whether user "U01"
			' holds item "MNU_SETTING", and swapping the two strings compiles.
			inValue.v_sItemID = v_sItemID
			Dim retVal As SylaNia.RS_Common.GetUserItemPermissionResponse = CType(Me,SylaNia.RS_Common.ISettingService).GetUserItemPermission(inValue)
			' The Boolean comes straight from the reply. Nothing here caches it, so each check is
			' a new round trip.
			Return retVal.GetUserItemPermissionResult
		End Function
		
		''' <summary>
		''' Async request form of the per-item permission check.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function GetUserItemPermissionAsync(ByVal request As SylaNia.RS_Common.GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetUserItemPermissionResponse) Implements SylaNia.RS_Common.ISettingService.GetUserItemPermissionAsync
			' The channel's task, returned unawaited.
			Return MyBase.Channel.GetUserItemPermissionAsync(request)
		End Function
		
		''' <summary>
		''' The Boolean sits in GetUserItemPermissionResult of the task's result.
		''' </summary>
		Public Function GetUserItemPermissionAsync(ByVal v_sUserID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetUserItemPermissionResponse)
			Dim inValue As SylaNia.RS_Common.GetUserItemPermissionRequest = New SylaNia.RS_Common.GetUserItemPermissionRequest()
			inValue.v_sUserID = v_sUserID
			' Both keys are in the request before the task starts.
			inValue.v_sItemID = v_sItemID
			' The task faults on a transport or service error rather than completing with False.
			Return CType(Me,SylaNia.RS_Common.ISettingService).GetUserItemPermissionAsync(inValue)
		End Function
	End Class
End Namespace
