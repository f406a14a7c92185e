' Declares the client-side WCF contract for a remote settings service as one interface of 52
' operations, each exposed twice: a blocking method and a Task-returning method. The two methods
' of a pair carry the same Action and ReplyAction, so they send and receive identical SOAP
' messages. Every operation takes one request message object and returns one response message
' object, so all inputs and outputs live in those types rather than in method parameters. Each
' blocking method also declares that the service may answer with a ServiceFault detail, and that
' messages and faults are serialized with XmlSerializer; WCF applies those settings to the whole
' operation, async form included. The contract holds no state and imposes no order of calls.
Namespace RS_Setting
    
    ''' <summary>
    ''' ConfigurationName is the name that an endpoint's contract setting in the client
    ''' configuration must use to bind to this interface; it does not depend on the VB namespace. No
    ''' Namespace is given to the service contract, so WCF uses its default one, and every Action
    ''' below is that root followed by ISettingService and the operation name.
    ''' GeneratedCodeAttribute marks the interface as tool-produced, which code analysers use to
    ''' treat it differently from hand-written code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Setting.ISettingService")>  _
    Public Interface ISettingService
        
        ''' <summary>
        ''' Blocking form of the user-list operation: the calling thread waits until the reply
        ''' arrives or the binding's send timeout expires with a TimeoutException. A ServiceFault
        ''' sent by the service arrives as FaultException(Of ServiceFault) and leaves the channel
        ''' usable. Timeouts and other communication errors can leave the channel Faulted, after
        ''' which it has to be aborted and recreated before the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserList(ByVal request As SylaNia.RS_Setting.Get_UserListRequest) As SylaNia.RS_Setting.Get_UserListResponse
        
        ''' <summary>
        ''' WCF strips the Async suffix and pairs this method with Get_UserList because both carry
        ''' the same Action and ReplyAction, producing a single operation. The FaultContract and
        ''' XmlSerializerFormat attributes on the blocking method therefore govern this call as
        ''' well. Awaiting the Task rethrows the same exceptions the blocking call would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse")>  _
        Function Get_UserListAsync(ByVal request As SylaNia.RS_Setting.Get_UserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserListResponse)
        
        ''' <summary>
        ''' The service dispatches on the Action value and matches it exactly. If this string and
        ''' the service's operation drift apart, even only in letter case, the request is refused
        ''' with an action-not-supported fault and never reaches the operation. The same holds for
        ''' every Action in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserByUserID(ByVal request As SylaNia.RS_Setting.Get_UserByUserIDRequest) As SylaNia.RS_Setting.Get_UserByUserIDResponse
        
        ''' <summary>
        ''' Because the pair shares its messages, switching a caller between Get_UserByUserID and
        ''' this method changes only how the caller waits, not what is sent. Several Task calls may
        ''' be in flight on one channel at the same time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse")>  _
        Function Get_UserByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserByUserIDResponse)
        
        ''' <summary>
        ''' Request and response are single message objects, so any extra input or output is added
        ''' as a member of Update_UserRequest or Update_UserResponse, not as a new parameter here.
        ''' Under XmlSerializer those types need public parameterless constructors and public
        ''' read/write members; otherwise WCF cannot build the serializer and the channel factory
        ''' fails when the contract is loaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User(ByVal request As SylaNia.RS_Setting.Update_UserRequest) As SylaNia.RS_Setting.Update_UserResponse
        
        ''' <summary>
        ''' No IsOneWay setting appears on this operation or any other, so the update is
        ''' request-reply. The Task completes only after the service's response message arrives,
        ''' even when the caller reads nothing from Update_UserResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse")>  _
        Function Update_UserAsync(ByVal request As SylaNia.RS_Setting.Update_UserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserResponse)
        
        ''' <summary>
        ''' FaultContract names ServiceFault with an explicit Name and Namespace, and these fix the
        ''' XML element expected inside the fault detail. If the service's fault type serializes
        ''' under another name or namespace, the client cannot match it, and the failure arrives as
        ''' a plain FaultException with no typed Detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserSessionsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserSessions(ByVal request As SylaNia.RS_Setting.Get_UserSessionsRequest) As SylaNia.RS_Setting.Get_UserSessionsResponse
        
        ''' <summary>
        ''' Sends the same message on the wire as Get_UserSessions. Use this form where blocking the
        ''' calling thread for the round trip is not acceptable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse")>  _
        Function Get_UserSessionsAsync(ByVal request As SylaNia.RS_Setting.Get_UserSessionsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserSessionsResponse)
        
        ''' <summary>
        ''' The fault message carries its own Action, built from the operation name followed by
        ''' ServiceFaultFault. The client uses that Action, together with the detail type, to map an
        ''' error reply for RemoveUserSession onto FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/RemoveUserSessionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RemoveUserSession(ByVal request As SylaNia.RS_Setting.RemoveUserSessionRequest) As SylaNia.RS_Setting.RemoveUserSessionResponse
        
        ''' <summary>
        ''' An unobserved Task from this call hides any fault it ends with, so callers should await
        ''' it or attach a continuation that reads its exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse")>  _
        Function RemoveUserSessionAsync(ByVal request As SylaNia.RS_Setting.RemoveUserSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.RemoveUserSessionResponse)
        
        ''' <summary>
        ''' SupportFaults:=True sends the ServiceFault detail through XmlSerializer as well. Without
        ''' it, WCF would serialize faults with DataContractSerializer while the request and
        ''' response use XmlSerializer, and the two ends could disagree on the XML shape of the
        ''' detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRoleList(ByVal request As SylaNia.RS_Setting.Get_UserRoleListRequest) As SylaNia.RS_Setting.Get_UserRoleListResponse
        
        ''' <summary>
        ''' Pairing with Get_UserRoleList depends both on the shared Action and on the method name
        ''' minus Async. Renaming only one of the two methods splits them into separate operations
        ''' that claim the same Action, and WCF rejects the contract when it is loaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse")>  _
        Function Get_UserRoleListAsync(ByVal request As SylaNia.RS_Setting.Get_UserRoleListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleListResponse)
        
        ''' <summary>
        ''' Only ServiceFault is declared for this lookup. Any other error the service reports comes
        ''' back as a non-generic FaultException, which a catch for FaultException(Of ServiceFault)
        ''' alone will not see.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRoleByRoleID(ByVal request As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest) As SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' Pairing also needs matching message types: this method takes the same request type as
        ''' Get_UserRoleByRoleID and returns a Task of the same response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse")>  _
        Function Get_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' Nothing marks the operation one-way, so a normal return means the service produced a
        ''' reply. If a failure occurs before the reply arrives, the caller cannot tell whether the
        ''' update was applied, and a retry after a timeout may send it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRoleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserRole(ByVal request As SylaNia.RS_Setting.Update_UserRoleRequest) As SylaNia.RS_Setting.Update_UserRoleResponse
        
        ''' <summary>
        ''' On a timeout or a fault, the Task ends faulted, not cancelled. The method takes no
        ''' cancellation token, so a call in flight can only be abandoned by the caller, not
        ''' stopped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse")>  _
        Function Update_UserRoleAsync(ByVal request As SylaNia.RS_Setting.Update_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRoleResponse)
        
        ''' <summary>
        ''' Inputs belong in the Get_User_RolePermissionByRoleIDRequest object, not in arguments to
        ''' this method. WCF serializes that whole object as the message body, so callers fill in
        ''' the object before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_RolePermissionByRoleID(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest) As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse")>  _
        Function Get_User_RolePermissionByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByRoleIDResponse)
        
        ''' <summary>
        ''' Every blocking method in this interface carries the same three attributes:
        ''' OperationContract with Action and ReplyAction, FaultContract for ServiceFault, and
        ''' XmlSerializerFormat with fault support. A new operation added here needs all three to
        ''' behave like its neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_RolePermissionByItemID(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest) As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse
        
        ''' <summary>
        ''' The Task-based form suits callers whose thread must stay responsive; the exchange on the
        ''' wire is the one declared for Get_User_RolePermissionByItemID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse")>  _
        Function Get_User_RolePermissionByItemIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_RolePermissionByItemIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_RolePermissionByItemIDResponse)
        
        ''' <summary>
        ''' No SessionMode is set on the contract, so the default Allowed applies and the binding
        ''' decides whether calls share a session. Nothing in this interface ties this update to the
        ''' permission reads above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_RolePermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_RolePermission(ByVal request As SylaNia.RS_Setting.Update_User_RolePermissionRequest) As SylaNia.RS_Setting.Update_User_RolePermissionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse")>  _
        Function Update_User_RolePermissionAsync(ByVal request As SylaNia.RS_Setting.Update_User_RolePermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_RolePermissionResponse)
        
        ''' <summary>
        ''' The client expects exactly Get_User_UserFundGrpByIDResponse under the declared
        ''' ReplyAction. XmlSerializer reads the reply into that type's members, and it skips
        ''' elements the type does not declare, so data the service adds is dropped until the type
        ''' is extended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrpByID(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse")>  _
        Function Get_User_UserFundGrpByIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByIDResponse)
        
        ''' <summary>
        ''' The name used on the wire is the one inside Action, not the VB method name. A VB rename
        ''' that keeps the Action leaves the wire contract unchanged, provided the Async twin is
        ''' renamed to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrpByID_FundGrp(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse")>  _
        Function Get_User_UserFundGrpByID_FundGrpAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse)
        
        ''' <summary>
        ''' FaultException derives from CommunicationException. A catch for FaultException(Of
        ''' ServiceFault) must therefore come before any catch for CommunicationException, or the
        ''' general handler takes service faults as transport errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserFundGrp(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpRequest) As SylaNia.RS_Setting.Get_User_UserFundGrpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse")>  _
        Function Get_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' Request-reply update: the blocking method returns only once the
        ''' Update_User_UserFundGrpResponse has been received and deserialized, whether or not the
        ''' caller reads it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_UserFundGrp(ByVal request As SylaNia.RS_Setting.Update_User_UserFundGrpRequest) As SylaNia.RS_Setting.Update_User_UserFundGrpResponse
        
        ''' <summary>
        ''' Awaiting completes after the same reply. On failure, the Task ends faulted with the
        ''' exception that Update_User_UserFundGrp would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse")>  _
        Function Update_User_UserFundGrpAsync(ByVal request As SylaNia.RS_Setting.Update_User_UserFundGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserFundGrpResponse)
        
        ''' <summary>
        ''' This operation and Get_User_UserRoleByUserID differ on the wire only in their Action and
        ''' message types, and the service tells them apart by Action. Copying one declaration to
        ''' make another therefore means changing every string and type name in it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserRoleByRoleID(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest) As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse")>  _
        Function Get_User_UserRoleByRoleIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByRoleIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByRoleIDResponse)
        
        ''' <summary>
        ''' The Action, the ReplyAction and the fault Action each repeat the operation name. All
        ''' three must stay consistent with the service whenever anything about this operation
        ''' changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_UserRoleByUserID(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest) As SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse")>  _
        Function Get_User_UserRoleByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_User_UserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_UserRoleByUserIDResponse)
        
        ''' <summary>
        ''' Declaring ServiceFault here means a declared fault for this update reaches the caller
        ''' with its detail object in FaultException(Of ServiceFault).Detail, which is where any
        ''' information the service attaches can be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserRoleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_UserRole(ByVal request As SylaNia.RS_Setting.Update_User_UserRoleRequest) As SylaNia.RS_Setting.Update_User_UserRoleResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse")>  _
        Function Update_User_UserRoleAsync(ByVal request As SylaNia.RS_Setting.Update_User_UserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_UserRoleResponse)
        
        ''' <summary>
        ''' Get_User_DashBoardByID_Type and Get_User_DashBoardByID_Item are separate operations with
        ''' separate request types. The suffix is part of the Action, so neither can be reached
        ''' through the other's message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_DashBoardByID_Type(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest) As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse
        
        ''' <summary>
        ''' After an await, code resumes according to the caller's synchronization context. Code
        ''' that follows the await and touches shared state must allow for that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse")>  _
        Function Get_User_DashBoardByID_TypeAsync(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_TypeResponse)
        
        ''' <summary>
        ''' XmlSerializerFormat is applied to each operation, not to the interface, so only the
        ''' methods that carry it use XmlSerializer. An operation added without the attribute would
        ''' fall back to DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_DashBoardByID_Item(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest) As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse
        
        ''' <summary>
        ''' Like every Task-returning method in this interface, this one carries only
        ''' OperationContract; its fault and format settings come from Get_User_DashBoardByID_Item
        ''' through the shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse")>  _
        Function Get_User_DashBoardByID_ItemAsync(ByVal request As SylaNia.RS_Setting.Get_User_DashBoardByID_ItemRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_DashBoardByID_ItemResponse)
        
        ''' <summary>
        ''' A blocking update holds the calling thread for the full round trip, bounded by the
        ''' binding's send timeout. If that timeout expires, the caller does not know the outcome on
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_DashBoardServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_User_DashBoard(ByVal request As SylaNia.RS_Setting.Update_User_DashBoardRequest) As SylaNia.RS_Setting.Update_User_DashBoardResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse")>  _
        Function Update_User_DashBoardAsync(ByVal request As SylaNia.RS_Setting.Update_User_DashBoardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_User_DashBoardResponse)
        
        ''' <summary>
        ''' Get_UserPermission and GetUserItemPermission near the end are distinct operations with
        ''' distinct Actions and message types. Choosing between them means choosing which request
        ''' and response shape the caller works with.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPermission(ByVal request As SylaNia.RS_Setting.Get_UserPermissionRequest) As SylaNia.RS_Setting.Get_UserPermissionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse")>  _
        Function Get_UserPermissionAsync(ByVal request As SylaNia.RS_Setting.Get_UserPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPermissionResponse)
        
        ''' <summary>
        ''' This operation and Get_UserPasswordHstByUserIDAll are separate operations. The All
        ''' suffix is part of the Action, so the service dispatches the two independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserID(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest) As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse")>  _
        Function Get_UserPasswordHstByUserIDAsync(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDResponse)
        
        ''' <summary>
        ''' Request and response types come in one pair per operation, named after it. A signature
        ''' change on the service means replacing both types and the Action strings here together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserPasswordHstByUserIDAll(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest) As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse")>  _
        Function Get_UserPasswordHstByUserIDAllAsync(ByVal request As SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserPasswordHstByUserIDAllResponse)
        
        ''' <summary>
        ''' Updates follow the same request-reply shape as the reads: a normal return carries an
        ''' Update_UserPasswordHstResponse, and ServiceFault is the only typed error path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserPasswordHstServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserPasswordHst(ByVal request As SylaNia.RS_Setting.Update_UserPasswordHstRequest) As SylaNia.RS_Setting.Update_UserPasswordHstResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse")>  _
        Function Update_UserPasswordHstAsync(ByVal request As SylaNia.RS_Setting.Update_UserPasswordHstRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserPasswordHstResponse)
        
        ''' <summary>
        ''' Operation names in this interface do not share one prefix style (Get_ versus Get). Each
        ''' Action copies its name exactly, and the service matches on the Action, not on any naming
        ''' rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_UserRestrictedPassword(ByVal request As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest) As SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse")>  _
        Function Get_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Setting.Get_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' Inputs for GetRSTPasswordByName travel inside its request object. This interface places
        ''' no constraint on their values, so empty or unexpected values reach the service, and its
        ''' reply or a ServiceFault decides the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetRSTPasswordByNameServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSTPasswordByName(ByVal request As SylaNia.RS_Setting.GetRSTPasswordByNameRequest) As SylaNia.RS_Setting.GetRSTPasswordByNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse")>  _
        Function GetRSTPasswordByNameAsync(ByVal request As SylaNia.RS_Setting.GetRSTPasswordByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRSTPasswordByNameResponse)
        
        ''' <summary>
        ''' A FaultException(Of ServiceFault) from this update means the service answered with an
        ''' error message instead of a normal reply, so the request did reach the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserRestrictedPassword(ByVal request As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest) As SylaNia.RS_Setting.Update_UserRestrictedPasswordResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse")>  _
        Function Update_UserRestrictedPasswordAsync(ByVal request As SylaNia.RS_Setting.Update_UserRestrictedPasswordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserRestrictedPasswordResponse)
        
        ''' <summary>
        ''' The Task form below lets a caller write the log entry without blocking. Because the
        ''' operation is request-reply, that Task still has to be observed for faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_UserAuthenticationLog(ByVal request As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest) As SylaNia.RS_Setting.Update_UserAuthenticationLogResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse")>  _
        Function Update_UserAuthenticationLogAsync(ByVal request As SylaNia.RS_Setting.Update_UserAuthenticationLogRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Update_UserAuthenticationLogResponse)
        
        ''' <summary>
        ''' This Action spells Authentication with a lower-case u, while the two date-range
        ''' operations that follow use AUthentication. Action matching is exact and case-sensitive,
        ''' so each string has to stay spelled as the service spells it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse
        
        ''' <summary>
        ''' Shares the lower-case spelling of its blocking twin. Both Action strings in a pair have
        ''' to change together, or the pair splits into two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse")>  _
        Function Get_User_AuthenticationLogByU_ID_Event_TypeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse)
        
        ''' <summary>
        ''' Any date inputs travel as members of the request object, serialized by XmlSerializer. If
        ''' those are DateTime members, their Kind (local, UTC or unspecified) decides how the
        ''' written time carries its offset, which changes what the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse
        
        ''' <summary>
        ''' Uses the same AUthentication spelling as the blocking method above, so the two stay
        ''' paired as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse")>  _
        Function Get_User_AUthenticationLogByU_ID_DateRangeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse)
        
        ''' <summary>
        ''' Differs from the operation above, as far as this interface shows, only in name, Action
        ''' and message types. The filters that apply are set by the members of its request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_User_AUthenticationLogByDateRange(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest) As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse")>  _
        Function Get_User_AUthenticationLogByDateRangeAsync(ByVal request As SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse)
        
        ''' <summary>
        ''' Four operations starting with GetaaAAAAuditLogByDateRange follow, each with its own
        ''' Action. The name is used verbatim in every Action string and must stay exactly so for
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRange(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeResponse")>  _
        Function GetaaAAAAuditLogByDateRangeAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeResponse)
        
        ''' <summary>
        ''' The User and Table suffixes on this and the next two operations are part of each Action,
        ''' so the four audit-log operations are fully separate on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeUser(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserResponse)
        
        ''' <summary>
        ''' A large reply can exceed the binding's maximum received message size. In that case the
        ''' call fails with a communication error on the client, not with a ServiceFault, and the
        ''' channel may need to be recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeUserTable(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeUserTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeUserTableAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeUserTableResponse)
        
        ''' <summary>
        ''' Like the other audit-log operations, it returns a single response object whose contents
        ''' depend entirely on the service's reply; no paging appears in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAAAuditLogByDateRangeTable(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest) As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaAAAAuditLogByDateRangeTableResponse")>  _
        Function GetaaAAAAuditLogByDateRangeTableAsync(ByVal request As SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaAAAAuditLogByDateRangeTableResponse)
        
        ''' <summary>
        ''' GetCycleDetails, UpdateCycleSequence, GetCycle and UpdateCycle are four independent
        ''' operations. Each has its own Action and message pair, and none of them shares state
        ''' through this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycleDetails(ByVal request As SylaNia.RS_Setting.GetCycleDetailsRequest) As SylaNia.RS_Setting.GetCycleDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse")>  _
        Function GetCycleDetailsAsync(ByVal request As SylaNia.RS_Setting.GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleDetailsResponse)
        
        ''' <summary>
        ''' Because the contract holds no state, nothing here requires GetCycleDetails or GetCycle
        ''' to be called before this update. Any such order is kept by callers and the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleSequenceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCycleSequence(ByVal request As SylaNia.RS_Setting.UpdateCycleSequenceRequest) As SylaNia.RS_Setting.UpdateCycleSequenceResponse
        
        ''' <summary>
        ''' Faults and timeouts for UpdateCycleSequence surface when the returned Task is awaited,
        ''' not when this method hands the Task back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse")>  _
        Function UpdateCycleSequenceAsync(ByVal request As SylaNia.RS_Setting.UpdateCycleSequenceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleSequenceResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCycle(ByVal request As SylaNia.RS_Setting.GetCycleRequest) As SylaNia.RS_Setting.GetCycleResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse")>  _
        Function GetCycleAsync(ByVal request As SylaNia.RS_Setting.GetCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCycleResponse)
        
        ''' <summary>
        ''' Retrying after a TimeoutException resends the whole request. Whether a repeated
        ''' UpdateCycle is harmless is decided by the service, not by this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCycle(ByVal request As SylaNia.RS_Setting.UpdateCycleRequest) As SylaNia.RS_Setting.UpdateCycleResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse")>  _
        Function UpdateCycleAsync(ByVal request As SylaNia.RS_Setting.UpdateCycleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateCycleResponse)
        
        ''' <summary>
        ''' GetSetting, GetSettingBySettingName, Get_SettingCategoryByType, GetSettingByType,
        ''' GetSettingForEmail and GetSettingOption are six distinct operations, each identified
        ''' only by its own Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSetting(ByVal request As SylaNia.RS_Setting.GetSettingRequest) As SylaNia.RS_Setting.GetSettingResponse
        
        ''' <summary>
        ''' GetSettingAsync sends the same messages as GetSetting. Several such calls may run
        ''' concurrently on one channel, each completing its own Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse")>  _
        Function GetSettingAsync(ByVal request As SylaNia.RS_Setting.GetSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingResponse)
        
        ''' <summary>
        ''' Whatever values GetSettingBySettingNameRequest holds, empty ones included, are sent
        ''' unchanged. This interface does no validation, so an unknown name is answered by the
        ''' service, either with its response or with a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingNameServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingBySettingName(ByVal request As SylaNia.RS_Setting.GetSettingBySettingNameRequest) As SylaNia.RS_Setting.GetSettingBySettingNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse")>  _
        Function GetSettingBySettingNameAsync(ByVal request As SylaNia.RS_Setting.GetSettingBySettingNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingBySettingNameResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_SettingCategoryByType(ByVal request As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest) As SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse")>  _
        Function Get_SettingCategoryByTypeAsync(ByVal request As SylaNia.RS_Setting.Get_SettingCategoryByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.Get_SettingCategoryByTypeResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingByType(ByVal request As SylaNia.RS_Setting.GetSettingByTypeRequest) As SylaNia.RS_Setting.GetSettingByTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse")>  _
        Function GetSettingByTypeAsync(ByVal request As SylaNia.RS_Setting.GetSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingByTypeResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingForEmailServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingForEmail(ByVal request As SylaNia.RS_Setting.GetSettingForEmailRequest) As SylaNia.RS_Setting.GetSettingForEmailResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse")>  _
        Function GetSettingForEmailAsync(ByVal request As SylaNia.RS_Setting.GetSettingForEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingForEmailResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingOptionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettingOption(ByVal request As SylaNia.RS_Setting.GetSettingOptionRequest) As SylaNia.RS_Setting.GetSettingOptionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse")>  _
        Function GetSettingOptionAsync(ByVal request As SylaNia.RS_Setting.GetSettingOptionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSettingOptionResponse)
        
        ''' <summary>
        ''' UpdateSettingByType and UpdateSetting are separate operations. On the client side,
        ''' picking one over the other changes only the Action and the request type that are sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettingByType(ByVal request As SylaNia.RS_Setting.UpdateSettingByTypeRequest) As SylaNia.RS_Setting.UpdateSettingByTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse")>  _
        Function UpdateSettingByTypeAsync(ByVal request As SylaNia.RS_Setting.UpdateSettingByTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingByTypeResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSetting(ByVal request As SylaNia.RS_Setting.UpdateSettingRequest) As SylaNia.RS_Setting.UpdateSettingResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse")>  _
        Function UpdateSettingAsync(ByVal request As SylaNia.RS_Setting.UpdateSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSettingResponse)
        
        ''' <summary>
        ''' The name is kept verbatim in the Action and in the message types. The call is
        ''' request-reply like the others, so both forms complete only after the service has replied
        ''' or the call has failed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSODEODServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSODEOD(ByVal request As SylaNia.RS_Setting.UpdateSODEODRequest) As SylaNia.RS_Setting.UpdateSODEODResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse")>  _
        Function UpdateSODEODAsync(ByVal request As SylaNia.RS_Setting.UpdateSODEODRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSODEODResponse)
        
        ''' <summary>
        ''' The transformation happens on the service, not locally: the input travels in
        ''' EncryptStringRequest and the result comes back in EncryptStringResponse. Each call
        ''' therefore costs a network round trip and fails with the usual WCF exceptions when the
        ''' service cannot be reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/EncryptStringServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EncryptString(ByVal request As SylaNia.RS_Setting.EncryptStringRequest) As SylaNia.RS_Setting.EncryptStringResponse
        
        ''' <summary>
        ''' EncryptStringAsync sends the same message as EncryptString; the result is read from the
        ''' response object once the Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse")>  _
        Function EncryptStringAsync(ByVal request As SylaNia.RS_Setting.EncryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.EncryptStringResponse)
        
        ''' <summary>
        ''' Counterpart call to EncryptString, with its own Action and message types; both are plain
        ''' request-reply operations that carry the same ServiceFault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/DecryptStringServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DecryptString(ByVal request As SylaNia.RS_Setting.DecryptStringRequest) As SylaNia.RS_Setting.DecryptStringResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse")>  _
        Function DecryptStringAsync(ByVal request As SylaNia.RS_Setting.DecryptStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DecryptStringResponse)
        
        ''' <summary>
        ''' This is the last operation of the contract. An operation added after it follows the same
        ''' pattern: a blocking method with the three attributes, plus a Task twin that carries only
        ''' OperationContract with the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserItemPermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserItemPermission(ByVal request As SylaNia.RS_Setting.GetUserItemPermissionRequest) As SylaNia.RS_Setting.GetUserItemPermissionResponse
        
        ''' <summary>
        ''' Awaitable form of GetUserItemPermission; as with every pair here, the shared Action
        ''' makes WCF describe both methods as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse")>  _
        Function GetUserItemPermissionAsync(ByVal request As SylaNia.RS_Setting.GetUserItemPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserItemPermissionResponse)
        
    End Interface
    
End Namespace
