' Declares a WCF service contract for a remote security service, in which each remote operation
' appears twice: once as a blocking method and once as a Task-returning method. Both members of a
' pair carry the same Action and ReplyAction, so a caller can use either style against one wire
' operation. Two operations take no arguments and return a bare Integer or Date. The rest each
' send one request object and receive one response object. Only the blocking member of each pair
' declares the ServiceFault fault contract and the XML serializer format, and the Action strings
' must match the server's exactly for any call to reach its handler.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_Setting
    
    ''' <summary>
    ''' ConfigurationName is the string that a client endpoint's contract setting in the application
    ''' config must name to bind to this interface. Renaming the interface or its namespace in code
    ''' leaves that link intact, but editing this string breaks it unless the config changes too.
    ''' GeneratedCodeAttribute only marks the type as generated code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Setting.ISecurityService")>  _
    Public Interface ISecurityService
        
        ''' <summary>
        ''' Action is the SOAP action header sent with the request, and ReplyAction is the one
        ''' expected on the reply; the server dispatches on them, so changing either one alone makes
        ''' the call fail. The FaultContract lets the service return a typed fault whose detail is
        ''' read as ServiceFault and surfaces as FaultException(Of ServiceFault).
        ''' XmlSerializerFormat with SupportFaults makes XmlSerializer, not DataContractSerializer,
        ''' handle both the messages and the fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        ''' <summary>
        ''' Shares the exact Action and ReplyAction of the blocking GetAuthenticationPeriod, which
        ''' is how WCF pairs a Task-returning method ending in Async with its synchronous twin as
        ''' one operation. Awaiting the Task yields the same Integer the blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse")>  _
        Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' Parameterless like the call above, but it returns a Date instead of an Integer. The same
        ''' fault and serializer attributes apply, so a ServiceFault raised by the service reaches
        ''' the caller as a typed fault rather than a generic communication error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        ''' <summary>
        ''' Task-based twin of GetServerTime; because it shares the Action pair, both members reach
        ''' the same server handler and produce the same kind of value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse")>  _
        Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' From here to the end, every operation takes a single request object and returns a single
        ''' response object instead of bare values. Adding data to one of these calls therefore
        ''' means changing its request or response type, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSession(ByVal request As SylaNia.RS_Setting.UpdateSessionRequest) As SylaNia.RS_Setting.UpdateSessionResponse
        
        ''' <summary>
        ''' Takes the same request type as UpdateSession, so one request object can be sent through
        ''' either member of the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse")>  _
        Function UpdateSessionAsync(ByVal request As SylaNia.RS_Setting.UpdateSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateSessionResponse)
        
        ''' <summary>
        ''' The fault Action follows the pattern used by every FaultContract in this interface: the
        ''' operation's Action with ServiceFaultFault appended. A new operation should follow the
        ''' same pattern for its fault to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As SylaNia.RS_Setting.AuthenticationRequest) As SylaNia.RS_Setting.AuthenticationResponse
        
        ''' <summary>
        ''' The AuthenticationResponse arrives through the returned Task, so the caller must await
        ''' or otherwise observe the Task to read the result or any error it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse")>  _
        Function AuthenticationAsync(ByVal request As SylaNia.RS_Setting.AuthenticationRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AuthenticationResponse)
        
        ''' <summary>
        ''' The Action string, not the method name, identifies this operation on the wire, so
        ''' renaming the method alone leaves routing unchanged. However, the Async twin must be
        ''' renamed to match so WCF can still pair the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As SylaNia.RS_Setting.GetUserFormPermissionRequest) As SylaNia.RS_Setting.GetUserFormPermissionResponse
        
        ''' <summary>
        ''' Task-based twin of GetUserFormPermission; its Action and ReplyAction must stay identical
        ''' to the blocking member, or WCF treats the two as separate operations with conflicting
        ''' actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse")>  _
        Function GetUserFormPermissionAsync(ByVal request As SylaNia.RS_Setting.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetUserFormPermissionResponse)
        
        ''' <summary>
        ''' Every FaultContract in the interface uses the same fault Name and Namespace, so one
        ''' ServiceFault type describes the error detail for all operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetClientAppVersionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientAppVersion(ByVal request As SylaNia.RS_Setting.GetClientAppVersionRequest) As SylaNia.RS_Setting.GetClientAppVersionResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse")>  _
        Function GetClientAppVersionAsync(ByVal request As SylaNia.RS_Setting.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetClientAppVersionResponse)
        
        ''' <summary>
        ''' GetServerName and GetServerLocal have identical attribute layouts and differ only in
        ''' their names, Action strings and request/response types. Copying one of them to add an
        ''' operation requires changing all three consistently in both members of the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerName(ByVal request As SylaNia.RS_Setting.GetServerNameRequest) As SylaNia.RS_Setting.GetServerNameResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse")>  _
        Function GetServerNameAsync(ByVal request As SylaNia.RS_Setting.GetServerNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerNameResponse)
        
        ''' <summary>
        ''' The Action and ReplyAction here differ from those of GetServerName only in the operation
        ''' segment, and that segment alone decides which server handler runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerLocalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerLocal(ByVal request As SylaNia.RS_Setting.GetServerLocalRequest) As SylaNia.RS_Setting.GetServerLocalResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse")>  _
        Function GetServerLocalAsync(ByVal request As SylaNia.RS_Setting.GetServerLocalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetServerLocalResponse)
        
        ''' <summary>
        ''' Without XmlSerializerFormat on this member, its request and response types would be
        ''' serialized by DataContractSerializer, which can change the XML shape sent and expected
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomain(ByVal request As SylaNia.RS_Setting.GetDomainRequest) As SylaNia.RS_Setting.GetDomainResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse")>  _
        Function GetDomainAsync(ByVal request As SylaNia.RS_Setting.GetDomainRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetDomainResponse)
        
        ''' <summary>
        ''' Like every wrapped operation, this takes its own request type, so no request object can
        ''' be reused between different operations even when they look alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetRoleSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleSource(ByVal request As SylaNia.RS_Setting.GetRoleSourceRequest) As SylaNia.RS_Setting.GetRoleSourceResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse")>  _
        Function GetRoleSourceAsync(ByVal request As SylaNia.RS_Setting.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetRoleSourceResponse)
        
        ''' <summary>
        ''' The blocking member of each pair is the only place where faults and the serializer
        ''' choice are declared, so attributes added to this operation belong on this member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateOnePortfolioUser(ByVal request As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest) As SylaNia.RS_Setting.ValidateOnePortfolioUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse")>  _
        Function ValidateOnePortfolioUserAsync(ByVal request As SylaNia.RS_Setting.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.ValidateOnePortfolioUserResponse)
        
        ''' <summary>
        ''' Follows the same contract shape as the other wrapped operations: one named request in,
        ''' one named response out, and a typed ServiceFault on error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As SylaNia.RS_Setting.UpdateUserRoleRequest) As SylaNia.RS_Setting.UpdateUserRoleResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse")>  _
        Function UpdateUserRoleAsync(ByVal request As SylaNia.RS_Setting.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateUserRoleResponse)
        
        ''' <summary>
        ''' DelUserRoleByUserID follows the same request, response and fault layout, so the
        ''' attribute layout of this last pair can serve as a template for new operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Setting.ServiceFault), Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelUserRoleByUserID(ByVal request As SylaNia.RS_Setting.DelUserRoleByUserIDRequest) As SylaNia.RS_Setting.DelUserRoleByUserIDResponse
        
        ''' <summary>
        ''' Like every Async member here, this one has no FaultContract or XmlSerializerFormat
        ''' attribute of its own; those settings are declared only on the synchronous
        ''' DelUserRoleByUserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse")>  _
        Function DelUserRoleByUserIDAsync(ByVal request As SylaNia.RS_Setting.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DelUserRoleByUserIDResponse)
    End Interface
    
End Namespace
