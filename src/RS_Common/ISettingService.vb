' Declares a WCF service contract in which every operation takes one request message object and
' returns one response message object. Each operation appears twice: as a blocking method and as a
' Task-returning method with the same name plus Async and the same Action and ReplyAction, so WCF
' builds one operation from the pair and a caller can use either. Only the blocking method of each
' pair carries the FaultContract for ServiceFault and the XmlSerializerFormat setting. WCF
' compares the Action URIs, the ConfigurationName and the fault name and namespace as exact
' strings, so each must stay equal to what the service publishes and what the endpoint
' configuration names.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Common
    
    ''' <summary>
    ''' The ServiceContract sets no Namespace, so the contract uses WCF's default tempuri.org
    ''' namespace, and every Action below follows the pattern of that namespace, the interface name
    ''' and the operation name. ConfigurationName is the key that an endpoint's contract setting in
    ''' the configuration file must use, so renaming the interface alone does not break
    ''' configuration, but changing this string does. GeneratedCodeAttribute marks the type as
    ''' tool-produced, so code analysis tools skip it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Common.ISettingService")>  _
    Public Interface ISettingService
        
        ''' <summary>
        ''' This blocking request/reply call waits for a message carrying the ReplyAction, so the
        ''' binding's send timeout bounds the wait and ends it with a TimeoutException. The
        ''' FaultContract makes a ServiceFault reply arrive as FaultException(Of ServiceFault)
        ''' rather than as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserList(ByVal request As SylaNia.RS_Common.Get_UserListRequest) As SylaNia.RS_Common.Get_UserListResponse
        
        ''' <summary>
        ''' This is the Task-returning twin of Get_UserList. WCF pairs it with the blocking method
        ''' through the Async suffix and requires both to carry equal Action values. Dropping the
        ''' suffix would leave two operations with one Action, which WCF rejects when it loads the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse")>  _
        Function Get_UserListAsync(ByVal request As SylaNia.RS_Common.Get_UserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserListResponse)
        
        ''' <summary>
        ''' XmlSerializerFormat hands the request and response classes to XmlSerializer, which needs
        ''' a public parameterless constructor and public read/write members on them.
        ''' SupportFaults:=True sends the ServiceFault detail through the same serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserByUserID(ByVal request As SylaNia.RS_Common.Get_UserByUserIDRequest) As SylaNia.RS_Common.Get_UserByUserIDResponse
        
        ''' <summary>
        ''' Calling it does not block. Transport errors, timeouts and ServiceFault replies all show
        ''' up as the task's exception when it is awaited, not at the moment of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse")>  _
        Function Get_UserByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserByUserIDResponse)
        
        ''' <summary>
        ''' WCF builds the fault Action from the operation Action, then the fault Name, then the
        ''' word Fault. For an Action ending in Update_User with the name ServiceFault, that gives
        ''' an Action ending in Update_UserServiceFaultFault. Together with Name and Namespace, this
        ''' tells WCF how to label the ServiceFault detail and how to recognise it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_User(ByVal request As SylaNia.RS_Common.Update_UserRequest) As SylaNia.RS_Common.Update_UserResponse
        
        ''' <summary>
        ''' It uses the same wire operation as Update_User, and the task yields the
        ''' Update_UserResponse once the reply arrives. The signature takes no cancellation token,
        ''' so only the binding's timeouts end a stalled call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse")>  _
        Function Update_UserAsync(ByVal request As SylaNia.RS_Common.Update_UserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserResponse)
        
        ''' <summary>
        ''' The dispatcher matches Action strings exactly and with case, so each one must equal the
        ''' service's published value character for character. A ServiceFault reply leaves the
        ''' channel usable, while communication errors can fault it, and a faulted channel has to be
        ''' aborted and recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserSessionsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserSessions(ByVal request As SylaNia.RS_Common.Get_UserSessionsRequest) As SylaNia.RS_Common.Get_UserSessionsResponse
        
        ''' <summary>
        ''' This is the awaitable form of Get_UserSessions. Several such calls may be in flight on
        ''' one proxy at once, and each resolves to its own Get_UserSessionsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse")>  _
        Function Get_UserSessionsAsync(ByVal request As SylaNia.RS_Common.Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserSessionsResponse)
        
        ''' <summary>
        ''' This name has no underscore after its verb, unlike most names here, and the Action
        ''' spells it the same way. It still follows the one-request-in, one-response-out pattern,
        ''' with ServiceFault as its only declared typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/RemoveUserSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function RemoveUserSession(ByVal request As SylaNia.RS_Common.RemoveUserSessionRequest) As SylaNia.RS_Common.RemoveUserSessionResponse
        
        ''' <summary>
        ''' WCF pairs this method with RemoveUserSession by operation name and requires the two to
        ''' share one Action. Changing either string without the other makes the contract fail to
        ''' load, instead of splitting into two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse")>  _
        Function RemoveUserSessionAsync(ByVal request As SylaNia.RS_Common.RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RemoveUserSessionResponse)
        
        ''' <summary>
        ''' Request and response travel as whole objects, so adding a member to either class changes
        ''' only that message's XML. XmlSerializer skips elements it does not know when it reads,
        ''' rather than rejecting them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserRoleList(ByVal request As SylaNia.RS_Common.Get_UserRoleListRequest) As SylaNia.RS_Common.Get_UserRoleListResponse
        
        ''' <summary>
        ''' This is the task form of Get_UserRoleList. If the returned task is never awaited or
        ''' inspected, a fault reported by the call goes unobserved, because the exception lives
        ''' only in the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse")>  _
        Function Get_UserRoleListAsync(ByVal request As SylaNia.RS_Common.Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleListResponse)
        
        ''' <summary>
        ''' The fault Name and Namespace set the element name and XML namespace of the fault detail.
        ''' That namespace is a schemas.datacontract.org one, not the contract's default, so the
        ''' fault detail and the operation messages sit in different XML namespaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserRoleByRoleID(ByVal request As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest) As SylaNia.RS_Common.Get_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' This is the async twin of Get_UserRoleByRoleID. The message on the wire is identical,
        ''' and only the client-side calling style differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse")>  _
        Function Get_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' Each call is a single round trip. The contract declares no session requirement and no
        ''' transaction flow for it, so nothing here ties this call to any earlier or later call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_UserRole(ByVal request As SylaNia.RS_Common.Update_UserRoleRequest) As SylaNia.RS_Common.Update_UserRoleResponse
        
        ''' <summary>
        ''' It returns Task(Of Update_UserRoleResponse). The serializer builds the response object
        ''' from the reply, so a reply that cannot be deserialized faults the task rather than
        ''' yielding a partly filled object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse")>  _
        Function Update_UserRoleAsync(ByVal request As SylaNia.RS_Common.Update_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRoleResponse)
        
        ''' <summary>
        ''' Here the name puts User_ before the role segment, unlike Get_UserRoleByRoleID. The two
        ''' are separate operations with separate request and response classes, so one class cannot
        ''' be passed where the other is expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_RolePermissionByRoleID(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest) As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse
        
        ''' <summary>
        ''' This awaitable variant shares its Action and ReplyAction with
        ''' Get_User_RolePermissionByRoleID, so switching a caller between the two forms needs no
        ''' change on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse")>  _
        Function Get_User_RolePermissionByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByRoleIDResponse)
        
        ''' <summary>
        ''' It belongs to the same family as the ByRoleID lookup but is keyed by its own request
        ''' class and answers with its own response class. Code that shares logic between the two
        ''' has to map two distinct types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_RolePermissionByItemID(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest) As SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_RolePermissionByItemID. As with every Async method
        ''' here, it has no attributes of its own beyond OperationContract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse")>  _
        Function Get_User_RolePermissionByItemIDAsync(ByVal request As SylaNia.RS_Common.Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_RolePermissionByItemIDResponse)
        
        ''' <summary>
        ''' The method follows the same fault pattern as the other blocking methods, and its fault
        ''' Action ends in Update_User_RolePermissionServiceFaultFault. A change to the Action must
        ''' be carried into the FaultContract's Action as well, so that the two stay in step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_RolePermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_User_RolePermission(ByVal request As SylaNia.RS_Common.Update_User_RolePermissionRequest) As SylaNia.RS_Common.Update_User_RolePermissionResponse
        
        ''' <summary>
        ''' It returns Task(Of Update_User_RolePermissionResponse) and completes only when the reply
        ''' or a fault has arrived. A caller that needs the outcome must await it before acting on
        ''' the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse")>  _
        Function Update_User_RolePermissionAsync(ByVal request As SylaNia.RS_Common.Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_RolePermissionResponse)
        
        ''' <summary>
        ''' The request and response classes are named by the operation plus Request or Response.
        ''' Renaming an operation therefore means renaming both classes, plus the Action,
        ''' ReplyAction and fault Action strings, in step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_UserFundGrpByID(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest) As SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse
        
        ''' <summary>
        ''' This is the awaitable partner of Get_User_UserFundGrpByID and is mapped onto the same
        ''' operation description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse")>  _
        Function Get_User_UserFundGrpByIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByIDResponse)
        
        ''' <summary>
        ''' Its name extends Get_User_UserFundGrpByID with a _FundGrp suffix, and the Action carries
        ''' the suffix too. The two are distinct operations, so a reply for one never satisfies a
        ''' call to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_UserFundGrpByID_FundGrp(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest) As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_UserFundGrpByID_FundGrp. Because the signature has no
        ''' cancellation token, the binding's timeouts are the only way a pending call ends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse")>  _
        Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpByID_FundGrpResponse)
        
        ''' <summary>
        ''' This operation's request class is Get_User_UserFundGrpRequest, separate from the ByID
        ''' variants above. With XmlSerializer, that class's public members decide what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_UserFundGrp(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpRequest) As SylaNia.RS_Common.Get_User_UserFundGrpResponse
        
        ''' <summary>
        ''' This is the non-blocking variant of Get_User_UserFundGrp. A ServiceFault reply surfaces
        ''' when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse")>  _
        Function Get_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Common.Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' It is a blocking call whose ReplyAction ends in Update_User_UserFundGrpResponse. The
        ''' proxy waits for a message with that exact action before it returns the
        ''' Update_User_UserFundGrpResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_User_UserFundGrp(ByVal request As SylaNia.RS_Common.Update_User_UserFundGrpRequest) As SylaNia.RS_Common.Update_User_UserFundGrpResponse
        
        ''' <summary>
        ''' This is the task twin of Update_User_UserFundGrp. Both forms produce the same SOAP
        ''' exchange, so either can be used without any change on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse")>  _
        Function Update_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Common.Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' The User_UserRole segment keeps this operation distinct from Get_UserRoleByRoleID and
        ''' Get_User_RolePermissionByRoleID. All three have separate message classes and separate
        ''' Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_UserRoleByRoleID(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest) As SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' This is the awaitable form of Get_User_UserRoleByRoleID. The response object becomes the
        ''' task's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse")>  _
        Function Get_User_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' It has the same shape as the ByRoleID lookup above but takes
        ''' Get_User_UserRoleByUserIDRequest. Keeping the two apart matters because WCF routes by
        ''' Action, not by which fields the request happens to fill.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_UserRoleByUserID(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest) As SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_UserRoleByUserID and shares its Action and ReplyAction
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse")>  _
        Function Get_User_UserRoleByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_UserRoleByUserIDResponse)
        
        ''' <summary>
        ''' Its fault Action ends in Update_User_UserRoleServiceFaultFault. A ServiceFault raised
        ''' for this call arrives on the client as FaultException(Of ServiceFault), and the caller
        ''' can read the ServiceFault instance from its Detail property.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_User_UserRole(ByVal request As SylaNia.RS_Common.Update_User_UserRoleRequest) As SylaNia.RS_Common.Update_User_UserRoleResponse
        
        ''' <summary>
        ''' This is the async partner of Update_User_UserRole. Exceptions from the call, typed
        ''' faults included, are rethrown when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse")>  _
        Function Update_User_UserRoleAsync(ByVal request As SylaNia.RS_Common.Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_UserRoleResponse)
        
        ''' <summary>
        ''' The Action keeps the capital B in DashBoard. Because WCF compares these strings with
        ''' case, writing it as Dashboard would no longer match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_DashBoardByID_Type(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest) As SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_DashBoardByID_Type and returns Task(Of
        ''' Get_User_DashBoardByID_TypeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse")>  _
        Function Get_User_DashBoardByID_TypeAsync(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_TypeResponse)
        
        ''' <summary>
        ''' It sits beside the _Type lookup under the same DashBoardByID stem but has its own
        ''' Action, so the two lookups never share a request or response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_DashBoardByID_Item(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest) As SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse
        
        ''' <summary>
        ''' This is the awaitable variant of Get_User_DashBoardByID_Item and is bound to the same
        ''' wire operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse")>  _
        Function Get_User_DashBoardByID_ItemAsync(ByVal request As SylaNia.RS_Common.Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_DashBoardByID_ItemResponse)
        
        ''' <summary>
        ''' The fault Action appends ServiceFault and then Fault to the operation Action, which
        ''' yields an Action ending in Update_User_DashBoardServiceFaultFault. The DashBoard casing
        ''' must stay the same in all three strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_DashBoardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_User_DashBoard(ByVal request As SylaNia.RS_Common.Update_User_DashBoardRequest) As SylaNia.RS_Common.Update_User_DashBoardResponse
        
        ''' <summary>
        ''' This is the task form of Update_User_DashBoard. It takes no cancellation token, and the
        ''' call completes once a reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse")>  _
        Function Update_User_DashBoardAsync(ByVal request As SylaNia.RS_Common.Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_User_DashBoardResponse)
        
        ''' <summary>
        ''' It has the same request/reply shape as the other lookups. XmlSerializer reads the
        ''' Get_UserPermissionResponse, and any ServiceFault goes through that serializer too,
        ''' because SupportFaults is set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserPermission(ByVal request As SylaNia.RS_Common.Get_UserPermissionRequest) As SylaNia.RS_Common.Get_UserPermissionResponse
        
        ''' <summary>
        ''' This is the non-blocking twin of Get_UserPermission. Both share one Action, so WCF
        ''' treats them as a single operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse")>  _
        Function Get_UserPermissionAsync(ByVal request As SylaNia.RS_Common.Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPermissionResponse)
        
        ''' <summary>
        ''' The Hst segment is used as it stands in the method name, the message class names and the
        ''' Action. Any rename must be made in all of them together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserPasswordHstByUserID(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest) As SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse
        
        ''' <summary>
        ''' This is the task form of Get_UserPasswordHstByUserID and resolves to its response object
        ''' once the reply has been read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse")>  _
        Function Get_UserPasswordHstByUserIDAsync(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDResponse)
        
        ''' <summary>
        ''' This is a distinct operation from Get_UserPasswordHstByUserID. The All suffix appears in
        ''' the Action, so the service tells the two apart by that string alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserPasswordHstByUserIDAll(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest) As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse
        
        ''' <summary>
        ''' This is the awaitable variant of Get_UserPasswordHstByUserIDAll. Its exceptions are
        ''' observed only through the returned task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse")>  _
        Function Get_UserPasswordHstByUserIDAllAsync(ByVal request As SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserPasswordHstByUserIDAllResponse)
        
        ''' <summary>
        ''' It has the same fault wiring as the other blocking operations, and its fault Action ends
        ''' in Update_UserPasswordHstServiceFaultFault under the shared fault name and namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserPasswordHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_UserPasswordHst(ByVal request As SylaNia.RS_Common.Update_UserPasswordHstRequest) As SylaNia.RS_Common.Update_UserPasswordHstResponse
        
        ''' <summary>
        ''' This is the task form of Update_UserPasswordHst. The task faults instead of completing
        ''' if the reply is a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse")>  _
        Function Update_UserPasswordHstAsync(ByVal request As SylaNia.RS_Common.Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserPasswordHstResponse)
        
        ''' <summary>
        ''' Request and response pass through XmlSerializer. If the request class exposes a member
        ''' only through a read-only property, that member is left out of the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_UserRestrictedPassword(ByVal request As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest) As SylaNia.RS_Common.Get_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' This is the async twin of Get_UserRestrictedPassword and shares its Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse")>  _
        Function Get_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Common.Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' This name has no underscore, and RST is used as it stands. The Action must keep exactly
        ''' this casing to reach the service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetRSTPasswordByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRSTPasswordByName(ByVal request As SylaNia.RS_Common.GetRSTPasswordByNameRequest) As SylaNia.RS_Common.GetRSTPasswordByNameResponse
        
        ''' <summary>
        ''' This is the awaitable form of GetRSTPasswordByName and returns Task(Of
        ''' GetRSTPasswordByNameResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse")>  _
        Function GetRSTPasswordByNameAsync(ByVal request As SylaNia.RS_Common.GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetRSTPasswordByNameResponse)
        
        ''' <summary>
        ''' Its fault Action ends in Update_UserRestrictedPasswordServiceFaultFault. ServiceFault is
        ''' the only typed fault, so any other server error reaches the caller as an untyped
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_UserRestrictedPassword(ByVal request As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest) As SylaNia.RS_Common.Update_UserRestrictedPasswordResponse
        
        ''' <summary>
        ''' This is the task form of Update_UserRestrictedPassword. As with the blocking call, only
        ''' the binding's timeouts end it early.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse")>  _
        Function Update_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Common.Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' It is a request/reply operation, not a one-way one, so the caller waits for
        ''' Update_UserAuthenticationLogResponse even when it has no use for the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_UserAuthenticationLog(ByVal request As SylaNia.RS_Common.Update_UserAuthenticationLogRequest) As SylaNia.RS_Common.Update_UserAuthenticationLogResponse
        
        ''' <summary>
        ''' This is the non-blocking twin of Update_UserAuthenticationLog. Starting it and not
        ''' awaiting it lets the caller go on, but any fault the call reports goes unobserved.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse")>  _
        Function Update_UserAuthenticationLogAsync(ByVal request As SylaNia.RS_Common.Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Update_UserAuthenticationLogResponse)
        
        ''' <summary>
        ''' The name uses Authentication with one capital A, and the next two operations use
        ''' AUthentication. Each Action keeps its own spelling, and since WCF matches with case,
        ''' those spellings must stay exactly as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_AuthenticationLogByU_ID_Event_Type and shares its
        ''' Action exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse")>  _
        Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
        
        ''' <summary>
        ''' The Action keeps the AUthentication casing and the U_ID segment as written. Normalising
        ''' either one would stop it matching the service's operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse
        
        ''' <summary>
        ''' This is the awaitable variant of Get_User_AUthenticationLogByU_ID_DateRange, mapped to
        ''' the same operation description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse")>  _
        Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByU_ID_DateRangeResponse)
        
        ''' <summary>
        ''' This operation has no U_ID segment, so it is separate from the U_ID_DateRange operation
        ''' above, with its own request and response classes and its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_User_AUthenticationLogByDateRange(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest) As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse
        
        ''' <summary>
        ''' This is the task form of Get_User_AUthenticationLogByDateRange. A ServiceFault reply is
        ''' rethrown when it is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse")>  _
        Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_User_AUthenticationLogByDateRangeResponse)
        
        ''' <summary>
        ''' The aaAAA run in the name is used as it stands in the method, the message classes and
        ''' the Action. WCF needs all of these to agree exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaAAAAuditLogByDateRange(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse
        
        ''' <summary>
        ''' This is the awaitable twin of GetaaAAAAuditLogByDateRange and returns Task(Of
        ''' GetaaAAAAuditLogByDateRangeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse")>  _
        Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeResponse)
        
        ''' <summary>
        ''' It extends GetaaAAAAuditLogByDateRange with a User suffix and is a distinct operation
        ''' routed by its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaAAAAuditLogByDateRangeUser(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse
        
        ''' <summary>
        ''' This is the task form of GetaaAAAAuditLogByDateRangeUser and shares its Action and
        ''' ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserResponse)
        
        ''' <summary>
        ''' This is the longest variant in the aaAAA family, ending in UserTable. Each suffix
        ''' combination is its own operation, with separate message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse
        
        ''' <summary>
        ''' This is the awaitable variant of GetaaAAAAuditLogByDateRangeUserTable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeUserTableResponse)
        
        ''' <summary>
        ''' It ends in Table without User, which keeps it apart from the UserTable operation above.
        ''' The two differ only in that segment of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaAAAAuditLogByDateRangeTable(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest) As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse
        
        ''' <summary>
        ''' This is the task form of GetaaAAAAuditLogByDateRangeTable. Its result is the response
        ''' object that XmlSerializer built from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaAAAAuditLogByDateRangeTableResponse)
        
        ''' <summary>
        ''' It follows the same request/reply and fault pattern as the operations above, and its
        ''' fault Action ends in GetCycleDetailsServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCycleDetails(ByVal request As SylaNia.RS_Common.GetCycleDetailsRequest) As SylaNia.RS_Common.GetCycleDetailsResponse
        
        ''' <summary>
        ''' This is the non-blocking twin of GetCycleDetails and resolves to
        ''' GetCycleDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse")>  _
        Function GetCycleDetailsAsync(ByVal request As SylaNia.RS_Common.GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleDetailsResponse)
        
        ''' <summary>
        ''' This is a blocking call whose ReplyAction ends in UpdateCycleSequenceResponse. The proxy
        ''' returns only after that message arrives, or ends with a fault or a timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleSequenceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateCycleSequence(ByVal request As SylaNia.RS_Common.UpdateCycleSequenceRequest) As SylaNia.RS_Common.UpdateCycleSequenceResponse
        
        ''' <summary>
        ''' This is the task form of UpdateCycleSequence, with the same wire exchange as the
        ''' blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse")>  _
        Function UpdateCycleSequenceAsync(ByVal request As SylaNia.RS_Common.UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleSequenceResponse)
        
        ''' <summary>
        ''' GetCycle and GetCycleDetails are separate operations with separate message classes. The
        ''' service tells them apart only by the Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCycle(ByVal request As SylaNia.RS_Common.GetCycleRequest) As SylaNia.RS_Common.GetCycleResponse
        
        ''' <summary>
        ''' This is the awaitable variant of GetCycle. Awaiting it rethrows any fault that the call
        ''' reported.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse")>  _
        Function GetCycleAsync(ByVal request As SylaNia.RS_Common.GetCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCycleResponse)
        
        ''' <summary>
        ''' Its fault Action ends in UpdateCycleServiceFaultFault. The ServiceFault detail is read
        ''' with XmlSerializer because SupportFaults is set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateCycle(ByVal request As SylaNia.RS_Common.UpdateCycleRequest) As SylaNia.RS_Common.UpdateCycleResponse
        
        ''' <summary>
        ''' This is the task form of UpdateCycle and returns Task(Of UpdateCycleResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse")>  _
        Function UpdateCycleAsync(ByVal request As SylaNia.RS_Common.UpdateCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateCycleResponse)
        
        ''' <summary>
        ''' It is the plainest of the setting lookups, with its own GetSettingRequest and
        ''' GetSettingResponse classes and an Action that ends in GetSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSetting(ByVal request As SylaNia.RS_Common.GetSettingRequest) As SylaNia.RS_Common.GetSettingResponse
        
        ''' <summary>
        ''' This is the async twin of GetSetting and shares its Action and ReplyAction exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse")>  _
        Function GetSettingAsync(ByVal request As SylaNia.RS_Common.GetSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingResponse)
        
        ''' <summary>
        ''' Its Action ends in GetSettingBySettingName. It is distinct from GetSetting and
        ''' GetSettingByType even though all three share the GetSetting stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSettingBySettingName(ByVal request As SylaNia.RS_Common.GetSettingBySettingNameRequest) As SylaNia.RS_Common.GetSettingBySettingNameResponse
        
        ''' <summary>
        ''' This is the task form of GetSettingBySettingName and yields the response once the reply
        ''' has been read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse")>  _
        Function GetSettingBySettingNameAsync(ByVal request As SylaNia.RS_Common.GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingBySettingNameResponse)
        
        ''' <summary>
        ''' Unlike the other setting operations, this name carries an underscore after Get, and the
        ''' Action keeps it. Dropping the underscore would make the Action differ from the
        ''' service's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_SettingCategoryByType(ByVal request As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest) As SylaNia.RS_Common.Get_SettingCategoryByTypeResponse
        
        ''' <summary>
        ''' This is the awaitable variant of Get_SettingCategoryByType and is bound to the same
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse")>  _
        Function Get_SettingCategoryByTypeAsync(ByVal request As SylaNia.RS_Common.Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.Get_SettingCategoryByTypeResponse)
        
        ''' <summary>
        ''' It is separate from Get_SettingCategoryByType despite the similar name. It has its own
        ''' request and response classes and its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSettingByType(ByVal request As SylaNia.RS_Common.GetSettingByTypeRequest) As SylaNia.RS_Common.GetSettingByTypeResponse
        
        ''' <summary>
        ''' This is the task form of GetSettingByType. There is no cancellation token, so the
        ''' binding's timeouts bound the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse")>  _
        Function GetSettingByTypeAsync(ByVal request As SylaNia.RS_Common.GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingByTypeResponse)
        
        ''' <summary>
        ''' Its fault Action ends in GetSettingForEmailServiceFaultFault, with the same fault name
        ''' and namespace as every other blocking operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingForEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSettingForEmail(ByVal request As SylaNia.RS_Common.GetSettingForEmailRequest) As SylaNia.RS_Common.GetSettingForEmailResponse
        
        ''' <summary>
        ''' This is the non-blocking twin of GetSettingForEmail and returns Task(Of
        ''' GetSettingForEmailResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse")>  _
        Function GetSettingForEmailAsync(ByVal request As SylaNia.RS_Common.GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingForEmailResponse)
        
        ''' <summary>
        ''' It is a request/reply lookup like the other GetSetting operations. Its response is
        ''' deserialized by XmlSerializer into GetSettingOptionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingOptionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetSettingOption(ByVal request As SylaNia.RS_Common.GetSettingOptionRequest) As SylaNia.RS_Common.GetSettingOptionResponse
        
        ''' <summary>
        ''' This is the task form of GetSettingOption and shares its Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse")>  _
        Function GetSettingOptionAsync(ByVal request As SylaNia.RS_Common.GetSettingOptionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSettingOptionResponse)
        
        ''' <summary>
        ''' The UpdateSettingByType Action is distinct from the UpdateSetting Action that follows.
        ''' Each has its own request and response classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateSettingByType(ByVal request As SylaNia.RS_Common.UpdateSettingByTypeRequest) As SylaNia.RS_Common.UpdateSettingByTypeResponse
        
        ''' <summary>
        ''' This is the awaitable variant of UpdateSettingByType, and its exceptions surface when it
        ''' is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse")>  _
        Function UpdateSettingByTypeAsync(ByVal request As SylaNia.RS_Common.UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingByTypeResponse)
        
        ''' <summary>
        ''' This is a blocking call whose fault Action ends in UpdateSettingServiceFaultFault. A
        ''' ServiceFault reply arrives as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateSetting(ByVal request As SylaNia.RS_Common.UpdateSettingRequest) As SylaNia.RS_Common.UpdateSettingResponse
        
        ''' <summary>
        ''' This is the task form of UpdateSetting and shares its wire operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse")>  _
        Function UpdateSettingAsync(ByVal request As SylaNia.RS_Common.UpdateSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSettingResponse)
        
        ''' <summary>
        ''' SODEOD is used as it stands in the method name, the message classes and the Action. All
        ''' of these must stay in step for WCF to route the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSODEODServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateSODEOD(ByVal request As SylaNia.RS_Common.UpdateSODEODRequest) As SylaNia.RS_Common.UpdateSODEODResponse
        
        ''' <summary>
        ''' This is the async twin of UpdateSODEOD and returns Task(Of UpdateSODEODResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse")>  _
        Function UpdateSODEODAsync(ByVal request As SylaNia.RS_Common.UpdateSODEODRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateSODEODResponse)
        
        ''' <summary>
        ''' The value to be transformed travels in the SOAP body. The contract sets no
        ''' ProtectionLevel, so how the message is protected in transit is whatever the binding
        ''' configures.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/EncryptStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function EncryptString(ByVal request As SylaNia.RS_Common.EncryptStringRequest) As SylaNia.RS_Common.EncryptStringResponse
        
        ''' <summary>
        ''' This is the task form of EncryptString. Its result is the EncryptStringResponse that was
        ''' read from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse")>  _
        Function EncryptStringAsync(ByVal request As SylaNia.RS_Common.EncryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.EncryptStringResponse)
        
        ''' <summary>
        ''' It mirrors EncryptString with its own request and response classes and its own Action.
        ''' Like its counterpart, it sends its input in the message body under the binding's
        ''' protection settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/DecryptStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DecryptString(ByVal request As SylaNia.RS_Common.DecryptStringRequest) As SylaNia.RS_Common.DecryptStringResponse
        
        ''' <summary>
        ''' This is the awaitable variant of DecryptString, and a ServiceFault from the call is
        ''' rethrown when it is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse")>  _
        Function DecryptStringAsync(ByVal request As SylaNia.RS_Common.DecryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DecryptStringResponse)
        
        ''' <summary>
        ''' This name has no underscore and is distinct from Get_UserPermission above. WCF routes
        ''' the two by their different Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserItemPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetUserItemPermission(ByVal request As SylaNia.RS_Common.GetUserItemPermissionRequest) As SylaNia.RS_Common.GetUserItemPermissionResponse
        
        ''' <summary>
        ''' This is the task form of GetUserItemPermission. It shares the Action with its blocking
        ''' partner, so both map to the same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse")>  _
        Function GetUserItemPermissionAsync(ByVal request As SylaNia.RS_Common.GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetUserItemPermissionResponse)
        
    End Interface
    
End Namespace
