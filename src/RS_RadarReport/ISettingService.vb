' Declares, as a WCF service contract, the SOAP operations a caller can invoke on a remote
' service. There are 52 operations, and each appears as a blocking method plus a Task-returning
' twin that carry the same Action and ReplyAction. Every call takes one request object and returns
' one response object, so adding data means changing those types rather than these signatures.
' Callers get an implementation from WCF, either a channel or a ClientBase proxy, bound to an
' endpoint whose contract matches the ConfigurationName. Only the blocking forms declare the
' ServiceFault fault contract and the XmlSerializer format; the contract holds no state and
' imposes no call order.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint configuration must quote. Renaming the
    ''' interface leaves that string unchanged, but editing the string breaks endpoint lookup until
    ''' the configuration is edited to match. The GeneratedCode attribute marks the type as
    ''' tool-produced, so code analysis tools may skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.ISettingService")>  _
    Public Interface ISettingService
        
        ''' <summary>
        ''' Blocks until the Get_UserListResponse arrives, within the binding's send timeout. The
        ''' service dispatches on the Action string by exact match, and ReplyAction names the action
        ''' expected on the reply. A ServiceFault sent by the service is raised here as
        ''' FaultException(Of ServiceFault). XmlSerializerFormat with SupportFaults makes
        ''' XmlSerializer write both the messages and that fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserList(ByVal request As Get_UserListRequest) As Get_UserListResponse
        
        ''' <summary>
        ''' Task-based twin of Get_UserList, with the same Action and ReplyAction, so the same
        ''' messages travel on the wire. The call returns at once, and a fault or communication
        ''' failure is raised when the task is awaited, not at the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse")>  _
        Function Get_UserListAsync(ByVal request As Get_UserListRequest) As System.Threading.Tasks.Task(Of Get_UserListResponse)
        
        ''' <summary>
        ''' Sends a Get_UserByUserIDRequest and waits for the reply. The fault Name and Namespace
        ''' fix the XML element the ServiceFault detail is read from, so they must match what the
        ''' service writes; otherwise the fault arrives untyped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserByUserID(ByVal request As Get_UserByUserIDRequest) As Get_UserByUserIDResponse
        
        ''' <summary>
        ''' Awaitable form of Get_UserByUserID. It has no fault or serializer attribute of its own,
        ''' and its action strings repeat the blocking method's, so edit both attribute lists
        ''' together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse")>  _
        Function Get_UserByUserIDAsync(ByVal request As Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of Get_UserByUserIDResponse)
        
        ''' <summary>
        ''' A request-reply call, since IsOneWay is not set, so the caller waits for
        ''' Update_UserResponse. A server-side failure reported as ServiceFault comes back as an
        ''' exception rather than as a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User(ByVal request As Update_UserRequest) As Update_UserResponse
        
        ''' <summary>
        ''' Task form of Update_User. Starting it does not wait for the reply, so a caller that
        ''' never awaits the task never observes a fault or the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse")>  _
        Function Update_UserAsync(ByVal request As Update_UserRequest) As System.Threading.Tasks.Task(Of Update_UserResponse)
        
        ''' <summary>
        ''' Blocks for the Get_UserSessionsResponse. Because of XmlSerializerFormat, the public
        ''' read/write members and XmlSerializer attributes of the request and response types shape
        ''' the message, not DataContract attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserSessionsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserSessions(ByVal request As Get_UserSessionsRequest) As Get_UserSessionsResponse
        
        ''' <summary>
        ''' Awaitable Get_UserSessions. It sends the same wire messages as the blocking form and
        ''' differs only in how completion reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse")>  _
        Function Get_UserSessionsAsync(ByVal request As Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of Get_UserSessionsResponse)
        
        ''' <summary>
        ''' Request-reply call that waits for RemoveUserSessionResponse. Its action has no
        ''' underscore, unlike the Get_ and Update_ actions, and the service matches it exactly, so
        ''' the spelling must stay as shown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/RemoveUserSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RemoveUserSession(ByVal request As RemoveUserSessionRequest) As RemoveUserSessionResponse
        
        ''' <summary>
        ''' Task twin of RemoveUserSession with identical action strings. An exception is seen only
        ''' when the task is awaited or its Result is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse")>  _
        Function RemoveUserSessionAsync(ByVal request As RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of RemoveUserSessionResponse)
        
        ''' <summary>
        ''' Waits for Get_UserRoleListResponse. A ServiceFault from the service arrives as a typed
        ''' fault exception whose Detail property holds the deserialized ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRoleList(ByVal request As Get_UserRoleListRequest) As Get_UserRoleListResponse
        
        ''' <summary>
        ''' Asynchronous Get_UserRoleList. Awaiting the task yields the same
        ''' Get_UserRoleListResponse that the blocking form returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse")>  _
        Function Get_UserRoleListAsync(ByVal request As Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of Get_UserRoleListResponse)
        
        ''' <summary>
        ''' Blocking call carrying a Get_UserRoleByRoleIDRequest. The response shape is fixed by
        ''' Get_UserRoleByRoleIDResponse, and both action strings must equal the service's for the
        ''' request to be dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRoleByRoleID(ByVal request As Get_UserRoleByRoleIDRequest) As Get_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' Task-returning Get_UserRoleByRoleID. Keep its Action and ReplyAction identical to the
        ''' blocking method's whenever either is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse")>  _
        Function Get_UserRoleByRoleIDAsync(ByVal request As Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of Get_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' Sends Update_UserRoleRequest and blocks for the reply. Any ServiceFault is thrown to the
        ''' caller, so a returned response means the service replied without that fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserRole(ByVal request As Update_UserRoleRequest) As Update_UserRoleResponse
        
        ''' <summary>
        ''' Awaitable Update_UserRole. It returns a Task at once, and the task's result is the
        ''' Update_UserRoleResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse")>  _
        Function Update_UserRoleAsync(ByVal request As Update_UserRoleRequest) As System.Threading.Tasks.Task(Of Update_UserRoleResponse)
        
        ''' <summary>
        ''' Blocking call whose action differs from Get_User_RolePermissionByItemID only in its last
        ''' segment. Actions are compared as whole strings, so the two never collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_RolePermissionByRoleID(ByVal request As Get_User_RolePermissionByRoleIDRequest) As Get_User_RolePermissionByRoleIDResponse
        
        ''' <summary>
        ''' Task form of Get_User_RolePermissionByRoleID with the same action pair. There is no
        ''' cancellation parameter, so an individual call cannot be cancelled except by aborting the
        ''' channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse")>  _
        Function Get_User_RolePermissionByRoleIDAsync(ByVal request As Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of Get_User_RolePermissionByRoleIDResponse)
        
        ''' <summary>
        ''' Lookup through Get_User_RolePermissionByItemIDRequest. It has its own request, response
        ''' and fault action, independent of the by-role operation, so changes to one leave the
        ''' other untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_RolePermissionByItemID(ByVal request As Get_User_RolePermissionByItemIDRequest) As Get_User_RolePermissionByItemIDResponse
        
        ''' <summary>
        ''' Awaitable Get_User_RolePermissionByItemID. A faulted task rethrows its exception when
        ''' awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse")>  _
        Function Get_User_RolePermissionByItemIDAsync(ByVal request As Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of Get_User_RolePermissionByItemIDResponse)
        
        ''' <summary>
        ''' Blocking update whose whole payload travels in one Update_User_RolePermissionRequest.
        ''' XmlSerializer must be able to write every member of that type, or the call fails on the
        ''' client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_RolePermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_RolePermission(ByVal request As Update_User_RolePermissionRequest) As Update_User_RolePermissionResponse
        
        ''' <summary>
        ''' Task version of Update_User_RolePermission, sharing its Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse")>  _
        Function Update_User_RolePermissionAsync(ByVal request As Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of Update_User_RolePermissionResponse)
        
        ''' <summary>
        ''' Blocks for Get_User_UserFundGrpByIDResponse. This action is a prefix of the
        ''' Get_User_UserFundGrpByID_FundGrp action, which causes no clash because dispatch needs an
        ''' exact match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrpByID(ByVal request As Get_User_UserFundGrpByIDRequest) As Get_User_UserFundGrpByIDResponse
        
        ''' <summary>
        ''' Asynchronous Get_User_UserFundGrpByID. The awaiting caller receives the same response
        ''' object that the blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse")>  _
        Function Get_User_UserFundGrpByIDAsync(ByVal request As Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of Get_User_UserFundGrpByIDResponse)
        
        ''' <summary>
        ''' A separate operation from Get_User_UserFundGrpByID despite the shared stem, with its own
        ''' request type, response type and fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrpByID_FundGrp(ByVal request As Get_User_UserFundGrpByID_FundGrpRequest) As Get_User_UserFundGrpByID_FundGrpResponse
        
        ''' <summary>
        ''' Task form of Get_User_UserFundGrpByID_FundGrp. Its action strings must stay identical to
        ''' the blocking method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse")>  _
        Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of Get_User_UserFundGrpByID_FundGrpResponse)
        
        ''' <summary>
        ''' Blocking call taking Get_User_UserFundGrpRequest. After a FaultException carrying
        ''' ServiceFault, the channel stays usable; after a communication error, the channel is
        ''' faulted and must be aborted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrp(ByVal request As Get_User_UserFundGrpRequest) As Get_User_UserFundGrpResponse
        
        ''' <summary>
        ''' Awaitable Get_User_UserFundGrp. While the reply is pending it does not block the calling
        ''' thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse")>  _
        Function Get_User_UserFundGrpAsync(ByVal request As Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of Get_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' Request-reply update that waits for Update_User_UserFundGrpResponse. The fault action is
        ''' the operation name followed by ServiceFaultFault, the same pattern every blocking method
        ''' here uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_UserFundGrp(ByVal request As Update_User_UserFundGrpRequest) As Update_User_UserFundGrpResponse
        
        ''' <summary>
        ''' Task twin of Update_User_UserFundGrp with matching actions. Unawaited, it can complete
        ''' faulted unnoticed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse")>  _
        Function Update_User_UserFundGrpAsync(ByVal request As Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of Update_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' Blocks for Get_User_UserRoleByRoleIDResponse. Its action is distinct from
        ''' Get_UserRoleByRoleID's, so the two operations are dispatched separately even though
        ''' their names differ only by User_.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserRoleByRoleID(ByVal request As Get_User_UserRoleByRoleIDRequest) As Get_User_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' Awaitable Get_User_UserRoleByRoleID, with the same action strings as the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse")>  _
        Function Get_User_UserRoleByRoleIDAsync(ByVal request As Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of Get_User_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' Blocking call keyed through Get_User_UserRoleByUserIDRequest, with a ServiceFault fault
        ''' contract and XmlSerializer formatting like every other blocking operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserRoleByUserID(ByVal request As Get_User_UserRoleByUserIDRequest) As Get_User_UserRoleByUserIDResponse
        
        ''' <summary>
        ''' Task-returning Get_User_UserRoleByUserID. Failures surface when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse")>  _
        Function Get_User_UserRoleByUserIDAsync(ByVal request As Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of Get_User_UserRoleByUserIDResponse)
        
        ''' <summary>
        ''' Update call that waits for Update_User_UserRoleResponse. A typed ServiceFault reports a
        ''' failure the service chose to describe, as opposed to a transport error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_UserRole(ByVal request As Update_User_UserRoleRequest) As Update_User_UserRoleResponse
        
        ''' <summary>
        ''' Asynchronous Update_User_UserRole. Keep its Action and ReplyAction equal to the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse")>  _
        Function Update_User_UserRoleAsync(ByVal request As Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of Update_User_UserRoleResponse)
        
        ''' <summary>
        ''' Blocks for Get_User_DashBoardByID_TypeResponse. The action pairs with
        ''' Get_User_DashBoardByID_Item's only by prefix, so they remain separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_DashBoardByID_Type(ByVal request As Get_User_DashBoardByID_TypeRequest) As Get_User_DashBoardByID_TypeResponse
        
        ''' <summary>
        ''' Awaitable Get_User_DashBoardByID_Type, returning the same response type through a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse")>  _
        Function Get_User_DashBoardByID_TypeAsync(ByVal request As Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of Get_User_DashBoardByID_TypeResponse)
        
        ''' <summary>
        ''' Blocking call carrying Get_User_DashBoardByID_ItemRequest, whose exact Action string
        ''' routes it on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_DashBoardByID_Item(ByVal request As Get_User_DashBoardByID_ItemRequest) As Get_User_DashBoardByID_ItemResponse
        
        ''' <summary>
        ''' Task form of Get_User_DashBoardByID_Item. No cancellation token is accepted, so only a
        ''' timeout or an abort stops a pending call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse")>  _
        Function Get_User_DashBoardByID_ItemAsync(ByVal request As Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of Get_User_DashBoardByID_ItemResponse)
        
        ''' <summary>
        ''' Request-reply update that waits for Update_User_DashBoardResponse, bounded by the
        ''' binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_DashBoardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_DashBoard(ByVal request As Update_User_DashBoardRequest) As Update_User_DashBoardResponse
        
        ''' <summary>
        ''' Awaitable Update_User_DashBoard, sharing the blocking form's action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse")>  _
        Function Update_User_DashBoardAsync(ByVal request As Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of Update_User_DashBoardResponse)
        
        ''' <summary>
        ''' Blocks for Get_UserPermissionResponse. Its action is not a prefix match for
        ''' GetUserItemPermission because of the underscore, and matching is exact in any case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPermission(ByVal request As Get_UserPermissionRequest) As Get_UserPermissionResponse
        
        ''' <summary>
        ''' Asynchronous Get_UserPermission. Awaiting the task yields the response or rethrows the
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse")>  _
        Function Get_UserPermissionAsync(ByVal request As Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of Get_UserPermissionResponse)
        
        ''' <summary>
        ''' Blocking call for Get_UserPasswordHstByUserIDResponse. Its action is a prefix of the
        ''' action for the All variant, which matters nothing under exact matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserID(ByVal request As Get_UserPasswordHstByUserIDRequest) As Get_UserPasswordHstByUserIDResponse
        
        ''' <summary>
        ''' Task twin of Get_UserPasswordHstByUserID with identical Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse")>  _
        Function Get_UserPasswordHstByUserIDAsync(ByVal request As Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of Get_UserPasswordHstByUserIDResponse)
        
        ''' <summary>
        ''' Separate operation with its own Get_UserPasswordHstByUserIDAllRequest and response
        ''' types, so it can carry different inputs than the shorter-named call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserIDAll(ByVal request As Get_UserPasswordHstByUserIDAllRequest) As Get_UserPasswordHstByUserIDAllResponse
        
        ''' <summary>
        ''' Awaitable Get_UserPasswordHstByUserIDAll, returning through a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse")>  _
        Function Get_UserPasswordHstByUserIDAllAsync(ByVal request As Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of Get_UserPasswordHstByUserIDAllResponse)
        
        ''' <summary>
        ''' Update call that waits for Update_UserPasswordHstResponse. Request contents travel as
        ''' XmlSerializer output under whatever protection the configured binding applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserPasswordHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserPasswordHst(ByVal request As Update_UserPasswordHstRequest) As Update_UserPasswordHstResponse
        
        ''' <summary>
        ''' Asynchronous Update_UserPasswordHst, with its actions kept equal to the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse")>  _
        Function Update_UserPasswordHstAsync(ByVal request As Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of Update_UserPasswordHstResponse)
        
        ''' <summary>
        ''' Blocks for Get_UserRestrictedPasswordResponse. A ServiceFault is raised as a typed
        ''' exception rather than returned in the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRestrictedPassword(ByVal request As Get_UserRestrictedPasswordRequest) As Get_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' Task form of Get_UserRestrictedPassword, sharing its action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse")>  _
        Function Get_UserRestrictedPasswordAsync(ByVal request As Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of Get_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' Blocking call whose action has no underscore after Get, unlike most operations here. The
        ''' service matches that exact spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetRSTPasswordByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSTPasswordByName(ByVal request As GetRSTPasswordByNameRequest) As GetRSTPasswordByNameResponse
        
        ''' <summary>
        ''' Awaitable GetRSTPasswordByName. Its action pair must stay identical to the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse")>  _
        Function GetRSTPasswordByNameAsync(ByVal request As GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of GetRSTPasswordByNameResponse)
        
        ''' <summary>
        ''' Request-reply update that waits for Update_UserRestrictedPasswordResponse before
        ''' returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserRestrictedPassword(ByVal request As Update_UserRestrictedPasswordRequest) As Update_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' Task twin of Update_UserRestrictedPassword. The reply, or its fault, is delivered
        ''' through the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse")>  _
        Function Update_UserRestrictedPasswordAsync(ByVal request As Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of Update_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' Blocking call that sends Update_UserAuthenticationLogRequest. Because it is
        ''' request-reply, the caller waits for Update_UserAuthenticationLogResponse even when it
        ''' has no use for the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserAuthenticationLog(ByVal request As Update_UserAuthenticationLogRequest) As Update_UserAuthenticationLogResponse
        
        ''' <summary>
        ''' Asynchronous Update_UserAuthenticationLog, which lets the caller continue without
        ''' blocking while the reply is pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse")>  _
        Function Update_UserAuthenticationLogAsync(ByVal request As Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of Update_UserAuthenticationLogResponse)
        
        ''' <summary>
        ''' Blocks for Get_User_AuthenticationLogByU_ID_Event_TypeResponse. This action spells
        ''' Authentication with one capital letter, and action matching is case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As Get_User_AuthenticationLogByU_ID_Event_TypeResponse
        
        ''' <summary>
        ''' Awaitable Get_User_AuthenticationLogByU_ID_Event_Type, with action strings identical to
        ''' the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse")>  _
        Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
        
        ''' <summary>
        ''' Here the action spells AUthentication with two capitals, exactly as the method name
        ''' does. Changing either spelling alone would stop the service from matching it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As Get_User_AUthenticationLogByU_ID_DateRangeRequest) As Get_User_AUthenticationLogByU_ID_DateRangeResponse
        
        ''' <summary>
        ''' Task form of Get_User_AUthenticationLogByU_ID_DateRange. Keep its capitalization
        ''' identical to the blocking method's action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse")>  _
        Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of Get_User_AUthenticationLogByU_ID_DateRangeResponse)
        
        ''' <summary>
        ''' Blocking call that waits for Get_User_AUthenticationLogByDateRangeResponse. Its action
        ''' uses the same AUthentication capitalization, which must be kept exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AUthenticationLogByDateRange(ByVal request As Get_User_AUthenticationLogByDateRangeRequest) As Get_User_AUthenticationLogByDateRangeResponse
        
        ''' <summary>
        ''' Awaitable Get_User_AUthenticationLogByDateRange, sharing the same action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse")>  _
        Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of Get_User_AUthenticationLogByDateRangeResponse)
        
        ''' <summary>
        ''' Blocks for GetaaAAAAuditLogByDateRangeResponse. Three more operations extend this action
        ''' name with User, UserTable or Table, and each is dispatched only on its own full string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRange(ByVal request As GetaaAAAAuditLogByDateRangeRequest) As GetaaAAAAuditLogByDateRangeResponse
        
        ''' <summary>
        ''' Task twin of GetaaAAAAuditLogByDateRange, with the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse")>  _
        Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of GetaaAAAAuditLogByDateRangeResponse)
        
        ''' <summary>
        ''' Separate operation whose request type, GetaaAAAAuditLogByDateRangeUserRequest, differs
        ''' from the plain date-range call's, so its inputs are set independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeUser(ByVal request As GetaaAAAAuditLogByDateRangeUserRequest) As GetaaAAAAuditLogByDateRangeUserResponse
        
        ''' <summary>
        ''' Awaitable GetaaAAAAuditLogByDateRangeUser. A failure surfaces when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of GetaaAAAAuditLogByDateRangeUserResponse)
        
        ''' <summary>
        ''' Blocking call for GetaaAAAAuditLogByDateRangeUserTableResponse, with its own fault
        ''' action and XmlSerializer formatting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As GetaaAAAAuditLogByDateRangeUserTableRequest) As GetaaAAAAuditLogByDateRangeUserTableResponse
        
        ''' <summary>
        ''' Asynchronous GetaaAAAAuditLogByDateRangeUserTable, with actions kept equal to the
        ''' blocking form's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of GetaaAAAAuditLogByDateRangeUserTableResponse)
        
        ''' <summary>
        ''' Blocks for GetaaAAAAuditLogByDateRangeTableResponse. It is distinct from the UserTable
        ''' variant by exact action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeTable(ByVal request As GetaaAAAAuditLogByDateRangeTableRequest) As GetaaAAAAuditLogByDateRangeTableResponse
        
        ''' <summary>
        ''' Task form of GetaaAAAAuditLogByDateRangeTable, returning the same response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of GetaaAAAAuditLogByDateRangeTableResponse)
        
        ''' <summary>
        ''' Blocking call that waits for GetCycleDetailsResponse. As with every operation here, a
        ''' ServiceFault is raised rather than returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleDetails(ByVal request As GetCycleDetailsRequest) As GetCycleDetailsResponse
        
        ''' <summary>
        ''' Awaitable GetCycleDetails, sharing its action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse")>  _
        Function GetCycleDetailsAsync(ByVal request As GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of GetCycleDetailsResponse)
        
        ''' <summary>
        ''' Request-reply update carrying UpdateCycleSequenceRequest. The caller gets control back
        ''' only once the reply arrives or the call times out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleSequenceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCycleSequence(ByVal request As UpdateCycleSequenceRequest) As UpdateCycleSequenceResponse
        
        ''' <summary>
        ''' Task twin of UpdateCycleSequence. No cancellation token is accepted, so the call runs
        ''' until it gets a reply, times out or the channel is aborted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse")>  _
        Function UpdateCycleSequenceAsync(ByVal request As UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of UpdateCycleSequenceResponse)
        
        ''' <summary>
        ''' Blocks for GetCycleResponse. Its action is a prefix of GetCycleDetails, but exact
        ''' matching keeps the two operations apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycle(ByVal request As GetCycleRequest) As GetCycleResponse
        
        ''' <summary>
        ''' Asynchronous GetCycle, returning GetCycleResponse through a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse")>  _
        Function GetCycleAsync(ByVal request As GetCycleRequest) As System.Threading.Tasks.Task(Of GetCycleResponse)
        
        ''' <summary>
        ''' Update call that waits for UpdateCycleResponse, with the same fault and serializer
        ''' attributes as the other blocking operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCycle(ByVal request As UpdateCycleRequest) As UpdateCycleResponse
        
        ''' <summary>
        ''' Awaitable UpdateCycle. Keep its Action and ReplyAction identical to the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse")>  _
        Function UpdateCycleAsync(ByVal request As UpdateCycleRequest) As System.Threading.Tasks.Task(Of UpdateCycleResponse)
        
        ''' <summary>
        ''' Blocks for GetSettingResponse. Several operations below share the GetSetting stem, and
        ''' each is dispatched only on its own full action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSetting(ByVal request As GetSettingRequest) As GetSettingResponse
        
        ''' <summary>
        ''' Task form of GetSetting, with identical action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse")>  _
        Function GetSettingAsync(ByVal request As GetSettingRequest) As System.Threading.Tasks.Task(Of GetSettingResponse)
        
        ''' <summary>
        ''' Blocking call that carries GetSettingBySettingNameRequest and returns
        ''' GetSettingBySettingNameResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingBySettingName(ByVal request As GetSettingBySettingNameRequest) As GetSettingBySettingNameResponse
        
        ''' <summary>
        ''' Awaitable GetSettingBySettingName. The reply or fault arrives through the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse")>  _
        Function GetSettingBySettingNameAsync(ByVal request As GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of GetSettingBySettingNameResponse)
        
        ''' <summary>
        ''' Blocks for Get_SettingCategoryByTypeResponse. Its action has an underscore after Get,
        ''' unlike the neighbouring GetSetting actions, and must keep that spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_SettingCategoryByType(ByVal request As Get_SettingCategoryByTypeRequest) As Get_SettingCategoryByTypeResponse
        
        ''' <summary>
        ''' Asynchronous Get_SettingCategoryByType, sharing its action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse")>  _
        Function Get_SettingCategoryByTypeAsync(ByVal request As Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of Get_SettingCategoryByTypeResponse)
        
        ''' <summary>
        ''' Blocking call that waits for GetSettingByTypeResponse. UpdateSettingByType below has
        ''' separate request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingByType(ByVal request As GetSettingByTypeRequest) As GetSettingByTypeResponse
        
        ''' <summary>
        ''' Task twin of GetSettingByType, with the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse")>  _
        Function GetSettingByTypeAsync(ByVal request As GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of GetSettingByTypeResponse)
        
        ''' <summary>
        ''' Blocks for GetSettingForEmailResponse. A typed ServiceFault is raised to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingForEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingForEmail(ByVal request As GetSettingForEmailRequest) As GetSettingForEmailResponse
        
        ''' <summary>
        ''' Awaitable GetSettingForEmail, returning the same response through a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse")>  _
        Function GetSettingForEmailAsync(ByVal request As GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of GetSettingForEmailResponse)
        
        ''' <summary>
        ''' Blocking call that carries GetSettingOptionRequest and waits for
        ''' GetSettingOptionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingOptionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingOption(ByVal request As GetSettingOptionRequest) As GetSettingOptionResponse
        
        ''' <summary>
        ''' Asynchronous GetSettingOption. Its action strings must stay equal to the blocking
        ''' form's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse")>  _
        Function GetSettingOptionAsync(ByVal request As GetSettingOptionRequest) As System.Threading.Tasks.Task(Of GetSettingOptionResponse)
        
        ''' <summary>
        ''' Request-reply update carrying UpdateSettingByTypeRequest. The caller waits for the
        ''' reply, so a returned response means no ServiceFault was sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettingByType(ByVal request As UpdateSettingByTypeRequest) As UpdateSettingByTypeResponse
        
        ''' <summary>
        ''' Task form of UpdateSettingByType. Failures are observed when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse")>  _
        Function UpdateSettingByTypeAsync(ByVal request As UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of UpdateSettingByTypeResponse)
        
        ''' <summary>
        ''' Blocking update that waits for UpdateSettingResponse. Its action is a prefix of
        ''' UpdateSettingByType's, which is harmless under exact matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSetting(ByVal request As UpdateSettingRequest) As UpdateSettingResponse
        
        ''' <summary>
        ''' Awaitable UpdateSetting, sharing its action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse")>  _
        Function UpdateSettingAsync(ByVal request As UpdateSettingRequest) As System.Threading.Tasks.Task(Of UpdateSettingResponse)
        
        ''' <summary>
        ''' Blocking call that sends UpdateSODEODRequest and waits for UpdateSODEODResponse within
        ''' the binding's timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSODEODServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSODEOD(ByVal request As UpdateSODEODRequest) As UpdateSODEODResponse
        
        ''' <summary>
        ''' Task twin of UpdateSODEOD, with identical Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse")>  _
        Function UpdateSODEODAsync(ByVal request As UpdateSODEODRequest) As System.Threading.Tasks.Task(Of UpdateSODEODResponse)
        
        ''' <summary>
        ''' Blocks for EncryptStringResponse. The input travels as XmlSerializer output in the
        ''' request, and any protection on the wire comes from the configured binding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/EncryptStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EncryptString(ByVal request As EncryptStringRequest) As EncryptStringResponse
        
        ''' <summary>
        ''' Asynchronous EncryptString. Its result arrives through the task, and a fault is rethrown
        ''' on await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse")>  _
        Function EncryptStringAsync(ByVal request As EncryptStringRequest) As System.Threading.Tasks.Task(Of EncryptStringResponse)
        
        ''' <summary>
        ''' Blocking call that carries DecryptStringRequest and returns DecryptStringResponse, with
        ''' the same fault and serializer attributes as EncryptString.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/DecryptStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DecryptString(ByVal request As DecryptStringRequest) As DecryptStringResponse
        
        ''' <summary>
        ''' Awaitable DecryptString. Keep its action strings identical to the blocking method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse")>  _
        Function DecryptStringAsync(ByVal request As DecryptStringRequest) As System.Threading.Tasks.Task(Of DecryptStringResponse)
        
        ''' <summary>
        ''' Blocks for GetUserItemPermissionResponse. Its action differs from Get_UserPermission's
        ''' in both the underscore and the Item segment, and it is dispatched only on its exact
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserItemPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserItemPermission(ByVal request As GetUserItemPermissionRequest) As GetUserItemPermissionResponse
        
        ''' <summary>
        ''' Task form of GetUserItemPermission, the last of the 52 paired operations. Like every
        ''' Task twin here, it carries only the OperationContract attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse")>  _
        Function GetUserItemPermissionAsync(ByVal request As GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of GetUserItemPermissionResponse)
        
    End Interface
    
End Namespace
