' Declares the WCF service contract through which the program calls a remote security service,
' covering operations such as GetServerTime, Authentication, GetUserFormPermission and
' UpdateUserRole. Each operation appears twice: as a blocking method and as a Task-returning Async
' method bound to the same Action and ReplyAction, so both send the same SOAP message and a caller
' can pick either style. A WCF proxy built over this interface turns each call into a request and
' reply. The interface holds no state and sets no required order between calls.
Namespace RS_Common
    
    ''' <summary>
    ''' ConfigurationName is the string that an endpoint's contract setting in the application
    ''' configuration must match. Renaming or moving the interface leaves that binding intact, but
    ''' changing this string means updating every configuration entry that names it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Common.ISecurityService")>  _
    Public Interface ISecurityService
        
        ''' <summary>
        ''' The blocking variant carries the fault and format settings. XmlSerializerFormat makes
        ''' the message body use XmlSerializer rather than DataContractSerializer, and SupportFaults
        ''' lets it also read fault details, so a ServiceFault sent by the service arrives as
        ''' FaultException(Of ServiceFault). The fault's Name and Namespace must match what the
        ''' service emits, or the client sees only a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        ''' <summary>
        ''' The Task-returning twin shares the Action and ReplyAction above, so it describes the
        ''' same wire message as GetAuthenticationPeriod rather than a second operation. Awaiting it
        ''' yields the same Integer, or raises the same fault the blocking call would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse")>  _
        Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' XmlSerializer sets the Kind of the returned Date from the time-zone information in the
        ''' message, if any. Callers comparing it with local time should check Kind rather than
        ''' assume it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        ''' <summary>
        ''' Like every Async member here, it starts the call and returns at once. Faults and
        ''' transport errors appear only when the task is awaited or its Result is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse")>  _
        Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' From here on, each operation takes one request object and returns one response object
        ''' instead of plain parameters and values. Adding data to an exchange therefore means
        ''' changing those types while the method signature stays fixed. The fault and serializer
        ''' settings work as described for GetAuthenticationPeriod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSession(ByVal request As UpdateSessionRequest) As UpdateSessionResponse
        
        ''' <summary>
        ''' Shares UpdateSession's Action and ReplyAction. If either method's strings are edited,
        ''' the other must be changed to match, or the two stop describing the same message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse")>  _
        Function UpdateSessionAsync(ByVal request As UpdateSessionRequest) As System.Threading.Tasks.Task(Of UpdateSessionResponse)
        
        ''' <summary>
        ''' A ServiceFault raised during authentication reaches the caller as FaultException(Of
        ''' ServiceFault). That type derives from CommunicationException, so a Catch for
        ''' CommunicationException placed before it would also swallow the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As AuthenticationRequest) As AuthenticationResponse
        
        ''' <summary>
        ''' Async form of Authentication. A fault is delivered through the returned task, so a
        ''' caller that never awaits it never sees a failed authentication.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse")>  _
        Function AuthenticationAsync(ByVal request As AuthenticationRequest) As System.Threading.Tasks.Task(Of AuthenticationResponse)
        
        ''' <summary>
        ''' Action strings are what route each message to its operation on the service. Every pair
        ''' in this interface has its own, and no two different operations may share one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As GetUserFormPermissionRequest) As GetUserFormPermissionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse")>  _
        Function GetUserFormPermissionAsync(ByVal request As GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of GetUserFormPermissionResponse)
        
        ''' <summary>
        ''' Follows the same request and response pattern. The blocking form is the one that
        ''' declares the ServiceFault contract, so typed fault handling depends on that declaration
        ''' remaining on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetClientAppVersionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientAppVersion(ByVal request As GetClientAppVersionRequest) As GetClientAppVersionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse")>  _
        Function GetClientAppVersionAsync(ByVal request As GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of GetClientAppVersionResponse)
        
        ''' <summary>
        ''' GetServerName, GetServerLocal, GetDomain and GetRoleSource differ only in their Action
        ''' strings and message types. Each still needs its own request object even when the caller
        ''' has nothing to send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerName(ByVal request As GetServerNameRequest) As GetServerNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse")>  _
        Function GetServerNameAsync(ByVal request As GetServerNameRequest) As System.Threading.Tasks.Task(Of GetServerNameResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerLocalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerLocal(ByVal request As GetServerLocalRequest) As GetServerLocalResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse")>  _
        Function GetServerLocalAsync(ByVal request As GetServerLocalRequest) As System.Threading.Tasks.Task(Of GetServerLocalResponse)
        
        ''' <summary>
        ''' The FaultContract Namespace must match the namespace the service uses for ServiceFault.
        ''' If the service changes it, every FaultContractAttribute in this interface needs the same
        ''' edit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomain(ByVal request As GetDomainRequest) As GetDomainResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse")>  _
        Function GetDomainAsync(ByVal request As GetDomainRequest) As System.Threading.Tasks.Task(Of GetDomainResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetRoleSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleSource(ByVal request As GetRoleSourceRequest) As GetRoleSourceResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse")>  _
        Function GetRoleSourceAsync(ByVal request As GetRoleSourceRequest) As System.Threading.Tasks.Task(Of GetRoleSourceResponse)
        
        ''' <summary>
        ''' Follows the same pattern of one request type, one response type and a typed
        ''' ServiceFault. The async twin below relies on the matching Action to be treated as the
        ''' same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateOnePortfolioUser(ByVal request As ValidateOnePortfolioUserRequest) As ValidateOnePortfolioUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse")>  _
        Function ValidateOnePortfolioUserAsync(ByVal request As ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of ValidateOnePortfolioUserResponse)
        
        ''' <summary>
        ''' This operation and DelUserRoleByUserID change role data on the service, yet they are
        ''' declared exactly like the read operations. Nothing in the contract marks them as one-way
        ''' or transactional, so each one waits for its response message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As UpdateUserRoleRequest) As UpdateUserRoleResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse")>  _
        Function UpdateUserRoleAsync(ByVal request As UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of UpdateUserRoleResponse)
        
        ''' <summary>
        ''' A fault here surfaces as FaultException(Of ServiceFault), as with the other blocking
        ''' operations. A timeout or dropped connection instead raises a communication exception
        ''' carrying no ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelUserRoleByUserID(ByVal request As DelUserRoleByUserIDRequest) As DelUserRoleByUserIDResponse
        
        ''' <summary>
        ''' Last Async twin, bound to DelUserRoleByUserID's Action and ReplyAction. Any operation
        ''' added to the interface needs the same pair of attributes on both its blocking and Async
        ''' forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse")>  _
        Function DelUserRoleByUserIDAsync(ByVal request As DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of DelUserRoleByUserIDResponse)
        
    End Interface
    
End Namespace
