' Declares the client side of a remote common service: an authentication-result enumeration bound
' to an XML type, and an interface whose operations each take one request wrapper and return one
' response wrapper. Every operation appears twice, as a blocking method and a Task-returning
' method. Each pair shares the same Action and ReplyAction URIs, so both map to one operation on
' the wire. The blocking members also declare a ServiceFault fault contract and XmlSerializer
' formatting. A channel or client built over the interface sends the messages; the interface holds
' no state and needs no call order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    ''' <summary>
    ''' The XML type name, dot included, and the namespace must match the service's schema exactly.
    ''' XmlSerializer writes and reads these members by name, not by number, so Authorized travels
    ''' as the text Authorized rather than 1. Renaming a member breaks the exchange, while the
    ''' numbers matter only inside this process.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ClassSecurity.AuthenticationResult", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Enum ClassSecurityAuthenticationResult
        
        ''' <summary>
        ''' Zero is the default of the enumeration, so a field or variable of this type that is
        ''' never assigned reads as WrongUserPass, not as a neutral state.
        ''' </summary>
        WrongUserPass = 0
        
        ''' <summary>
        ''' Converted to Boolean, this member and every other non-zero member from 1 to 12 become
        ''' True, so only a direct comparison with Authorized singles out this result.
        ''' </summary>
        Authorized = 1
        
        UserLocked = 2
        
        UserInActive = 3
        
        UserNotInValidPeriod = 4
        
        Canceled = 5
        
        ErrorHappened = 6
        
        LockNotActive = 7
        
        ClientVersionInValid = 8
        
        PasswordExpired = 9
        
        ExceedInactivePeriod = 10
        
        Dormant = 11
        
        ''' <summary>
        ''' Members run from 0 to 12 without gaps. If the server sends a name that has no member
        ''' here, XmlSerializer throws while reading the reply, so each result on the server side
        ''' needs a member of the same name here.
        ''' </summary>
        Suspended = 12
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.ICommonService")>  _
    Public Interface ICommonService
        
        ''' <summary>
        ''' The FaultContract lets a ServiceFault detail returned by the server reach the caller as
        ''' FaultException(Of ServiceFault). A fault whose action, name or namespace differ from
        ''' these strings arrives as a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/RunQueryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunQuery(ByVal request As RunQueryRequest) As RunQueryResponse
        
        ''' <summary>
        ''' Shares the Action of RunQuery, so WCF treats both methods as one operation. This one
        ''' returns at once, and its Task completes with the response or faults with the exception
        ''' the blocking call would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse")>  _
        Function RunQueryAsync(ByVal request As RunQueryRequest) As System.Threading.Tasks.Task(Of RunQueryResponse)
        
        ''' <summary>
        ''' SupportFaults:=True makes XmlSerializer, rather than the data contract serializer, read
        ''' the ServiceFault detail as well as the request and response bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/RunActionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RunAction(ByVal request As RunActionRequest) As RunActionResponse
        
        ''' <summary>
        ''' Awaiting this Task instead of calling RunAction keeps the calling thread free during the
        ''' round trip; it takes the same RunActionRequest wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse")>  _
        Function RunActionAsync(ByVal request As RunActionRequest) As System.Threading.Tasks.Task(Of RunActionResponse)
        
        ''' <summary>
        ''' The service dispatches each incoming message by its Action URI, so this string has to
        ''' match the server's contract exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetString(ByVal request As GetStringRequest) As GetStringResponse
        
        ''' <summary>
        ''' Pairs with GetString through the identical Action and ReplyAction and takes the same
        ''' GetStringRequest wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse")>  _
        Function GetStringAsync(ByVal request As GetStringRequest) As System.Threading.Tasks.Task(Of GetStringResponse)
        
        ''' <summary>
        ''' Like the other blocking members, this call waits for the full reply. A timeout or
        ''' transport failure surfaces as an exception rather than as a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteSPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteSP(ByVal request As ExecuteSPRequest) As ExecuteSPResponse
        
        ''' <summary>
        ''' Task form of ExecuteSP; after awaiting it, callers read the same ExecuteSPResponse
        ''' members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse")>  _
        Function ExecuteSPAsync(ByVal request As ExecuteSPRequest) As System.Threading.Tasks.Task(Of ExecuteSPResponse)
        
        ''' <summary>
        ''' Each fault Action is the operation URI followed by ServiceFaultFault, so the fault
        ''' Action for AuditLogManual differs from every other operation's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/AuditLogManualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AuditLogManual(ByVal request As AuditLogManualRequest) As AuditLogManualResponse
        
        ''' <summary>
        ''' Task form of AuditLogManual.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse")>  _
        Function AuditLogManualAsync(ByVal request As AuditLogManualRequest) As System.Threading.Tasks.Task(Of AuditLogManualResponse)
        
        ''' <summary>
        ''' This fault contract uses the same XML namespace as the enumeration above, so
        ''' ServiceFault details and authentication results share one schema namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuditLogLastBloombergImport(ByVal request As GetAuditLogLastBloombergImportRequest) As GetAuditLogLastBloombergImportResponse
        
        ''' <summary>
        ''' Task form of the operation above, bound through the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse")>  _
        Function GetAuditLogLastBloombergImportAsync(ByVal request As GetAuditLogLastBloombergImportRequest) As System.Threading.Tasks.Task(Of GetAuditLogLastBloombergImportResponse)
        
        ''' <summary>
        ''' Because a blocking member and a Task member share each Action, adding an operation means
        ''' adding both members with matching URIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateBPAM_IncFile(ByVal request As GenerateBPAM_IncFileRequest) As GenerateBPAM_IncFileResponse
        
        ''' <summary>
        ''' Task form of GenerateBPAM_IncFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse")>  _
        Function GenerateBPAM_IncFileAsync(ByVal request As GenerateBPAM_IncFileRequest) As System.Threading.Tasks.Task(Of GenerateBPAM_IncFileResponse)
        
        ''' <summary>
        ''' ReplyAction names the action the service puts on its reply. Here, as for every
        ''' operation, it is the operation URI followed by Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateNAV_IncFile(ByVal request As GenerateNAV_IncFileRequest) As GenerateNAV_IncFileResponse
        
        ''' <summary>
        ''' Task form of GenerateNAV_IncFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse")>  _
        Function GenerateNAV_IncFileAsync(ByVal request As GenerateNAV_IncFileRequest) As System.Threading.Tasks.Task(Of GenerateNAV_IncFileResponse)
        
        ''' <summary>
        ''' Follows the same fault and XmlSerializer rules as the other blocking operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateINJWTD_IncFile(ByVal request As GenerateINJWTD_IncFileRequest) As GenerateINJWTD_IncFileResponse
        
        ''' <summary>
        ''' Task form of GenerateINJWTD_IncFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse")>  _
        Function GenerateINJWTD_IncFileAsync(ByVal request As GenerateINJWTD_IncFileRequest) As System.Threading.Tasks.Task(Of GenerateINJWTD_IncFileResponse)
        
        ''' <summary>
        ''' A ServiceFault raised by this operation differs from a transport error. The fault
        ''' arrives as FaultException(Of ServiceFault) carrying its detail, while a transport error
        ''' arrives as a communication exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/ImportTranXMLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTranXML(ByVal request As ImportTranXMLRequest) As ImportTranXMLResponse
        
        ''' <summary>
        ''' Task form of ImportTranXML.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse")>  _
        Function ImportTranXMLAsync(ByVal request As ImportTranXMLRequest) As System.Threading.Tasks.Task(Of ImportTranXMLResponse)
        
        ''' <summary>
        ''' Declared with the same three attributes as every blocking operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateConsolidatedEFMFile(ByVal request As GenerateConsolidatedEFMFileRequest) As GenerateConsolidatedEFMFileResponse
        
        ''' <summary>
        ''' Task form of GenerateConsolidatedEFMFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileResponse")>  _
        Function GenerateConsolidatedEFMFileAsync(ByVal request As GenerateConsolidatedEFMFileRequest) As System.Threading.Tasks.Task(Of GenerateConsolidatedEFMFileResponse)
        
        ''' <summary>
        ''' If this operation is renamed on the server, its Action, ReplyAction and fault Action
        ''' here must all be updated together, for both the blocking and the Task members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoIntBloombergAIMTrnByDate(ByVal request As GetFoIntBloombergAIMTrnByDateRequest) As GetFoIntBloombergAIMTrnByDateResponse
        
        ''' <summary>
        ''' Task form of the operation above, sharing its Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse")>  _
        Function GetFoIntBloombergAIMTrnByDateAsync(ByVal request As GetFoIntBloombergAIMTrnByDateRequest) As System.Threading.Tasks.Task(Of GetFoIntBloombergAIMTrnByDateResponse)
    End Interface
    
End Namespace
