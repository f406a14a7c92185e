' Declares the client-side WCF contract for a remote security service: a proxy or channel built on
' this interface turns each call into a SOAP request whose action header names the operation, and
' it matches the reply by its reply action. Each operation appears twice, as a blocking method and
' as a Task-returning method with the same Action and ReplyAction, so callers can pick either
' style for one exchange. Only the blocking declarations list ServiceFault as the typed fault and
' switch messages and faults to XmlSerializer. Apart from two parameterless calls that return an
' Integer and a Date, each operation sends one request object and receives one response object.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' The ConfigurationName string, not the interface name, is what a client endpoint's contract
    ''' setting must match. Renaming the interface leaves configuration lookup intact, but editing
    ''' this string requires the same change in every endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.ISecurityService")>  _
    Public Interface ISecurityService
        
        ''' <summary>
        ''' Action and ReplyAction must equal the service's values exactly, or the service rejects
        ''' the message as an unknown action. FaultContract lets a ServiceFault detail reach the
        ''' caller as FaultException(Of ServiceFault) instead of an untyped fault, and its Name and
        ''' Namespace must match the service's fault element. SupportFaults True makes XmlSerializer
        ''' read that fault detail as well as the normal reply. The Integer comes back directly,
        ''' with no wrapper type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        ''' <summary>
        ''' Task-based partner of GetAuthenticationPeriod that uses the same Action and ReplyAction,
        ''' so both send an identical request. Awaiting the Task gives the same Integer without
        ''' blocking the calling thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse")>  _
        Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Takes no arguments and returns a Date read from the reply body. XmlSerializer maps Date
        ''' to xs:dateTime, so whatever offset or kind the caller sees depends on the text the
        ''' service writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        ''' <summary>
        ''' Awaitable form of GetServerTime. It shares that method's action pair, so either form can
        ''' be swapped for the other without touching the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse")>  _
        Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' From here on, each operation wraps its inputs in a single request object and its outputs
        ''' in a response object, so adding a field means changing those types, not this signature.
        ''' The fault and serializer rules are the same as for GetAuthenticationPeriod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSession(ByVal request As UpdateSessionRequest) As UpdateSessionResponse
        
        ''' <summary>
        ''' Task-based form of UpdateSession, sending the same UpdateSessionRequest under the same
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse")>  _
        Function UpdateSessionAsync(ByVal request As UpdateSessionRequest) As System.Threading.Tasks.Task(Of UpdateSessionResponse)
        
        ''' <summary>
        ''' Sends an AuthenticationRequest and returns an AuthenticationResponse. If the service
        ''' raises a declared fault, the caller receives FaultException(Of ServiceFault) rather than
        ''' a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As AuthenticationRequest) As AuthenticationResponse
        
        ''' <summary>
        ''' Awaitable partner of Authentication; when the awaited call fails, the fault is rethrown
        ''' at the await point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse")>  _
        Function AuthenticationAsync(ByVal request As AuthenticationRequest) As System.Threading.Tasks.Task(Of AuthenticationResponse)
        
        ''' <summary>
        ''' Exchanges a GetUserFormPermissionRequest for a GetUserFormPermissionResponse under its
        ''' own action pair. XmlSerializer formats both messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As GetUserFormPermissionRequest) As GetUserFormPermissionResponse
        
        ''' <summary>
        ''' Asynchronous form of GetUserFormPermission with an identical action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse")>  _
        Function GetUserFormPermissionAsync(ByVal request As GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of GetUserFormPermissionResponse)
        
        ''' <summary>
        ''' Request/response call for GetClientAppVersion. The response type decides which fields
        ''' the caller can read back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetClientAppVersionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientAppVersion(ByVal request As GetClientAppVersionRequest) As GetClientAppVersionResponse
        
        ''' <summary>
        ''' Awaitable form of GetClientAppVersion, which shares its action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse")>  _
        Function GetClientAppVersionAsync(ByVal request As GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of GetClientAppVersionResponse)
        
        ''' <summary>
        ''' Request/response call for GetServerName, declaring the same ServiceFault contract as the
        ''' other blocking operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerName(ByVal request As GetServerNameRequest) As GetServerNameResponse
        
        ''' <summary>
        ''' Task-based form of GetServerName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse")>  _
        Function GetServerNameAsync(ByVal request As GetServerNameRequest) As System.Threading.Tasks.Task(Of GetServerNameResponse)
        
        ''' <summary>
        ''' Request/response call for GetServerLocal. Its fault action is built from the operation
        ''' name plus ServiceFaultFault, like every other fault action here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerLocalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerLocal(ByVal request As GetServerLocalRequest) As GetServerLocalResponse
        
        ''' <summary>
        ''' Awaitable form of GetServerLocal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse")>  _
        Function GetServerLocalAsync(ByVal request As GetServerLocalRequest) As System.Threading.Tasks.Task(Of GetServerLocalResponse)
        
        ''' <summary>
        ''' Request/response call for GetDomain, using the same fault and XmlSerializer settings as
        ''' the other blocking methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomain(ByVal request As GetDomainRequest) As GetDomainResponse
        
        ''' <summary>
        ''' Task-based form of GetDomain, sharing its action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse")>  _
        Function GetDomainAsync(ByVal request As GetDomainRequest) As System.Threading.Tasks.Task(Of GetDomainResponse)
        
        ''' <summary>
        ''' Request/response call for GetRoleSource. A change to its Action string must be matched
        ''' on the asynchronous declaration below, or the two would no longer describe the same
        ''' exchange.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetRoleSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleSource(ByVal request As GetRoleSourceRequest) As GetRoleSourceResponse
        
        ''' <summary>
        ''' Awaitable form of GetRoleSource.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse")>  _
        Function GetRoleSourceAsync(ByVal request As GetRoleSourceRequest) As System.Threading.Tasks.Task(Of GetRoleSourceResponse)
        
        ''' <summary>
        ''' Request/response call for ValidateOnePortfolioUser. Any outcome the service reports
        ''' through the declared fault arrives as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateOnePortfolioUser(ByVal request As ValidateOnePortfolioUserRequest) As ValidateOnePortfolioUserResponse
        
        ''' <summary>
        ''' Task-based form of ValidateOnePortfolioUser, sharing its action pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse")>  _
        Function ValidateOnePortfolioUserAsync(ByVal request As ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of ValidateOnePortfolioUserResponse)
        
        ''' <summary>
        ''' Request/response call for UpdateUserRole. It returns a response object even when the
        ''' caller only needs to know that the call finished.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As UpdateUserRoleRequest) As UpdateUserRoleResponse
        
        ''' <summary>
        ''' Awaitable form of UpdateUserRole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse")>  _
        Function UpdateUserRoleAsync(ByVal request As UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of UpdateUserRoleResponse)
        
        ''' <summary>
        ''' Request/response call for DelUserRoleByUserID, which uses the same fault contract, Name
        ''' and Namespace as every other blocking operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelUserRoleByUserID(ByVal request As DelUserRoleByUserIDRequest) As DelUserRoleByUserIDResponse
        
        ''' <summary>
        ''' Task-based form of DelUserRoleByUserID. It is the last pair in the contract, so any
        ''' operation the service adds needs a new blocking and asynchronous declaration here with
        ''' matching actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse")>  _
        Function DelUserRoleByUserIDAsync(ByVal request As DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of DelUserRoleByUserIDResponse)
        
    End Interface
    
End Namespace
