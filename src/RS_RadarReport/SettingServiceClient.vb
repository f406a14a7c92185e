Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_RadarReport
    
    ''' <summary>
    ''' Typed client for ISettingService, built on ClientBase. Each operation has up to four
    ''' members. A request-object form implements the interface member and forwards to
    ''' MyBase.Channel. A parameter form fills a new request and unwraps the result. The same pair
    ''' also exists returning a Task. Each parameter form builds a fresh request object per call, so
    ''' concurrent calls never share one. Once a communication failure leaves the client Faulted, it
    ''' cannot carry further calls; it has to be aborted and replaced with a new instance.
    ''' DebuggerStepThrough makes the debugger step over every member here, so an exception from the
    ''' service shows up at the calling line.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SettingServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.ISettingService)
        Implements SylaNia.RS_RadarReport.ISettingService
        
        ''' <summary>
        ''' Reads the single client endpoint configured for ISettingService from the configuration
        ''' of the running AppDomain. ClientBase throws InvalidOperationException when there is no
        ''' such endpoint or more than one. Adding a second endpoint for this contract therefore
        ''' breaks every caller of this constructor.
        ''' </summary>
        Public Sub New()
            ' With no name given, ClientBase finds the endpoint by the contract's configuration
            ' name, so the contract attribute of the endpoint element has to match that name
            ' exactly. An element that names a different contract is skipped, and construction
            ' then fails just as it would with no endpoint configured at all. The chosen element
            ' supplies the binding, the behaviours and the address together.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects an endpoint element by name, which is needed once the configuration holds
        ''' several endpoints for this contract. The lookup happens during construction, so a
        ''' misspelt name fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The endpoint element has to match on both this name and this contract. An element
            ' with the right name but a different contract attribute is not chosen, and the
            ' constructor throws InvalidOperationException. Binding, behaviour configuration and
            ' address all come from the one element that matches.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named endpoint; only the address is replaced. The
        ''' string is parsed into a URI immediately. A malformed address throws UriFormatException,
        ''' and Nothing throws ArgumentNullException, both before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the URI is replaced, so its scheme still has to suit the binding taken from the
            ' named element. For example, an https address paired with a binding configured for
            ' plain http is rejected once the channel is built. Keeping the address in code and
            ' the binding in configuration means a change to either can break the other.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes a ready EndpointAddress. That object can also carry
        ''' an endpoint identity or address headers, which a bare URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' An EndpointAddress cannot be changed after it is built, so one instance can be
            ' handed to several clients. The address is fixed when the client is constructed.
            ' Pointing a client at another service later therefore means building both a new
            ' EndpointAddress and a new SettingServiceClient.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration, so timeouts, security and message size quotas come only from the
        ''' Binding passed in. With the standard bindings, MaxReceivedMessageSize defaults to 65536
        ''' bytes, which a large DataTable reply can exceed, and SendTimeout defaults to one minute.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Endpoint behaviours and client credentials from configuration do not apply to an
            ' instance built this way either. Anything they would have supplied has to be set on
            ' this Binding, or on the ClientCredentials property before the first call opens the
            ' client. Once the client is open, its credentials can no longer be changed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The two Get_UserList members take zero and one argument, so they are overloads that
        ''' never compete in overload resolution. The EditorBrowsable attribute only hides this form
        ''' from code completion in editors that honour it; the member stays public and callable. A
        ''' caller that already holds a request object gets the whole Get_UserListResponse back from
        ''' it, not just the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserList(ByVal request As SylaNia.RS_RadarReport.Get_UserListRequest) As SylaNia.RS_RadarReport.Get_UserListResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserList
            ' Forwards the request unchanged. There is no null check, so a Nothing request reaches
            ' the channel as it is.
            Return MyBase.Channel.Get_UserList(request)
        End Function
        
        ''' <summary>
        ''' Each call is one full round trip that returns only the table. A caller that needs any
        ''' other part of Get_UserListResponse has to build a Get_UserListRequest and call the
        ''' one-argument overload above instead. There is no caching, so calling this twice sends
        ''' two messages and deserializes two separate tables.
        ''' </summary>
        Public Function Get_UserList() As SylaNia.dsClSecurity._UserDataTable
            ' The request has nothing to fill in, but the interface member still takes one, so an
            ' empty instance is created on every call.
            Dim inValue As SylaNia.RS_RadarReport.Get_UserListRequest = New SylaNia.RS_RadarReport.Get_UserListRequest()
            ' Calling through the ISettingService cast sends the parameter form to the member
            ' marked Implements, whatever that member is named. This keeps the request-object form
            ' as the one place where the blocking call touches the channel for this operation.
            Dim retVal As SylaNia.RS_RadarReport.Get_UserListResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserList(inValue)
            ' Returns whatever the reply carried, including Nothing, without checking it. The call
            ' is blocking: the calling thread waits until the reply arrives or the binding's send
            ' timeout expires. From an Excel macro or ribbon handler, Excel stays unresponsive for
            ' that time.
            Return retVal.Get_UserListResult
        End Function
        
        ''' <summary>
        ''' This Task is exactly the one the channel returns. No continuation is attached in this
        ''' class, so its completion, fault or cancellation is whatever the channel reports, and the
        ''' response is handed over unchanged. Any timeout is governed by the binding, because
        ''' nothing here adds one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserListAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserListResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserListAsync
            ' Forwarding is direct, so this overload and the parameterless Get_UserListAsync below
            ' reach the same channel operation. The only difference is who builds the request
            ' object.
            Return MyBase.Channel.Get_UserListAsync(request)
        End Function
        
        ''' <summary>
        ''' With Await, the code after the call resumes on the captured synchronization context by
        ''' default. Reading the Result property instead holds the calling thread until the reply
        ''' arrives or the call fails, which leaves the caller no better off than with the blocking
        ''' Get_UserList.
        ''' </summary>
        Public Function Get_UserListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserListResponse)
            ' Because a new request is created per call, several Tasks from this method can be in
            ' flight at once without sharing any state on this side.
            Dim inValue As SylaNia.RS_RadarReport.Get_UserListRequest = New SylaNia.RS_RadarReport.Get_UserListRequest()
            ' The Task yields the whole Get_UserListResponse, not the table; the table is in
            ' Get_UserListResult after completion. A fault returned by the service surfaces when
            ' the Task is awaited or its Result is read, not at this call.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Members prefixed RS_RadarReport_ISettingService_ implement the interface operation of
        ''' the unprefixed name. Code holding a SettingServiceClient reaches this request-object
        ''' form only by the prefixed name or through an ISettingService reference. The plain name
        ''' Get_UserByUserID belongs to the String overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserByUserID(ByVal request As SylaNia.RS_RadarReport.Get_UserByUserIDRequest) As SylaNia.RS_RadarReport.Get_UserByUserIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserByUserID
            ' In this class, the prefixed name appears on each operation whose parameter form
            ' takes exactly one argument, and every other operation keeps the plain name. As a
            ' result, Get_UserByUserID(Nothing) binds only to the String overload. Two
            ' one-argument overloads taking unrelated reference types would leave that call with
            ' no most specific candidate.
            Return MyBase.Channel.Get_UserByUserID(request)
        End Function
        
        ''' <summary>
        ''' The returned table is built from the reply by deserialization, so every call yields a
        ''' new object. Editing its rows changes nothing at the service until the table is passed to
        ''' Update_User. Two reads of the same user give two independent tables, and they do not
        ''' track each other.
        ''' </summary>
        Public Function Get_UserByUserID(ByVal v_UserID As String) As SylaNia.dsClSecurity._UserDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserByUserIDRequest = New SylaNia.RS_RadarReport.Get_UserByUserIDRequest()
            ' v_UserID is copied into the request as given. No trimming, case folding or empty
            ' check happens on this side, so the matching rules are entirely the service's.
            inValue.v_UserID = v_UserID
            ' The cast to ISettingService reaches RS_RadarReport_ISettingService_Get_UserByUserID,
            ' because that prefixed member is the one marked Implements for this operation. From
            ' there the request goes unchanged to the channel.
            Dim retVal As SylaNia.RS_RadarReport.Get_UserByUserIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserByUserID(inValue)
            ' When the reply carries no table, this returns Nothing, and reading Rows on it throws
            ' NullReferenceException. A caller that wants to treat a missing table and an empty
            ' table alike has to test for both before using the result.
            Return retVal.Get_UserByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserByUserIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserByUserIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserByUserIDAsync
            ' The call starts and the Task comes back at once. Waiting for the reply is left to
            ' whoever awaits the Task, not done here.
            Return MyBase.Channel.Get_UserByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' v_UserID is copied into the request unchanged, as in the blocking overload. The user
        ''' table sits in Get_UserByUserIDResult of the response once the Task has completed.
        ''' </summary>
        Public Function Get_UserByUserIDAsync(ByVal v_UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserByUserIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserByUserIDRequest = New SylaNia.RS_RadarReport.Get_UserByUserIDRequest()
            inValue.v_UserID = v_UserID
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserByUserIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User(ByVal request As SylaNia.RS_RadarReport.Update_UserRequest) As SylaNia.RS_RadarReport.Update_UserResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_User
            ' The Update_UserResponse returned here is the same object the parameter form
            ' Update_User discards. Code that needs to inspect what the service sent back has to
            ' call this member or use Update_UserAsync.
            Return MyBase.Channel.Update_User(request)
        End Function
        
        ''' <summary>
        ''' The Update_UserResponse is discarded, so the only success signal is returning without an
        ''' exception. The table goes out as given; there is no check here for Nothing or for a
        ''' table with no rows.
        ''' </summary>
        Public Sub Update_User(ByVal v_DT As SylaNia.dsClSecurity._UserDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRequest = New SylaNia.RS_RadarReport.Update_UserRequest()
            ' The table is serialized together with each row's state, so rows already committed
            ' with AcceptChanges reach the service as Unchanged. v_DT.GetChanges() cuts the
            ' payload down to added, modified and deleted rows. However, it returns Nothing when
            ' there are no changes, and that Nothing would be sent as it is.
            inValue.v_DT = v_DT
            ' Nothing in this method catches exceptions. A fault, a timeout or a transport error
            ' raised by the channel therefore reaches the caller exactly as thrown. The caller
            ' then has to decide whether the client can still be used or must be aborted and
            ' replaced.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserAsync(ByVal request As SylaNia.RS_RadarReport.Update_UserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_UserAsync
            Return MyBase.Channel.Update_UserAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response that the blocking Update_User drops. If this Task is never awaited
        ''' or observed, a failed update goes unnoticed.
        ''' </summary>
        Public Function Update_UserAsync(ByVal v_DT As SylaNia.dsClSecurity._UserDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRequest = New SylaNia.RS_RadarReport.Update_UserRequest()
            inValue.v_DT = v_DT
            ' Awaiting this Task is the point where a failed update turns into an exception. v_DT
            ' stays referenced by the request until then, so leaving the table unedited while the
            ' call runs keeps what is sent identical to what the caller passed in.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserSessions(ByVal request As SylaNia.RS_RadarReport.Get_UserSessionsRequest) As SylaNia.RS_RadarReport.Get_UserSessionsResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserSessions
            Return MyBase.Channel.Get_UserSessions(request)
        End Function
        
        ''' <summary>
        ''' Yields an array of UserSecurityInfo rather than a DataTable, so callers use Length and
        ''' indices instead of Rows.
        ''' </summary>
        Public Function Get_UserSessions() As SylaNia.RS_RadarReport.UserSecurityInfo()
            ' Only an empty request is sent, so the reply depends entirely on the service and on
            ' whatever the binding attaches to the message, such as client credentials. Two
            ' clients configured with different credentials can therefore get different arrays
            ' from the same call.
            Dim inValue As SylaNia.RS_RadarReport.Get_UserSessionsRequest = New SylaNia.RS_RadarReport.Get_UserSessionsRequest()
            Dim retVal As SylaNia.RS_RadarReport.Get_UserSessionsResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserSessions(inValue)
            ' The array can be Nothing when the reply carries none. A For Each over Nothing throws
            ' NullReferenceException, whereas a zero-length array just runs the loop zero times.
            ' Callers that check Length first have to test for Nothing before that as well.
            Return retVal.Get_UserSessionsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserSessionsAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserSessionsResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserSessionsAsync
            Return MyBase.Channel.Get_UserSessionsAsync(request)
        End Function
        
        ''' <summary>
        ''' This read can be started together with others before any of them is awaited, so the
        ''' round trips overlap instead of adding up. Whether the service actually handles them at
        ''' the same time depends on the binding and on the service.
        ''' </summary>
        Public Function Get_UserSessionsAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserSessionsResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserSessionsRequest = New SylaNia.RS_RadarReport.Get_UserSessionsRequest()
            ' The Task yields the response wrapper, and the array is in Get_UserSessionsResult.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserSessionsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveUserSession(ByVal request As SylaNia.RS_RadarReport.RemoveUserSessionRequest) As SylaNia.RS_RadarReport.RemoveUserSessionResponse Implements SylaNia.RS_RadarReport.ISettingService.RemoveUserSession
            ' For this operation, the blocking and the Task request forms both keep the plain name
            ' RemoveUserSession. Each parameter form takes two arguments, so it differs in arity
            ' from the one-argument request form and cannot be confused with it.
            Return MyBase.Channel.RemoveUserSession(request)
        End Function
        
        ''' <summary>
        ''' UserId and clientIpAddress are both Strings, so exchanging them compiles. Both are
        ''' copied without trimming, and the address string is not checked for IP format here.
        ''' </summary>
        Public Function RemoveUserSession(ByVal UserId As String, ByVal clientIpAddress As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.RemoveUserSessionRequest = New SylaNia.RS_RadarReport.RemoveUserSessionRequest()
            ' Each value is copied exactly as given. A Nothing for either one is passed through,
            ' and how the service treats a missing user or address is outside this client.
            inValue.UserId = UserId
            inValue.clientIpAddress = clientIpAddress
            ' The cast sends the request to the one-argument overload RemoveUserSession(request)
            ' above, which forwards it to the channel without looking at it.
            Dim retVal As SylaNia.RS_RadarReport.RemoveUserSessionResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).RemoveUserSession(inValue)
            ' If the call returns at all, this Boolean is the reply's value. A failed call throws
            ' instead of producing False.
            Return retVal.RemoveUserSessionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveUserSessionAsync(ByVal request As SylaNia.RS_RadarReport.RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.RemoveUserSessionResponse) Implements SylaNia.RS_RadarReport.ISettingService.RemoveUserSessionAsync
            Return MyBase.Channel.RemoveUserSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome appears only in RemoveUserSessionResult of the completed response. The
        ''' Task's status tells whether the call finished or failed, not whether a session was
        ''' actually removed. Reading the Boolean too early blocks on Result or requires an Await
        ''' first.
        ''' </summary>
        Public Function RemoveUserSessionAsync(ByVal UserId As String, ByVal clientIpAddress As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.RemoveUserSessionResponse)
            Dim inValue As SylaNia.RS_RadarReport.RemoveUserSessionRequest = New SylaNia.RS_RadarReport.RemoveUserSessionRequest()
            inValue.UserId = UserId
            inValue.clientIpAddress = clientIpAddress
            ' The Boolean is in RemoveUserSessionResult of the completed response, not in the Task
            ' itself.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).RemoveUserSessionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserRoleList(ByVal request As SylaNia.RS_RadarReport.Get_UserRoleListRequest) As SylaNia.RS_RadarReport.Get_UserRoleListResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRoleList
            Return MyBase.Channel.Get_UserRoleList(request)
        End Function
        
        ''' <summary>
        ''' The request carries no filter, so the size of the reply is set entirely by the service.
        ''' The whole table crosses the wire on every call.
        ''' </summary>
        Public Function Get_UserRoleList() As SylaNia.dsClSecurity._UserRoleDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRoleListRequest = New SylaNia.RS_RadarReport.Get_UserRoleListRequest()
            Dim retVal As SylaNia.RS_RadarReport.Get_UserRoleListResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRoleList(inValue)
            ' Each call hands back a freshly deserialized table, so two calls in a row yield two
            ' separate objects even when the data has not changed. Any caching of the role list is
            ' up to the caller, and a cached copy does not see later changes made at the service.
            Return retVal.Get_UserRoleListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserRoleListAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRoleListResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRoleListAsync
            Return MyBase.Channel.Get_UserRoleListAsync(request)
        End Function
        
        ''' <summary>
        ''' Only an empty request goes out. The role table is in Get_UserRoleListResult of the
        ''' completed response, so the Task result needs one more step before Rows can be read.
        ''' </summary>
        Public Function Get_UserRoleListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRoleListResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRoleListRequest = New SylaNia.RS_RadarReport.Get_UserRoleListRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRoleListAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserRoleByRoleID(ByVal request As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest) As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRoleByRoleID
            Return MyBase.Channel.Get_UserRoleByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as Get_UserRoleList, but narrows the query by v_sRoleID. The
        ''' ID is sent as given, with no trimming or empty check.
        ''' </summary>
        Public Function Get_UserRoleByRoleID(ByVal v_sRoleID As String) As SylaNia.dsClSecurity._UserRoleDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest = New SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest()
            ' Under Option Strict Off, a numeric argument is accepted as well: passing 42 sends
            ' the string "42". A Nothing v_sRoleID is passed on unchecked, so what an absent role
            ' ID returns is up to the service.
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRoleByRoleID(inValue)
            ' The result has the same table type as Get_UserRoleList. It can therefore be merged
            ' into a table from that call with DataTable.Merge, which matches rows by primary key
            ' where the typed table defines one and otherwise appends them.
            Return retVal.Get_UserRoleByRoleIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRoleByRoleIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRoleByRoleIDAsync
            Return MyBase.Channel.Get_UserRoleByRoleIDAsync(request)
        End Function
        
        Public Function Get_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRoleByRoleIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest = New SylaNia.RS_RadarReport.Get_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            ' The role table is in Get_UserRoleByRoleIDResult once the Task completes. A caller
            ' that needs the table itself has to add that step after awaiting.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRoleByRoleIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserRole(ByVal request As SylaNia.RS_RadarReport.Update_UserRoleRequest) As SylaNia.RS_RadarReport.Update_UserRoleResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_UserRole
            Return MyBase.Channel.Update_UserRole(request)
        End Function
        
        ''' <summary>
        ''' Sends one _UserRoleDataTable per call and drops the response. The caller decides which
        ''' rows the table carries.
        ''' </summary>
        Public Sub Update_UserRole(ByVal v_DT As SylaNia.dsClSecurity._UserRoleDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRoleRequest = New SylaNia.RS_RadarReport.Update_UserRoleRequest()
            inValue.v_DT = v_DT
            ' Each Update method here is a separate round trip, and nothing in this class groups
            ' them. When roles and role permissions are written one after the other and the second
            ' call fails, the first has already been sent and stays that way.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserRoleAsync(ByVal request As SylaNia.RS_RadarReport.Update_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserRoleResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_UserRoleAsync
            Return MyBase.Channel.Update_UserRoleAsync(request)
        End Function
        
        Public Function Update_UserRoleAsync(ByVal v_DT As SylaNia.dsClSecurity._UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserRoleResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRoleRequest = New SylaNia.RS_RadarReport.Update_UserRoleRequest()
            inValue.v_DT = v_DT
            ' The Task carries Update_UserRoleResponse. Any exception from the service is stored
            ' in the Task and raised where it is awaited, not where this method is called.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserRoleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_RolePermissionByRoleID(ByVal request As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest) As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_RolePermissionByRoleID
            Return MyBase.Channel.Get_User_RolePermissionByRoleID(request)
        End Function
        
        ''' <summary>
        ''' This method and Get_User_RolePermissionByItemID each send one String and return the same
        ''' _User_RolePermissionDataTable. Passing an item ID here compiles and simply queries by
        ''' the wrong key.
        ''' </summary>
        Public Function Get_User_RolePermissionByRoleID(ByVal v_sRoleID As String) As SylaNia.dsClSecurity._User_RolePermissionDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest()
            ' v_sRoleID goes into the request unchanged. Get_UserRoleByRoleID and
            ' Get_User_UserRoleByRoleID also have a member of that name, but each builds its own
            ' request type, so the three calls reach three different operations and return three
            ' different table types.
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_RolePermissionByRoleID(inValue)
            Return retVal.Get_User_RolePermissionByRoleIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_RolePermissionByRoleIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_RolePermissionByRoleIDAsync
            Return MyBase.Channel.Get_User_RolePermissionByRoleIDAsync(request)
        End Function
        
        Public Function Get_User_RolePermissionByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest = New SylaNia.RS_RadarReport.Get_User_RolePermissionByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            ' The permission table is in Get_User_RolePermissionByRoleIDResult of the completed
            ' response. The Task does not yield the table directly.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_RolePermissionByRoleIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_RolePermissionByItemID(ByVal request As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest) As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_RolePermissionByItemID
            Return MyBase.Channel.Get_User_RolePermissionByItemID(request)
        End Function
        
        ''' <summary>
        ''' Mirror of the ByRoleID read; only the request member v_sItemID differs.
        ''' </summary>
        Public Function Get_User_RolePermissionByItemID(ByVal v_sItemID As String) As SylaNia.dsClSecurity._User_RolePermissionDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest()
            ' Under Option Strict Off, an Integer item ID is turned into its digit string, so 7 is
            ' sent as "7", with no padding or formatting added. A caller whose item IDs carry
            ' leading zeros must pass them as Strings to keep those zeros.
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_RolePermissionByItemID(inValue)
            ' Rows from this read and from Get_User_RolePermissionByRoleID can be collected in one
            ' _User_RolePermissionDataTable, because both reads return that type. Merge joins them
            ' by primary key where one is defined.
            Return retVal.Get_User_RolePermissionByItemIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_RolePermissionByItemIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_RolePermissionByItemIDAsync
            Return MyBase.Channel.Get_User_RolePermissionByItemIDAsync(request)
        End Function
        
        Public Function Get_User_RolePermissionByItemIDAsync(ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest = New SylaNia.RS_RadarReport.Get_User_RolePermissionByItemIDRequest()
            inValue.v_sItemID = v_sItemID
            ' Same unchecked copy of v_sItemID as in the blocking form. The rows are in
            ' Get_User_RolePermissionByItemIDResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_RolePermissionByItemIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_RolePermission(ByVal request As SylaNia.RS_RadarReport.Update_User_RolePermissionRequest) As SylaNia.RS_RadarReport.Update_User_RolePermissionResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_User_RolePermission
            Return MyBase.Channel.Update_User_RolePermission(request)
        End Function
        
        ''' <summary>
        ''' Writes role permissions as one table per call. Tables read by either the ByRoleID or the
        ''' ByItemID method have this same type and can be passed here.
        ''' </summary>
        Public Sub Update_User_RolePermission(ByVal v_DT As SylaNia.dsClSecurity._User_RolePermissionDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_RolePermissionRequest = New SylaNia.RS_RadarReport.Update_User_RolePermissionRequest()
            ' Row states travel with the table, so rows removed with Delete are still serialized,
            ' carrying the Deleted state. Rows taken out with Rows.Remove disappear from the table
            ' entirely, and the service receives no trace of them.
            inValue.v_DT = v_DT
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_RolePermission(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_RolePermissionAsync(ByVal request As SylaNia.RS_RadarReport.Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_RolePermissionResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_User_RolePermissionAsync
            Return MyBase.Channel.Update_User_RolePermissionAsync(request)
        End Function
        
        Public Function Update_User_RolePermissionAsync(ByVal v_DT As SylaNia.dsClSecurity._User_RolePermissionDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_RolePermissionResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_RolePermissionRequest = New SylaNia.RS_RadarReport.Update_User_RolePermissionRequest()
            inValue.v_DT = v_DT
            ' Completion of this Task is the only signal that the permission write has finished. A
            ' caller that reads permissions back before awaiting it may see the old rows.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_RolePermissionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserFundGrpByID(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest) As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrpByID
            Return MyBase.Channel.Get_User_UserFundGrpByID(request)
        End Function
        
        ''' <summary>
        ''' This method and the two-argument read after it return the same
        ''' _User_UserFundGrpDataTable, so results from both can be merged without conversion.
        ''' </summary>
        Public Function Get_User_UserFundGrpByID(ByVal v_sID As String) As SylaNia.dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest()
            ' The ID is the only field of this request, and it is sent with no trimming or change
            ' of case. Under Option Strict Off, a number passed here is sent as its digit string.
            inValue.v_sID = v_sID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrpByID(inValue)
            Return retVal.Get_User_UserFundGrpByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserFundGrpByIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrpByIDAsync
            Return MyBase.Channel.Get_User_UserFundGrpByIDAsync(request)
        End Function
        
        Public Function Get_User_UserFundGrpByIDAsync(ByVal v_sID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpByIDRequest()
            inValue.v_sID = v_sID
            ' The fund-group table is in Get_User_UserFundGrpByIDResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrpByIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The parameter form below takes two Strings, so both overloads share the plain name
        ''' Get_User_UserFundGrpByID_FundGrp and are told apart by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_UserFundGrpByID_FundGrp(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest) As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrpByID_FundGrp
            Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes two Strings, the ID and then the fund group, so exchanging them compiles.
        ''' </summary>
        Public Function Get_User_UserFundGrpByID_FundGrp(ByVal v_sID As String, ByVal v_sFundGrp As String) As SylaNia.dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest()
            inValue.v_sID = v_sID
            ' Passing Nothing as v_sFundGrp still builds a valid request. Whether that is treated
            ' as "any fund group" or as no match is decided by the service, not here.
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrpByID_FundGrp(inValue)
            Return retVal.Get_User_UserFundGrpByID_FundGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrpByID_FundGrpAsync
            Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrpAsync(request)
        End Function
        
        Public Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal v_sID As String, ByVal v_sFundGrp As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpByID_FundGrpRequest()
            inValue.v_sID = v_sID
            inValue.v_sFundGrp = v_sFundGrp
            ' Strings are immutable and passed ByVal, so both values are fixed in the request
            ' before the call starts. Later changes to the caller's variables do not affect this
            ' request.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrpByID_FundGrpAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_UserFundGrp(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest) As SylaNia.RS_RadarReport.Get_User_UserFundGrpResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrp
            Return MyBase.Channel.Get_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' This read shares its table type with both ID-based fund-group reads, so a table from any
        ''' of the three can be edited and passed straight to Update_User_UserFundGrp.
        ''' </summary>
        Public Function Get_User_UserFundGrp() As SylaNia.dsClSecurity._User_UserFundGrpDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest()
            Dim retVal As SylaNia.RS_RadarReport.Get_User_UserFundGrpResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrp(inValue)
            Return retVal.Get_User_UserFundGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_UserFundGrpAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserFundGrpAsync
            Return MyBase.Channel.Get_User_UserFundGrpAsync(request)
        End Function
        
        Public Function Get_User_UserFundGrpAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserFundGrpResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest = New SylaNia.RS_RadarReport.Get_User_UserFundGrpRequest()
            ' With no request fields, every call sends the same empty message. The table comes
            ' back in Get_User_UserFundGrpResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserFundGrpAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_UserFundGrp(ByVal request As SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest) As SylaNia.RS_RadarReport.Update_User_UserFundGrpResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_User_UserFundGrp
            Return MyBase.Channel.Update_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Fund-group assignments go out as a whole table, and the response is dropped.
        ''' </summary>
        Public Sub Update_User_UserFundGrp(ByVal v_DT As SylaNia.dsClSecurity._User_UserFundGrpDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest = New SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest()
            ' A table passed back unchanged after one of the fund-group reads holds only rows in
            ' the Unchanged state. Only the caller's edits, additions and deletions change row
            ' states before this call.
            inValue.v_DT = v_DT
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_UserFundGrp(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_UserFundGrpAsync(ByVal request As SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_UserFundGrpResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_User_UserFundGrpAsync
            Return MyBase.Channel.Update_User_UserFundGrpAsync(request)
        End Function
        
        Public Function Update_User_UserFundGrpAsync(ByVal v_DT As SylaNia.dsClSecurity._User_UserFundGrpDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_UserFundGrpResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest = New SylaNia.RS_RadarReport.Update_User_UserFundGrpRequest()
            inValue.v_DT = v_DT
            ' Awaiting this Task is where a failed fund-group write becomes an exception. Until
            ' then, the caller has no outcome.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_UserFundGrpAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserRoleByRoleID(ByVal request As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest) As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserRoleByRoleID
            Return MyBase.Channel.Get_User_UserRoleByRoleID(request)
        End Function
        
        ''' <summary>
        ''' This method and Get_User_UserRoleByUserID each take one String and return
        ''' _User_UserRoleDataTable, so calling the wrong one compiles.
        ''' </summary>
        Public Function Get_User_UserRoleByRoleID(ByVal v_sRoleID As String) As SylaNia.dsClSecurity._User_UserRoleDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserRoleByRoleID(inValue)
            ' The rows are of the _User_UserRoleDataTable type that Update_User_UserRole accepts,
            ' so a table read here can be edited and written back directly without copying.
            Return retVal.Get_User_UserRoleByRoleIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserRoleByRoleIDAsync
            Return MyBase.Channel.Get_User_UserRoleByRoleIDAsync(request)
        End Function
        
        Public Function Get_User_UserRoleByRoleIDAsync(ByVal v_sRoleID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest = New SylaNia.RS_RadarReport.Get_User_UserRoleByRoleIDRequest()
            inValue.v_sRoleID = v_sRoleID
            ' The table is in Get_User_UserRoleByRoleIDResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserRoleByRoleIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserRoleByUserID(ByVal request As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest) As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserRoleByUserID
            Return MyBase.Channel.Get_User_UserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named UserID, without the v_s prefix used elsewhere. This matters only
        ''' for calls written with named arguments.
        ''' </summary>
        Public Function Get_User_UserRoleByUserID(ByVal UserID As String) As SylaNia.dsClSecurity._User_UserRoleDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest()
            ' The request member is named UserID as well, unlike the v_s prefixed members of the
            ' neighbouring requests. Code that fills a Get_User_UserRoleByUserIDRequest by hand
            ' has to use that name.
            inValue.UserID = UserID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserRoleByUserID(inValue)
            Return retVal.Get_User_UserRoleByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_User_UserRoleByUserIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_UserRoleByUserIDAsync
            Return MyBase.Channel.Get_User_UserRoleByUserIDAsync(request)
        End Function
        
        Public Function Get_User_UserRoleByUserIDAsync(ByVal UserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest = New SylaNia.RS_RadarReport.Get_User_UserRoleByUserIDRequest()
            inValue.UserID = UserID
            ' The rows are in Get_User_UserRoleByUserIDResult of the completed response, and a
            ' fault surfaces only where the Task is awaited.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_UserRoleByUserIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_UserRole(ByVal request As SylaNia.RS_RadarReport.Update_User_UserRoleRequest) As SylaNia.RS_RadarReport.Update_User_UserRoleResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_User_UserRole
            Return MyBase.Channel.Update_User_UserRole(request)
        End Function
        
        ''' <summary>
        ''' Writes user-to-role rows as one table, and the response is dropped.
        ''' </summary>
        Public Sub Update_User_UserRole(ByVal v_DT As SylaNia.dsClSecurity._User_UserRoleDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_UserRoleRequest = New SylaNia.RS_RadarReport.Update_User_UserRoleRequest()
            inValue.v_DT = v_DT
            ' The whole table goes out as one request, so many rows make one large message. If
            ' that message exceeds the receiving side's message size quota, the call fails with an
            ' exception here, and the caller cannot split the write through this method.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_UserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_UserRoleAsync(ByVal request As SylaNia.RS_RadarReport.Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_UserRoleResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_User_UserRoleAsync
            Return MyBase.Channel.Update_User_UserRoleAsync(request)
        End Function
        
        Public Function Update_User_UserRoleAsync(ByVal v_DT As SylaNia.dsClSecurity._User_UserRoleDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_UserRoleResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_UserRoleRequest = New SylaNia.RS_RadarReport.Update_User_UserRoleRequest()
            inValue.v_DT = v_DT
            ' The Task carries Update_User_UserRoleResponse. A caller that never awaits it cannot
            ' learn whether the write succeeded.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_UserRoleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_DashBoardByID_Type(ByVal request As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest) As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_DashBoardByID_Type
            Return MyBase.Channel.Get_User_DashBoardByID_Type(request)
        End Function
        
        ''' <summary>
        ''' Takes v_sUID first, then the dashboard type, both Strings. Get_User_DashBoardByID_Item
        ''' has the same shape and return type, so mixing up either the method or the argument order
        ''' compiles.
        ''' </summary>
        Public Function Get_User_DashBoardByID_Type(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As SylaNia.dsClSecurity._User_DashBoardDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest()
            inValue.v_sUID = v_sUID
            ' A Nothing v_sDashBoard_Type is passed through unchecked. Under Option Strict Off, a
            ' number can also stand in for the type and is sent as its digit string.
            inValue.v_sDashBoard_Type = v_sDashBoard_Type
            Dim retVal As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_DashBoardByID_Type(inValue)
            Return retVal.Get_User_DashBoardByID_TypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_DashBoardByID_TypeAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_DashBoardByID_TypeAsync
            Return MyBase.Channel.Get_User_DashBoardByID_TypeAsync(request)
        End Function
        
        Public Function Get_User_DashBoardByID_TypeAsync(ByVal v_sUID As String, ByVal v_sDashBoard_Type As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest = New SylaNia.RS_RadarReport.Get_User_DashBoardByID_TypeRequest()
            inValue.v_sUID = v_sUID
            inValue.v_sDashBoard_Type = v_sDashBoard_Type
            ' Both Strings are set on a new request before the Task is created, and the table is
            ' read later from Get_User_DashBoardByID_TypeResult.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_DashBoardByID_TypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_DashBoardByID_Item(ByVal request As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest) As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_DashBoardByID_Item
            Return MyBase.Channel.Get_User_DashBoardByID_Item(request)
        End Function
        
        ''' <summary>
        ''' The second String is an item ID here, where the _Type read takes a type. The request
        ''' members differ (v_sItemID against v_sDashBoard_Type), while the return type is the same.
        ''' </summary>
        Public Function Get_User_DashBoardByID_Item(ByVal v_sUID As String, ByVal v_sItemID As String) As SylaNia.dsClSecurity._User_DashBoardDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest()
            inValue.v_sUID = v_sUID
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_DashBoardByID_Item(inValue)
            ' Both dashboard reads return _User_DashBoardDataTable, the type Update_User_DashBoard
            ' takes, so rows from either read can be edited and written back without conversion.
            Return retVal.Get_User_DashBoardByID_ItemResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_DashBoardByID_ItemAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_DashBoardByID_ItemAsync
            Return MyBase.Channel.Get_User_DashBoardByID_ItemAsync(request)
        End Function
        
        Public Function Get_User_DashBoardByID_ItemAsync(ByVal v_sUID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest = New SylaNia.RS_RadarReport.Get_User_DashBoardByID_ItemRequest()
            inValue.v_sUID = v_sUID
            inValue.v_sItemID = v_sItemID
            ' The dashboard rows are in Get_User_DashBoardByID_ItemResult once the Task has
            ' completed.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_DashBoardByID_ItemAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_DashBoard(ByVal request As SylaNia.RS_RadarReport.Update_User_DashBoardRequest) As SylaNia.RS_RadarReport.Update_User_DashBoardResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_User_DashBoard
            Return MyBase.Channel.Update_User_DashBoard(request)
        End Function
        
        ''' <summary>
        ''' Dashboard rows are written as a whole table, and the response is dropped.
        ''' </summary>
        Public Sub Update_User_DashBoard(ByVal v_DT As SylaNia.dsClSecurity._User_DashBoardDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_DashBoardRequest = New SylaNia.RS_RadarReport.Update_User_DashBoardRequest()
            inValue.v_DT = v_DT
            ' Nothing is returned. A caller that needs confirmation beyond the absence of an
            ' exception has to read the dashboard back with one of the two reads above.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_DashBoard(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_User_DashBoardAsync(ByVal request As SylaNia.RS_RadarReport.Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_DashBoardResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_User_DashBoardAsync
            Return MyBase.Channel.Update_User_DashBoardAsync(request)
        End Function
        
        Public Function Update_User_DashBoardAsync(ByVal v_DT As SylaNia.dsClSecurity._User_DashBoardDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_User_DashBoardResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_User_DashBoardRequest = New SylaNia.RS_RadarReport.Update_User_DashBoardRequest()
            inValue.v_DT = v_DT
            ' The Task completes with Update_User_DashBoardResponse, and an error from the write
            ' is raised only where it is awaited.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_User_DashBoardAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserPermission(ByVal request As SylaNia.RS_RadarReport.Get_UserPermissionRequest) As SylaNia.RS_RadarReport.Get_UserPermissionResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPermission
            Return MyBase.Channel.Get_UserPermission(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of _UserPermissionDataTable, a different table type from the
        ''' role-permission tables above.
        ''' </summary>
        Public Function Get_UserPermission() As SylaNia.dsClSecurity._UserPermissionDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPermissionRequest = New SylaNia.RS_RadarReport.Get_UserPermissionRequest()
            Dim retVal As SylaNia.RS_RadarReport.Get_UserPermissionResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPermission(inValue)
            ' No update method in this class takes _UserPermissionDataTable, so from this client's
            ' side these rows can be read but not written back.
            Return retVal.Get_UserPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserPermissionAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPermissionResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPermissionAsync
            Return MyBase.Channel.Get_UserPermissionAsync(request)
        End Function
        
        Public Function Get_UserPermissionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPermissionResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPermissionRequest = New SylaNia.RS_RadarReport.Get_UserPermissionRequest()
            ' An empty request goes out, and the permission table is in Get_UserPermissionResult
            ' of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPermissionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserPasswordHstByUserID(ByVal request As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest) As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPasswordHstByUserID
            Return MyBase.Channel.Get_UserPasswordHstByUserID(request)
        End Function
        
        ''' <summary>
        ''' This method and Get_UserPasswordHstByUserIDAll send only v_sUserID and return the same
        ''' table type. Whatever separates the two results is decided by the service.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As SylaNia.dsClSecurity._UserPasswordHstDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPasswordHstByUserID(inValue)
            ' The history table is returned exactly as the service filled it. Nothing here sorts,
            ' filters or trims the rows, so any order the caller relies on is the service's.
            Return retVal.Get_UserPasswordHstByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserPasswordHstByUserIDAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPasswordHstByUserIDAsync
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAsync(request)
        End Function
        
        Public Function Get_UserPasswordHstByUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest = New SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDRequest()
            inValue.v_sUserID = v_sUserID
            ' The password history rows are in Get_UserPasswordHstByUserIDResult once the Task
            ' completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPasswordHstByUserIDAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserPasswordHstByUserIDAll(ByVal request As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest) As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPasswordHstByUserIDAll
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAll(request)
        End Function
        
        ''' <summary>
        ''' The request carries the same single field as Get_UserPasswordHstByUserID, just under a
        ''' different request type.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserIDAll(ByVal v_sUserID As String) As SylaNia.dsClSecurity._UserPasswordHstDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPasswordHstByUserIDAll(inValue)
            ' Both history reads return _UserPasswordHstDataTable. Code switching from one to the
            ' other compiles without change, and only the rows that come back differ.
            Return retVal.Get_UserPasswordHstByUserIDAllResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_UserPasswordHstByUserIDAllAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserPasswordHstByUserIDAllAsync
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAllAsync(request)
        End Function
        
        Public Function Get_UserPasswordHstByUserIDAllAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest = New SylaNia.RS_RadarReport.Get_UserPasswordHstByUserIDAllRequest()
            inValue.v_sUserID = v_sUserID
            ' The same single field is set as in the blocking form, and the rows are in
            ' Get_UserPasswordHstByUserIDAllResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserPasswordHstByUserIDAllAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserPasswordHst(ByVal request As SylaNia.RS_RadarReport.Update_UserPasswordHstRequest) As SylaNia.RS_RadarReport.Update_UserPasswordHstResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_UserPasswordHst
            Return MyBase.Channel.Update_UserPasswordHst(request)
        End Function
        
        ''' <summary>
        ''' Writes password history, and the response is dropped. The only success signal is the
        ''' absence of an exception.
        ''' </summary>
        Public Sub Update_UserPasswordHst(ByVal v_DT As SylaNia.dsClSecurity._UserPasswordHstDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserPasswordHstRequest = New SylaNia.RS_RadarReport.Update_UserPasswordHstRequest()
            inValue.v_DT = v_DT
            ' A history row added with the typed table's Add method is sent in the Added state. A
            ' row whose values were only changed in place goes out as Modified, so the service can
            ' tell the two apart.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserPasswordHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserPasswordHstAsync(ByVal request As SylaNia.RS_RadarReport.Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserPasswordHstResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_UserPasswordHstAsync
            Return MyBase.Channel.Update_UserPasswordHstAsync(request)
        End Function
        
        Public Function Update_UserPasswordHstAsync(ByVal v_DT As SylaNia.dsClSecurity._UserPasswordHstDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserPasswordHstResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserPasswordHstRequest = New SylaNia.RS_RadarReport.Update_UserPasswordHstRequest()
            inValue.v_DT = v_DT
            ' Awaiting this Task is where a failed history write becomes an exception. Until then,
            ' the write's outcome is unknown.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserPasswordHstAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserRestrictedPassword(ByVal request As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest) As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRestrictedPassword
            Return MyBase.Channel.Get_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' Reads _UserRestrictedPasswordDataTable without a filter. GetRSTPasswordByName below
        ''' returns the same table type for one value.
        ''' </summary>
        Public Function Get_UserRestrictedPassword() As SylaNia.dsClSecurity._UserRestrictedPasswordDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest = New SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest()
            Dim retVal As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRestrictedPassword(inValue)
            ' The whole restricted-value table comes back with no filter sent, so its size is set
            ' by the service. Finding one value in it locally can be done with DataTable.Select.
            Return retVal.Get_UserRestrictedPasswordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRestrictedPasswordResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_UserRestrictedPasswordAsync
            Return MyBase.Channel.Get_UserRestrictedPasswordAsync(request)
        End Function
        
        Public Function Get_UserRestrictedPasswordAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_UserRestrictedPasswordResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest = New SylaNia.RS_RadarReport.Get_UserRestrictedPasswordRequest()
            ' An empty request goes out, and the table is in Get_UserRestrictedPasswordResult of
            ' the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_UserRestrictedPasswordAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetRSTPasswordByName(ByVal request As SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest) As SylaNia.RS_RadarReport.GetRSTPasswordByNameResponse Implements SylaNia.RS_RadarReport.ISettingService.GetRSTPasswordByName
            Return MyBase.Channel.GetRSTPasswordByName(request)
        End Function
        
        ''' <summary>
        ''' The candidate value travels as the Pass field of the request. How it is protected in
        ''' transit depends on the configured binding. The result is a table, not a Boolean.
        ''' </summary>
        Public Function GetRSTPasswordByName(ByVal Pass As String) As SylaNia.dsClSecurity._UserRestrictedPasswordDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest = New SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest()
            ' The Pass field carries the text exactly as the caller gave it. No hashing, trimming
            ' or encoding is done on this side before it goes into the message.
            inValue.Pass = Pass
            Dim retVal As SylaNia.RS_RadarReport.GetRSTPasswordByNameResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetRSTPasswordByName(inValue)
            ' A caller can test only the returned table, through Rows.Count. A Nothing result and
            ' a table with zero rows are both possible and have to be handled separately.
            Return retVal.GetRSTPasswordByNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetRSTPasswordByNameAsync(ByVal request As SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRSTPasswordByNameResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetRSTPasswordByNameAsync
            Return MyBase.Channel.GetRSTPasswordByNameAsync(request)
        End Function
        
        Public Function GetRSTPasswordByNameAsync(ByVal Pass As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRSTPasswordByNameResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest = New SylaNia.RS_RadarReport.GetRSTPasswordByNameRequest()
            inValue.Pass = Pass
            ' The Task yields GetRSTPasswordByNameResponse, and the matching rows are in
            ' GetRSTPasswordByNameResult once it completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetRSTPasswordByNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserRestrictedPassword(ByVal request As SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest) As SylaNia.RS_RadarReport.Update_UserRestrictedPasswordResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_UserRestrictedPassword
            Return MyBase.Channel.Update_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' The parameter and request member are named DT, not v_DT as in most other updates. This
        ''' matters only for named-argument calls.
        ''' </summary>
        Public Sub Update_UserRestrictedPassword(ByVal DT As SylaNia.dsClSecurity._UserRestrictedPasswordDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest = New SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest()
            ' DT is the name of the request member too. The payload is the whole restricted-value
            ' table as passed in, together with each row's state.
            inValue.DT = DT
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserRestrictedPassword(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserRestrictedPasswordResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_UserRestrictedPasswordAsync
            Return MyBase.Channel.Update_UserRestrictedPasswordAsync(request)
        End Function
        
        Public Function Update_UserRestrictedPasswordAsync(ByVal DT As SylaNia.dsClSecurity._UserRestrictedPasswordDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserRestrictedPasswordResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest = New SylaNia.RS_RadarReport.Update_UserRestrictedPasswordRequest()
            inValue.DT = DT
            ' Completion of this Task is the only signal that the restricted-value write has
            ' finished.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserRestrictedPasswordAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserAuthenticationLog(ByVal request As SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest) As SylaNia.RS_RadarReport.Update_UserAuthenticationLogResponse Implements SylaNia.RS_RadarReport.ISettingService.Update_UserAuthenticationLog
            Return MyBase.Channel.Update_UserAuthenticationLog(request)
        End Function
        
        ''' <summary>
        ''' Log writes take the blocking path like every update: the caller waits for the round
        ''' trip, and a failure throws. Update_UserAuthenticationLogAsync avoids the wait.
        ''' </summary>
        Public Sub Update_UserAuthenticationLog(ByVal v_DT As SylaNia.dsClSecurity._UserAuthenticationLogDataTable)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest = New SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest()
            inValue.v_DT = v_DT
            ' A caller that writes the log on its own thread waits for this round trip. A failed
            ' log write throws here and interrupts the calling flow unless the caller catches it.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserAuthenticationLog(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Update_UserAuthenticationLogAsync(ByVal request As SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserAuthenticationLogResponse) Implements SylaNia.RS_RadarReport.ISettingService.Update_UserAuthenticationLogAsync
            Return MyBase.Channel.Update_UserAuthenticationLogAsync(request)
        End Function
        
        Public Function Update_UserAuthenticationLogAsync(ByVal v_DT As SylaNia.dsClSecurity._UserAuthenticationLogDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Update_UserAuthenticationLogResponse)
            Dim inValue As SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest = New SylaNia.RS_RadarReport.Update_UserAuthenticationLogRequest()
            inValue.v_DT = v_DT
            ' Awaiting this Task raises the same exception the blocking form would throw, only
            ' later and at the Await.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Update_UserAuthenticationLogAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AuthenticationLogByU_ID_Event_Type
            Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_Type(request)
        End Function
        
        ''' <summary>
        ''' Takes the user and then the event type, both Strings, so exchanging them compiles.
        ''' </summary>
        Public Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal v_sUser As String, ByVal v_sEventType As String) As SylaNia.dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
            inValue.v_sUser = v_sUser
            ' v_sEventType is sent exactly as passed, including case and surrounding spaces. The
            ' matching against stored events happens at the service.
            inValue.v_sEventType = v_sEventType
            Dim retVal As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AuthenticationLogByU_ID_Event_Type(inValue)
            Return retVal.Get_User_AuthenticationLogByU_ID_Event_TypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AuthenticationLogByU_ID_Event_TypeAsync
            Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_TypeAsync(request)
        End Function
        
        Public Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal v_sUser As String, ByVal v_sEventType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest = New SylaNia.RS_RadarReport.Get_User_AuthenticationLogByU_ID_Event_TypeRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sEventType = v_sEventType
            ' Both Strings are set on the request before the Task starts, and the log rows are in
            ' Get_User_AuthenticationLogByU_ID_Event_TypeResult once it completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AuthenticationLogByU_ID_Event_TypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AUthenticationLogByU_ID_DateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRange(request)
        End Function
        
        ''' <summary>
        ''' v_sUser comes before the two dates, unlike the aaAAAAuditLog date-range reads. Date is a
        ''' value type, so an unset argument arrives as Date.MinValue (0001-01-01 00:00:00), never
        ''' Nothing, and is sent as is. Start and end are both Date, so exchanging them compiles.
        ''' Nothing here checks that start precedes end, whether either bound is inclusive, or how
        ''' the time part is treated.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As SylaNia.dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
            inValue.v_sUser = v_sUser
            ' A Date's Kind travels with it. One taken from Date.Now is Local and is written with
            ' the local offset. One built from a literal or from parts is Unspecified and carries
            ' no offset. The same clock time can therefore reach the service as two different
            ' instants.
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            Dim retVal As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AUthenticationLogByU_ID_DateRange(inValue)
            Return retVal.Get_User_AUthenticationLogByU_ID_DateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AUthenticationLogByU_ID_DateRangeAsync
            Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRangeAsync(request)
        End Function
        
        ''' <summary>
        ''' Follows the same argument order and Date.MinValue rule as the blocking form.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest = New SylaNia.RS_RadarReport.Get_User_AUthenticationLogByU_ID_DateRangeRequest()
            inValue.v_sUser = v_sUser
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            ' Date is a value type, so both bounds are copied into the request. Changing the
            ' caller's variables afterwards has no effect on a call that is already running.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AUthenticationLogByU_ID_DateRangeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AUthenticationLogByDateRange(ByVal request As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest) As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AUthenticationLogByDateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Takes only the two Dates, start then end; exchanging them compiles.
        ''' </summary>
        Public Function Get_User_AUthenticationLogByDateRange(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As SylaNia.dsClSecurity._UserAuthenticationLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest()
            inValue.v_DtStart = v_DtStart
            ' Leaving both arguments at their default sends Date.MinValue twice. That is a
            ' zero-width range at the earliest moment a Date can hold.
            inValue.v_DTEnd = v_DTEnd
            Dim retVal As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AUthenticationLogByDateRange(inValue)
            Return retVal.Get_User_AUthenticationLogByDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_User_AUthenticationLogByDateRangeAsync
            Return MyBase.Channel.Get_User_AUthenticationLogByDateRangeAsync(request)
        End Function
        
        Public Function Get_User_AUthenticationLogByDateRangeAsync(ByVal v_DtStart As Date, ByVal v_DTEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest = New SylaNia.RS_RadarReport.Get_User_AUthenticationLogByDateRangeRequest()
            inValue.v_DtStart = v_DtStart
            inValue.v_DTEnd = v_DTEnd
            ' The log rows are in Get_User_AUthenticationLogByDateRangeResult of the completed
            ' response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_User_AUthenticationLogByDateRangeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRange(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest) As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeResponse Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRange
            Return MyBase.Channel.GetaaAAAAuditLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Returns a table from dsSDFGeneral, while the authentication-log reads return
        ''' dsClSecurity tables. The two log results are not interchangeable types.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRange(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
            ' The audit-log reads spell their Date parameters v_dtStart and v_dtEnd, while the
            ' authentication-log reads use v_DtStart and v_DTEnd. VB names are case-insensitive,
            ' so named-argument calls work with either spelling.
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            Dim retVal As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRange(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeAsync(request)
        End Function
        
        Public Function GetaaAAAAuditLogByDateRangeAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            ' Both Dates are copied by value into the request, and the audit rows are in
            ' GetaaAAAAuditLogByDateRangeResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeUser(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest) As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserResponse Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeUser
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUser(request)
        End Function
        
        ''' <summary>
        ''' Argument order here is dates first, then user, while
        ''' Get_User_AUthenticationLogByU_ID_DateRange takes the user first. Under Option Strict
        ''' Off, a call written in the other method's order still compiles. The user string is
        ''' converted to Date at run time and throws InvalidCastException unless it happens to parse
        ''' as a date. The Date is turned into its string form for v_sUser.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUser(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            Dim retVal As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeUser(inValue)
            Return retVal.GetaaAAAAuditLogByDateRangeUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeUserAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The argument order is the same as in the blocking form, dates first and then the user,
        ''' so the same Option Strict Off conversion at run time applies when the order is mixed up.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeUserAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest) As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableResponse Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeUserTable
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTable(request)
        End Function
        
        ''' <summary>
        ''' Takes dates, then user, then table name. User and table name are adjacent Strings, so
        ''' exchanging them compiles.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeUserTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            inValue.v_sTable = v_sTable
            Dim retVal As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeUserTable(inValue)
            ' All four audit-log reads return aaAAAAuditLogDataTable, so their results can be
            ' merged into one table whichever filter produced them.
            Return retVal.GetaaAAAAuditLogByDateRangeUserTableResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeUserTableAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeUserTableAsync(request)
        End Function
        
        Public Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sUser As String, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeUserTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sUser = v_sUser
            inValue.v_sTable = v_sTable
            ' All four values are set before the Task starts, and the rows are in
            ' GetaaAAAAuditLogByDateRangeUserTableResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeUserTableAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeTable(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest) As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableResponse Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeTable
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTable(request)
        End Function
        
        ''' <summary>
        ''' v_sTable fills the third slot, which holds v_sUser in GetaaAAAAuditLogByDateRangeUser.
        ''' Both are Strings, so picking the wrong of the two methods compiles.
        ''' </summary>
        Public Function GetaaAAAAuditLogByDateRangeTable(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sTable = v_sTable
            Dim retVal As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeTable(inValue)
            ' The audit rows come back in the same table type as the other three audit reads, and
            ' nothing here filters them any further.
            Return retVal.GetaaAAAAuditLogByDateRangeTableResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetaaAAAAuditLogByDateRangeTableAsync
            Return MyBase.Channel.GetaaAAAAuditLogByDateRangeTableAsync(request)
        End Function
        
        Public Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_sTable As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest = New SylaNia.RS_RadarReport.GetaaAAAAuditLogByDateRangeTableRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_sTable = v_sTable
            ' The rows are in GetaaAAAAuditLogByDateRangeTableResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetaaAAAAuditLogByDateRangeTableAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetCycleDetails(ByVal request As SylaNia.RS_RadarReport.GetCycleDetailsRequest) As SylaNia.RS_RadarReport.GetCycleDetailsResponse Implements SylaNia.RS_RadarReport.ISettingService.GetCycleDetails
            Return MyBase.Channel.GetCycleDetails(request)
        End Function
        
        ''' <summary>
        ''' Under Option Strict Off, a Long or a numeric String is accepted and converted at run
        ''' time. A value above 2147483647 throws OverflowException before the request is built. A
        ''' String such as "12.5" is rounded to even and becomes 12, while "13.5" becomes 14.
        ''' </summary>
        Public Function GetCycleDetails(ByVal v_iCycle As Integer) As SylaNia.dsClSetting._aaAAACycleSdfDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetCycleDetailsRequest = New SylaNia.RS_RadarReport.GetCycleDetailsRequest()
            ' Zero and negative numbers are valid Integers, and they are sent with no range check
            ' on this side.
            inValue.v_iCycle = v_iCycle
            Dim retVal As SylaNia.RS_RadarReport.GetCycleDetailsResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetCycleDetails(inValue)
            Return retVal.GetCycleDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetCycleDetailsAsync(ByVal request As SylaNia.RS_RadarReport.GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCycleDetailsResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetCycleDetailsAsync
            Return MyBase.Channel.GetCycleDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The same conversion rules apply as in the blocking form. A Long above the Integer range
        ''' throws OverflowException at the call itself, before any Task exists, so a handler placed
        ''' only around a later Await of a stored Task does not catch it.
        ''' </summary>
        Public Function GetCycleDetailsAsync(ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCycleDetailsResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetCycleDetailsRequest = New SylaNia.RS_RadarReport.GetCycleDetailsRequest()
            inValue.v_iCycle = v_iCycle
            ' The cycle rows are in GetCycleDetailsResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetCycleDetailsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCycleSequence(ByVal request As SylaNia.RS_RadarReport.UpdateCycleSequenceRequest) As SylaNia.RS_RadarReport.UpdateCycleSequenceResponse Implements SylaNia.RS_RadarReport.ISettingService.UpdateCycleSequence
            Return MyBase.Channel.UpdateCycleSequence(request)
        End Function
        
        ''' <summary>
        ''' Takes eight positional arguments, and three of them are adjacent Dates: business date,
        ''' last business date and the one before that. Exchanging any two of those compiles, and
        ''' the dates then go out in the wrong roles with no error raised here. Named arguments such
        ''' as v_dtBizDate:= keep the order visible. Because of Option Strict Off, the other slots
        ''' also accept wrong types until run time. For example, if v_sSeq and v_iCurrSeq are passed
        ''' as (3, "A"), 3 becomes the string "3", and "A" throws InvalidCastException when
        ''' converted to Integer.
        ''' </summary>
        Public Sub UpdateCycleSequence(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCycleSequenceRequest = New SylaNia.RS_RadarReport.UpdateCycleSequenceRequest()
            ' The order of these assignments does not matter, because each line sets a separate
            ' request member.
            inValue.v_iCycle = v_iCycle
            inValue.v_sDesc = v_sDesc
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLstBizDate = v_dtLstBizDate
            inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
            inValue.v_sSeq = v_sSeq
            inValue.v_iCurrSeq = v_iCurrSeq
            ' Under Option Strict Off, a number passed as v_bEODLock is converted: 0 becomes
            ' False, and any other value, such as 1 or -1, becomes True. The Strings "True" and
            ' "False" convert as well, while other text throws InvalidCastException before the
            ' request is sent.
            inValue.v_bEODLock = v_bEODLock
            ' All eight values go out together in one request, never a subset. Because the
            ' response is not kept, the caller learns of success only by the call returning.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateCycleSequence(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCycleSequenceAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCycleSequenceResponse) Implements SylaNia.RS_RadarReport.ISettingService.UpdateCycleSequenceAsync
            Return MyBase.Channel.UpdateCycleSequenceAsync(request)
        End Function
        
        ''' <summary>
        ''' Same positional rules as the blocking form. The returned Task is the only completion
        ''' signal for the cycle update.
        ''' </summary>
        Public Function UpdateCycleSequenceAsync(ByVal v_iCycle As Integer, ByVal v_sDesc As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtLstLstBizDate As Date, ByVal v_sSeq As String, ByVal v_iCurrSeq As Integer, ByVal v_bEODLock As Boolean) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCycleSequenceResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCycleSequenceRequest = New SylaNia.RS_RadarReport.UpdateCycleSequenceRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sDesc = v_sDesc
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLstBizDate = v_dtLstBizDate
            inValue.v_dtLstLstBizDate = v_dtLstLstBizDate
            inValue.v_sSeq = v_sSeq
            inValue.v_iCurrSeq = v_iCurrSeq
            inValue.v_bEODLock = v_bEODLock
            ' These eight assignments mirror the blocking form one for one. A member added to
            ' UpdateCycleSequenceRequest has to be set in both methods to reach the service from
            ' either path.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateCycleSequenceAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycle(ByVal request As SylaNia.RS_RadarReport.GetCycleRequest) As SylaNia.RS_RadarReport.GetCycleResponse Implements SylaNia.RS_RadarReport.ISettingService.GetCycle
            Return MyBase.Channel.GetCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes no cycle number but returns the same table type as GetCycleDetails. The two differ
        ''' only in what the service places in the reply.
        ''' </summary>
        Public Function GetCycle() As SylaNia.dsClSetting._aaAAACycleSdfDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetCycleRequest = New SylaNia.RS_RadarReport.GetCycleRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetCycleResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetCycle(inValue)
            ' Nothing is sent to narrow the result. To read one cycle by number, use
            ' GetCycleDetails, which takes the number as an Integer.
            Return retVal.GetCycleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleAsync(ByVal request As SylaNia.RS_RadarReport.GetCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCycleResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetCycleAsync
            Return MyBase.Channel.GetCycleAsync(request)
        End Function
        
        Public Function GetCycleAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCycleResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetCycleRequest = New SylaNia.RS_RadarReport.GetCycleRequest()
            ' An empty request goes out, and the cycle table is in GetCycleResult of the completed
            ' response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_UpdateCycle(ByVal request As SylaNia.RS_RadarReport.UpdateCycleRequest) As SylaNia.RS_RadarReport.UpdateCycleResponse Implements SylaNia.RS_RadarReport.ISettingService.UpdateCycle
            Return MyBase.Channel.UpdateCycle(request)
        End Function
        
        ''' <summary>
        ''' Writes a whole cycle table, whereas UpdateCycleSequence writes one cycle's fields as
        ''' separate arguments. Both drop the response.
        ''' </summary>
        Public Sub UpdateCycle(ByVal v_DT As SylaNia.dsClSetting._aaAAACycleSdfDataTable)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCycleRequest = New SylaNia.RS_RadarReport.UpdateCycleRequest()
            inValue.v_DT = v_DT
            ' A table read with GetCycle or GetCycleDetails can be edited and passed straight back
            ' here, because all three use _aaAAACycleSdfDataTable.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateCycle(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_UpdateCycleAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCycleResponse) Implements SylaNia.RS_RadarReport.ISettingService.UpdateCycleAsync
            Return MyBase.Channel.UpdateCycleAsync(request)
        End Function
        
        Public Function UpdateCycleAsync(ByVal v_DT As SylaNia.dsClSetting._aaAAACycleSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCycleResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCycleRequest = New SylaNia.RS_RadarReport.UpdateCycleRequest()
            inValue.v_DT = v_DT
            ' Awaiting this Task is where a failed cycle write becomes an exception.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSetting(ByVal request As SylaNia.RS_RadarReport.GetSettingRequest) As SylaNia.RS_RadarReport.GetSettingResponse Implements SylaNia.RS_RadarReport.ISettingService.GetSetting
            Return MyBase.Channel.GetSetting(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter. GetSettingBySettingName, GetSettingByType and GetSettingForEmail return
        ''' this same _SettingDataTable type.
        ''' </summary>
        Public Function GetSetting() As SylaNia.dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetSettingRequest = New SylaNia.RS_RadarReport.GetSettingRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetSettingResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSetting(inValue)
            ' All setting rows come back as one table. Picking out a single value locally can be
            ' done with DataTable.Select, and GetSettingBySettingName asks the service for it
            ' instead.
            Return retVal.GetSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettingAsync(ByVal request As SylaNia.RS_RadarReport.GetSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetSettingAsync
            Return MyBase.Channel.GetSettingAsync(request)
        End Function
        
        Public Function GetSettingAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetSettingRequest = New SylaNia.RS_RadarReport.GetSettingRequest()
            ' The setting table is in GetSettingResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingBySettingName(ByVal request As SylaNia.RS_RadarReport.GetSettingBySettingNameRequest) As SylaNia.RS_RadarReport.GetSettingBySettingNameResponse Implements SylaNia.RS_RadarReport.ISettingService.GetSettingBySettingName
            Return MyBase.Channel.GetSettingBySettingName(request)
        End Function
        
        ''' <summary>
        ''' The setting name is sent as given, with no trimming or case handling here.
        ''' </summary>
        Public Function GetSettingBySettingName(ByVal v_sSettingName As String) As SylaNia.dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetSettingBySettingNameRequest = New SylaNia.RS_RadarReport.GetSettingBySettingNameRequest()
            ' Under Option Strict Off, a non-String argument is converted to its string form, and
            ' a Nothing name is passed on unchecked.
            inValue.v_sSettingName = v_sSettingName
            Dim retVal As SylaNia.RS_RadarReport.GetSettingBySettingNameResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingBySettingName(inValue)
            Return retVal.GetSettingBySettingNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingBySettingNameAsync(ByVal request As SylaNia.RS_RadarReport.GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingBySettingNameResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetSettingBySettingNameAsync
            Return MyBase.Channel.GetSettingBySettingNameAsync(request)
        End Function
        
        Public Function GetSettingBySettingNameAsync(ByVal v_sSettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingBySettingNameResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetSettingBySettingNameRequest = New SylaNia.RS_RadarReport.GetSettingBySettingNameRequest()
            inValue.v_sSettingName = v_sSettingName
            ' The setting rows are in GetSettingBySettingNameResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingBySettingNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_SettingCategoryByType(ByVal request As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest) As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeResponse Implements SylaNia.RS_RadarReport.ISettingService.Get_SettingCategoryByType
            Return MyBase.Channel.Get_SettingCategoryByType(request)
        End Function
        
        ''' <summary>
        ''' Returns _SettingCategoryDataTable, not _SettingDataTable, even though it takes a type
        ''' String just like GetSettingByType.
        ''' </summary>
        Public Function Get_SettingCategoryByType(ByVal v_sType As String) As SylaNia.dsClSetting._SettingCategoryDataTable
            Dim inValue As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest = New SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest()
            ' v_sType goes into a member that has the same name as in GetSettingByType's request.
            ' The two requests are separate types, though, and they reach separate operations that
            ' return different tables.
            inValue.v_sType = v_sType
            Dim retVal As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_SettingCategoryByType(inValue)
            Return retVal.Get_SettingCategoryByTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_Get_SettingCategoryByTypeAsync(ByVal request As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_SettingCategoryByTypeResponse) Implements SylaNia.RS_RadarReport.ISettingService.Get_SettingCategoryByTypeAsync
            Return MyBase.Channel.Get_SettingCategoryByTypeAsync(request)
        End Function
        
        Public Function Get_SettingCategoryByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.Get_SettingCategoryByTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest = New SylaNia.RS_RadarReport.Get_SettingCategoryByTypeRequest()
            inValue.v_sType = v_sType
            ' The category table is in Get_SettingCategoryByTypeResult once the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).Get_SettingCategoryByTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingByType(ByVal request As SylaNia.RS_RadarReport.GetSettingByTypeRequest) As SylaNia.RS_RadarReport.GetSettingByTypeResponse Implements SylaNia.RS_RadarReport.ISettingService.GetSettingByType
            Return MyBase.Channel.GetSettingByType(request)
        End Function
        
        ''' <summary>
        ''' The type String is sent unchanged. The returned _SettingDataTable is the type
        ''' UpdateSettingByType takes, so the same type and an edited copy of this table can be
        ''' written back together.
        ''' </summary>
        Public Function GetSettingByType(ByVal v_sType As String) As SylaNia.dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetSettingByTypeRequest = New SylaNia.RS_RadarReport.GetSettingByTypeRequest()
            inValue.v_sType = v_sType
            Dim retVal As SylaNia.RS_RadarReport.GetSettingByTypeResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingByType(inValue)
            Return retVal.GetSettingByTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingByTypeAsync(ByVal request As SylaNia.RS_RadarReport.GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingByTypeResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetSettingByTypeAsync
            Return MyBase.Channel.GetSettingByTypeAsync(request)
        End Function
        
        Public Function GetSettingByTypeAsync(ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingByTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetSettingByTypeRequest = New SylaNia.RS_RadarReport.GetSettingByTypeRequest()
            inValue.v_sType = v_sType
            ' The setting rows are in GetSettingByTypeResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingByTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettingForEmail(ByVal request As SylaNia.RS_RadarReport.GetSettingForEmailRequest) As SylaNia.RS_RadarReport.GetSettingForEmailResponse Implements SylaNia.RS_RadarReport.ISettingService.GetSettingForEmail
            Return MyBase.Channel.GetSettingForEmail(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so which rows count as e-mail settings is decided by the service
        ''' alone.
        ''' </summary>
        Public Function GetSettingForEmail() As SylaNia.dsClSetting._SettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetSettingForEmailRequest = New SylaNia.RS_RadarReport.GetSettingForEmailRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetSettingForEmailResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingForEmail(inValue)
            ' The same _SettingDataTable type is returned as by every other setting read, so rows
            ' from here can be merged with theirs or passed to UpdateSetting.
            Return retVal.GetSettingForEmailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettingForEmailAsync(ByVal request As SylaNia.RS_RadarReport.GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingForEmailResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetSettingForEmailAsync
            Return MyBase.Channel.GetSettingForEmailAsync(request)
        End Function
        
        Public Function GetSettingForEmailAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingForEmailResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetSettingForEmailRequest = New SylaNia.RS_RadarReport.GetSettingForEmailRequest()
            ' An empty request goes out, and the rows are in GetSettingForEmailResult once the
            ' Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingForEmailAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingOption(ByVal request As SylaNia.RS_RadarReport.GetSettingOptionRequest) As SylaNia.RS_RadarReport.GetSettingOptionResponse Implements SylaNia.RS_RadarReport.ISettingService.GetSettingOption
            Return MyBase.Channel.GetSettingOption(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_SettingName, without the s of v_sSettingName in
        ''' GetSettingBySettingName. The result is _SettingOptionDataTable.
        ''' </summary>
        Public Function GetSettingOption(ByVal v_SettingName As String) As SylaNia.dsClSetting._SettingOptionDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetSettingOptionRequest = New SylaNia.RS_RadarReport.GetSettingOptionRequest()
            inValue.v_SettingName = v_SettingName
            Dim retVal As SylaNia.RS_RadarReport.GetSettingOptionResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingOption(inValue)
            ' No update method in this class takes _SettingOptionDataTable. From this client's
            ' side, option rows can be read but not written back.
            Return retVal.GetSettingOptionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_GetSettingOptionAsync(ByVal request As SylaNia.RS_RadarReport.GetSettingOptionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingOptionResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetSettingOptionAsync
            Return MyBase.Channel.GetSettingOptionAsync(request)
        End Function
        
        Public Function GetSettingOptionAsync(ByVal v_SettingName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetSettingOptionResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetSettingOptionRequest = New SylaNia.RS_RadarReport.GetSettingOptionRequest()
            inValue.v_SettingName = v_SettingName
            ' The option rows are in GetSettingOptionResult of the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetSettingOptionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettingByType(ByVal request As SylaNia.RS_RadarReport.UpdateSettingByTypeRequest) As SylaNia.RS_RadarReport.UpdateSettingByTypeResponse Implements SylaNia.RS_RadarReport.ISettingService.UpdateSettingByType
            Return MyBase.Channel.UpdateSettingByType(request)
        End Function
        
        ''' <summary>
        ''' The type String travels separately from the table. Nothing here checks that the rows in
        ''' DT belong to v_s_Type.
        ''' </summary>
        Public Sub UpdateSettingByType(ByVal v_s_Type As String, ByVal DT As SylaNia.dsClSetting._SettingDataTable)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSettingByTypeRequest = New SylaNia.RS_RadarReport.UpdateSettingByTypeRequest()
            inValue.v_s_Type = v_s_Type
            ' The type and the table go out in a single request, so from this client's side they
            ' reach the service together or not at all.
            inValue.DT = DT
            CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSettingByType(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettingByTypeAsync(ByVal request As SylaNia.RS_RadarReport.UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSettingByTypeResponse) Implements SylaNia.RS_RadarReport.ISettingService.UpdateSettingByTypeAsync
            Return MyBase.Channel.UpdateSettingByTypeAsync(request)
        End Function
        
        Public Function UpdateSettingByTypeAsync(ByVal v_s_Type As String, ByVal DT As SylaNia.dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSettingByTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSettingByTypeRequest = New SylaNia.RS_RadarReport.UpdateSettingByTypeRequest()
            inValue.v_s_Type = v_s_Type
            inValue.DT = DT
            ' Both values are set before the Task starts, and a failure surfaces only where the
            ' Task is awaited.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSettingByTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_UpdateSetting(ByVal request As SylaNia.RS_RadarReport.UpdateSettingRequest) As SylaNia.RS_RadarReport.UpdateSettingResponse Implements SylaNia.RS_RadarReport.ISettingService.UpdateSetting
            Return MyBase.Channel.UpdateSetting(request)
        End Function
        
        ''' <summary>
        ''' Takes no type argument, so as far as this client is concerned, the rows affected follow
        ''' from DT alone.
        ''' </summary>
        Public Sub UpdateSetting(ByVal DT As SylaNia.dsClSetting._SettingDataTable)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSettingRequest = New SylaNia.RS_RadarReport.UpdateSettingRequest()
            inValue.DT = DT
            ' UpdateSetting and UpdateSettingByType take the same table type. Choosing between
            ' them comes down only to whether a type String is sent along with the table.
            CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISettingService_UpdateSettingAsync(ByVal request As SylaNia.RS_RadarReport.UpdateSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSettingResponse) Implements SylaNia.RS_RadarReport.ISettingService.UpdateSettingAsync
            Return MyBase.Channel.UpdateSettingAsync(request)
        End Function
        
        Public Function UpdateSettingAsync(ByVal DT As SylaNia.dsClSetting._SettingDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSettingRequest = New SylaNia.RS_RadarReport.UpdateSettingRequest()
            inValue.DT = DT
            ' Completion of this Task is the only signal that the setting write has finished.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSettingAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSODEOD(ByVal request As SylaNia.RS_RadarReport.UpdateSODEODRequest) As SylaNia.RS_RadarReport.UpdateSODEODResponse Implements SylaNia.RS_RadarReport.ISettingService.UpdateSODEOD
            Return MyBase.Channel.UpdateSODEOD(request)
        End Function
        
        ''' <summary>
        ''' Under Option Strict Off, exchanging the two arguments compiles. The Integer becomes its
        ''' digit string for v_strSODEOD, and the text is converted to Integer at run time, throwing
        ''' InvalidCastException unless it is numeric.
        ''' </summary>
        Public Sub UpdateSODEOD(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSODEODRequest = New SylaNia.RS_RadarReport.UpdateSODEODRequest()
            inValue.v_strSODEOD = v_strSODEOD
            ' A v_iCycle of zero or below is sent as it is. No range check happens on this side,
            ' and nothing here links the cycle number to v_strSODEOD.
            inValue.v_iCycle = v_iCycle
            CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSODEOD(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSODEODAsync(ByVal request As SylaNia.RS_RadarReport.UpdateSODEODRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSODEODResponse) Implements SylaNia.RS_RadarReport.ISettingService.UpdateSODEODAsync
            Return MyBase.Channel.UpdateSODEODAsync(request)
        End Function
        
        Public Function UpdateSODEODAsync(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSODEODResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSODEODRequest = New SylaNia.RS_RadarReport.UpdateSODEODRequest()
            inValue.v_strSODEOD = v_strSODEOD
            inValue.v_iCycle = v_iCycle
            ' Both values go out in one request, and the response, kept here unlike in the
            ' blocking form, is available after the Task completes.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).UpdateSODEODAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The parameter form takes two Strings, so both overloads keep the plain name
        ''' EncryptString and are told apart by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EncryptString(ByVal request As SylaNia.RS_RadarReport.EncryptStringRequest) As SylaNia.RS_RadarReport.EncryptStringResponse Implements SylaNia.RS_RadarReport.ISettingService.EncryptString
            Return MyBase.Channel.EncryptString(request)
        End Function
        
        ''' <summary>
        ''' Value and key are both Strings, so exchanging them compiles and nothing on this side
        ''' notices. Both travel as fields of the request message, and the encryption happens at the
        ''' service, not here. Each call is therefore a full round trip, and how the two strings are
        ''' protected in transit depends on the security mode of the configured binding.
        ''' </summary>
        Public Function EncryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
            Dim inValue As SylaNia.RS_RadarReport.EncryptStringRequest = New SylaNia.RS_RadarReport.EncryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            ' Nothing is cached on this side. Encrypting the same value with the same key twice
            ' makes two round trips, and whether both return the same text is decided by the
            ' service.
            Dim retVal As SylaNia.RS_RadarReport.EncryptStringResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).EncryptString(inValue)
            Return retVal.EncryptStringResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EncryptStringAsync(ByVal request As SylaNia.RS_RadarReport.EncryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.EncryptStringResponse) Implements SylaNia.RS_RadarReport.ISettingService.EncryptStringAsync
            Return MyBase.Channel.EncryptStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The Task yields EncryptStringResponse, and the encrypted text is in EncryptStringResult
        ''' after completion.
        ''' </summary>
        Public Function EncryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.EncryptStringResponse)
            Dim inValue As SylaNia.RS_RadarReport.EncryptStringRequest = New SylaNia.RS_RadarReport.EncryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            ' Both Strings are fixed in the request before the Task starts. Changing the caller's
            ' variables afterwards does not alter what is sent.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).EncryptStringAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DecryptString(ByVal request As SylaNia.RS_RadarReport.DecryptStringRequest) As SylaNia.RS_RadarReport.DecryptStringResponse Implements SylaNia.RS_RadarReport.ISettingService.DecryptString
            Return MyBase.Channel.DecryptString(request)
        End Function
        
        ''' <summary>
        ''' Argument order mirrors EncryptString: the value comes first and the key second.
        ''' Exchanging them compiles. The decrypted text comes back as a plain field of the reply.
        ''' </summary>
        Public Function DecryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
            Dim inValue As SylaNia.RS_RadarReport.DecryptStringRequest = New SylaNia.RS_RadarReport.DecryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            ' The call goes through the interface to the one-argument overload
            ' DecryptString(request), which forwards to the channel without looking at the
            ' request.
            Dim retVal As SylaNia.RS_RadarReport.DecryptStringResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).DecryptString(inValue)
            Return retVal.DecryptStringResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DecryptStringAsync(ByVal request As SylaNia.RS_RadarReport.DecryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DecryptStringResponse) Implements SylaNia.RS_RadarReport.ISettingService.DecryptStringAsync
            Return MyBase.Channel.DecryptStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The decrypted text is in DecryptStringResult of the completed response.
        ''' </summary>
        Public Function DecryptStringAsync(ByVal v_sString As String, ByVal v_sKey As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DecryptStringResponse)
            Dim inValue As SylaNia.RS_RadarReport.DecryptStringRequest = New SylaNia.RS_RadarReport.DecryptStringRequest()
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            ' The value and the key are copied in the same order as in the blocking form, and the
            ' result is read from the completed response.
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).DecryptStringAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserItemPermission(ByVal request As SylaNia.RS_RadarReport.GetUserItemPermissionRequest) As SylaNia.RS_RadarReport.GetUserItemPermissionResponse Implements SylaNia.RS_RadarReport.ISettingService.GetUserItemPermission
            Return MyBase.Channel.GetUserItemPermission(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean carried in the reply. A failed call throws instead of returning
        ''' False. So any caller that catches the exception and substitutes a default is the code
        ''' that decides what a failure grants. Both arguments are Strings, with the user ID first,
        ''' so exchanging them compiles.
        ''' </summary>
        Public Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemID As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.GetUserItemPermissionRequest = New SylaNia.RS_RadarReport.GetUserItemPermissionRequest()
            inValue.v_sUserID = v_sUserID
            ' Under Option Strict Off, numeric IDs are accepted and sent as digit strings, so 15
            ' and "015" reach the service as two different values.
            inValue.v_sItemID = v_sItemID
            Dim retVal As SylaNia.RS_RadarReport.GetUserItemPermissionResponse = CType(Me,SylaNia.RS_RadarReport.ISettingService).GetUserItemPermission(inValue)
            Return retVal.GetUserItemPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserItemPermissionAsync(ByVal request As SylaNia.RS_RadarReport.GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserItemPermissionResponse) Implements SylaNia.RS_RadarReport.ISettingService.GetUserItemPermissionAsync
            Return MyBase.Channel.GetUserItemPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' The Task yields the whole GetUserItemPermissionResponse, and the Boolean is in
        ''' GetUserItemPermissionResult once the Task completes. A Task that faults carries no
        ''' Boolean at all.
        ''' </summary>
        Public Function GetUserItemPermissionAsync(ByVal v_sUserID As String, ByVal v_sItemID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserItemPermissionResponse)
            ' No permission decision exists until the Task completes. A caller that must not
            ' proceed without one has to await the Task before acting on the item.
            Dim inValue As SylaNia.RS_RadarReport.GetUserItemPermissionRequest = New SylaNia.RS_RadarReport.GetUserItemPermissionRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sItemID = v_sItemID
            Return CType(Me,SylaNia.RS_RadarReport.ISettingService).GetUserItemPermissionAsync(inValue)
        End Function
    End Class
    
End Namespace
