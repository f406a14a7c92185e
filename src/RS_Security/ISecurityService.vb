' Declares the client-side WCF service contract for a remote security service. Each operation is a
' blocking method paired with a Task-returning twin, and the two share one SOAP Action and
' ReplyAction, so either one reaches the same server operation. The blocking methods also declare
' a typed ServiceFault and switch message handling to the XmlSerializer, so bodies and fault
' details are both read with that serializer. Only GetAuthenticationPeriod and GetServerTime take
' no argument and return plain values. Every other operation exchanges a request wrapper for a
' response wrapper.
Option Strict On
Option Explicit On


Namespace RS_Security
    
    ''' <summary>
    ''' ConfigurationName is the key that the contract value of a client endpoint in the application
    ''' configuration must match. If this string changes, that configuration entry must change with
    ''' it, or creating the channel finds no endpoint for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Security.ISecurityService")>  _
    Public Interface ISecurityService
        
        ''' <summary>
        ''' The FaultContract lets a ServiceFault sent by the server arrive as FaultException(Of
        ''' ServiceFault) with its detail readable. SupportFaults makes the XmlSerializer
        ''' deserialize that detail too. The Integer comes back bare, with no response wrapper
        ''' around it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        ''' <summary>
        ''' This shares its Action and ReplyAction with GetAuthenticationPeriod, so WCF treats it as
        ''' the awaitable form of that operation rather than a second one. WCF checks that the pair
        ''' agrees when it builds the contract, so any change to the return type must be made on
        ''' both methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse")>  _
        Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' The Date is produced on the server, so it already lags the server clock by the round
        ''' trip when it reaches the caller. A ServiceFault raised here reaches the caller as a
        ''' typed fault exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        ''' <summary>
        ''' This is the awaitable twin of GetServerTime on the same Action. The Task completes with
        ''' the Date once the reply arrives, and any fault is rethrown when the task is awaited
        ''' rather than when the call starts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse")>  _
        Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' All input travels inside the request object and all output inside the response object.
        ''' Passing a new value therefore means changing those wrapper types, not this signature.
        ''' The declared ServiceFault covers server-side errors reported for the session update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSession(ByVal request As SylaNia.RS_Security.UpdateSessionRequest) As SylaNia.RS_Security.UpdateSessionResponse
        
        ''' <summary>
        ''' This is the awaitable form of UpdateSession. It takes and returns the same wrapper types
        ''' under the same Action, so swapping it for the blocking call changes only how the caller
        ''' waits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse")>  _
        Function UpdateSessionAsync(ByVal request As SylaNia.RS_Security.UpdateSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateSessionResponse)
        
        ''' <summary>
        ''' A ServiceFault from this operation surfaces as FaultException(Of ServiceFault), apart
        ''' from whatever the response wrapper reports. Callers therefore need a catch for the fault
        ''' as well as a check of the returned object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As SylaNia.RS_Security.AuthenticationRequest) As SylaNia.RS_Security.AuthenticationResponse
        
        ''' <summary>
        ''' This is the awaitable twin of Authentication on the shared Action. A typed fault arrives
        ''' as an exception when the Task is awaited, so the try block must enclose the Await and
        ''' not only the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse")>  _
        Function AuthenticationAsync(ByVal request As SylaNia.RS_Security.AuthenticationRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AuthenticationResponse)
        
        ''' <summary>
        ''' The request wrapper carries the query and the response wrapper carries the permission
        ''' data back. The XmlSerializerFormat means both wrapper types must be shaped for
        ''' XmlSerializer, for example with public members and a parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As SylaNia.RS_Security.GetUserFormPermissionRequest) As SylaNia.RS_Security.GetUserFormPermissionResponse
        
        ''' <summary>
        ''' This is the awaitable form of GetUserFormPermission. Because the Action and ReplyAction
        ''' are the same, the server sees no difference between this call and the blocking one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse")>  _
        Function GetUserFormPermissionAsync(ByVal request As SylaNia.RS_Security.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetUserFormPermissionResponse)
        
        ''' <summary>
        ''' Like every blocking operation here, it declares a fault Action of its own, built from
        ''' the operation name. The server must send the ServiceFault under that exact Action for it
        ''' to be matched to the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetClientAppVersionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientAppVersion(ByVal request As SylaNia.RS_Security.GetClientAppVersionRequest) As SylaNia.RS_Security.GetClientAppVersionResponse
        
        ''' <summary>
        ''' This is the awaitable twin of GetClientAppVersion. The Task yields the same response
        ''' wrapper the blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse")>  _
        Function GetClientAppVersionAsync(ByVal request As SylaNia.RS_Security.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetClientAppVersionResponse)
        
        ''' <summary>
        ''' The request and response wrappers are exchanged with the XmlSerializer. Renaming a
        ''' serialized member on either side without matching the server's schema leaves that value
        ''' at its default instead of raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerName(ByVal request As SylaNia.RS_Security.GetServerNameRequest) As SylaNia.RS_Security.GetServerNameResponse
        
        ''' <summary>
        ''' This is the awaitable form of GetServerName on the shared Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse")>  _
        Function GetServerNameAsync(ByVal request As SylaNia.RS_Security.GetServerNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetServerNameResponse)
        
        ''' <summary>
        ''' This follows the same wrapper, fault and serializer layout as the other operations. Only
        ''' the wrapper types and the Action names built from the operation name differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerLocalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerLocal(ByVal request As SylaNia.RS_Security.GetServerLocalRequest) As SylaNia.RS_Security.GetServerLocalResponse
        
        ''' <summary>
        ''' This is the awaitable twin of GetServerLocal. Its attributes repeat only the Action and
        ''' ReplyAction, which must stay identical to those on the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse")>  _
        Function GetServerLocalAsync(ByVal request As SylaNia.RS_Security.GetServerLocalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetServerLocalResponse)
        
        ''' <summary>
        ''' The declared ServiceFault shares its Name and Namespace with every other operation, so
        ''' one catch for FaultException(Of ServiceFault) handles faults from this call and from the
        ''' rest alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomain(ByVal request As SylaNia.RS_Security.GetDomainRequest) As SylaNia.RS_Security.GetDomainResponse
        
        ''' <summary>
        ''' This is the awaitable form of GetDomain. It completes with the GetDomainResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse")>  _
        Function GetDomainAsync(ByVal request As SylaNia.RS_Security.GetDomainRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetDomainResponse)
        
        ''' <summary>
        ''' The request and response wrappers are used in place of bare parameters, matching the
        ''' pattern of the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/GetRoleSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleSource(ByVal request As SylaNia.RS_Security.GetRoleSourceRequest) As SylaNia.RS_Security.GetRoleSourceResponse
        
        ''' <summary>
        ''' This is the awaitable twin of GetRoleSource on the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse")>  _
        Function GetRoleSourceAsync(ByVal request As SylaNia.RS_Security.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetRoleSourceResponse)
        
        ''' <summary>
        ''' The request wrapper carries the data to validate, and the response wrapper carries the
        ''' outcome. A server-side error arrives as the typed ServiceFault rather than inside the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateOnePortfolioUser(ByVal request As SylaNia.RS_Security.ValidateOnePortfolioUserRequest) As SylaNia.RS_Security.ValidateOnePortfolioUserResponse
        
        ''' <summary>
        ''' This is the awaitable form of ValidateOnePortfolioUser. It shares its Action and
        ''' ReplyAction, so it maps to the same server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse")>  _
        Function ValidateOnePortfolioUserAsync(ByVal request As SylaNia.RS_Security.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.ValidateOnePortfolioUserResponse)
        
        ''' <summary>
        ''' Only the response wrapper reports what the server did with the request. A ServiceFault
        ''' means the reply carried a fault instead of that response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As SylaNia.RS_Security.UpdateUserRoleRequest) As SylaNia.RS_Security.UpdateUserRoleResponse
        
        ''' <summary>
        ''' This is the awaitable twin of UpdateUserRole, returning the same response wrapper in a
        ''' Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse")>  _
        Function UpdateUserRoleAsync(ByVal request As SylaNia.RS_Security.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateUserRoleResponse)
        
        ''' <summary>
        ''' This follows the same wrapper and typed-fault pattern. The request wrapper holds
        ''' everything the server receives for this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelUserRoleByUserID(ByVal request As SylaNia.RS_Security.DelUserRoleByUserIDRequest) As SylaNia.RS_Security.DelUserRoleByUserIDResponse
        
        ''' <summary>
        ''' This is the awaitable form of DelUserRoleByUserID and the last operation of the
        ''' contract. Any new operation added after it needs a matching pair like this one, with
        ''' shared Action and ReplyAction values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse")>  _
        Function DelUserRoleByUserIDAsync(ByVal request As SylaNia.RS_Security.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DelUserRoleByUserIDResponse)
    End Interface
End Namespace
