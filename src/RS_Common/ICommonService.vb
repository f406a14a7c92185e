' Declares a WCF service contract for running queries, actions, stored procedures, audit logging,
' and file generation and import on a remote service. It also declares the enum that carries an
' authentication result inside XML messages. Every operation is a blocking and Task-returning pair
' bound to the same Action and ReplyAction, so the two members address one wire operation. Only
' the blocking members declare a typed fault, ServiceFault, that the service may send instead of a
' normal reply, and only they select XmlSerializer for message bodies. The enum's XML type name is
' set by its attribute and differs from its VB name.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Common

''' <summary>
''' The endpoint's contract entry in the application configuration must match ConfigurationName
''' exactly. Changing this string without updating the config entry leaves the endpoint unmatched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Common.ICommonService")>  _
Public Interface ICommonService
    
    ''' <summary>
    ''' FaultContract declares that the service may answer RunQuery with a SOAP fault whose detail
    ''' is ServiceFault. On the client such a fault arrives as FaultException(Of ServiceFault), and
    ''' its Detail property holds the deserialized object. Name and Namespace must match the detail
    ''' element the service writes. If they don't, the detail cannot be read into ServiceFault and
    ''' the caller sees a plain FaultException instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/RunQueryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RunQuery(ByVal request As SylaNia.RS_Common.RunQueryRequest) As SylaNia.RS_Common.RunQueryResponse
    
    ''' <summary>
    ''' Task-returning twin of RunQuery. It carries no FaultContract or XmlSerializerFormat of its
    ''' own, but it shares RunQuery's Action and ReplyAction, so it names the same wire operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunQuery", ReplyAction:="http://tempuri.org/ICommonService/RunQueryResponse")>  _
    Function RunQueryAsync(ByVal request As SylaNia.RS_Common.RunQueryRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RunQueryResponse)
    
    ''' <summary>
    ''' Each fault Action is built from the operation name followed by ServiceFaultFault, for
    ''' example RunActionServiceFaultFault here. This keeps every operation's fault message distinct
    ''' even though all of them share the single ServiceFault detail type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/RunActionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RunAction(ByVal request As SylaNia.RS_Common.RunActionRequest) As SylaNia.RS_Common.RunActionResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/RunAction", ReplyAction:="http://tempuri.org/ICommonService/RunActionResponse")>  _
    Function RunActionAsync(ByVal request As SylaNia.RS_Common.RunActionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RunActionResponse)
    
    ''' <summary>
    ''' GetString follows the same pattern as RunQuery: a single request object in, a single
    ''' response object out, and ServiceFault as the only declared fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GetStringServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetString(ByVal request As SylaNia.RS_Common.GetStringRequest) As SylaNia.RS_Common.GetStringResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetString", ReplyAction:="http://tempuri.org/ICommonService/GetStringResponse")>  _
    Function GetStringAsync(ByVal request As SylaNia.RS_Common.GetStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStringResponse)
    
    ''' <summary>
    ''' ExecuteSP uses the same ServiceFault Name and Namespace as every other operation in this
    ''' contract. A catch of FaultException(Of ServiceFault) therefore handles faults from any of
    ''' these operations alike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/ExecuteSPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ExecuteSP(ByVal request As SylaNia.RS_Common.ExecuteSPRequest) As SylaNia.RS_Common.ExecuteSPResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ExecuteSP", ReplyAction:="http://tempuri.org/ICommonService/ExecuteSPResponse")>  _
    Function ExecuteSPAsync(ByVal request As SylaNia.RS_Common.ExecuteSPRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ExecuteSPResponse)
    
    ''' <summary>
    ''' AuditLogManual returns a response object like every other operation. Whether the service has
    ''' completed its logging when the call returns is not expressed by this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/AuditLogManualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function AuditLogManual(ByVal request As SylaNia.RS_Common.AuditLogManualRequest) As SylaNia.RS_Common.AuditLogManualResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/AuditLogManual", ReplyAction:="http://tempuri.org/ICommonService/AuditLogManualResponse")>  _
    Function AuditLogManualAsync(ByVal request As SylaNia.RS_Common.AuditLogManualRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AuditLogManualResponse)
    
    ''' <summary>
    ''' The fault action for this operation is again the operation name plus ServiceFaultFault. The
    ''' action strings therefore grow with the operation name, and each one must match the service
    ''' character for character.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetAuditLogLastBloombergImport(ByVal request As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest) As SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImport", ReplyAction:="http://tempuri.org/ICommonService/GetAuditLogLastBloombergImportResponse")>  _
    Function GetAuditLogLastBloombergImportAsync(ByVal request As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse)
    
    ''' <summary>
    ''' GenerateBPAM_IncFile, GenerateNAV_IncFile and GenerateINJWTD_IncFile have the same shape:
    ''' request in, response out, ServiceFault on failure. Any file content or location involved
    ''' travels inside their request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateBPAM_IncFile(ByVal request As SylaNia.RS_Common.GenerateBPAM_IncFileRequest) As SylaNia.RS_Common.GenerateBPAM_IncFileResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateBPAM_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateBPAM_IncFileResponse")>  _
    Function GenerateBPAM_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateBPAM_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateBPAM_IncFileResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateNAV_IncFile(ByVal request As SylaNia.RS_Common.GenerateNAV_IncFileRequest) As SylaNia.RS_Common.GenerateNAV_IncFileResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateNAV_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateNAV_IncFileResponse")>  _
    Function GenerateNAV_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateNAV_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateNAV_IncFileResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateINJWTD_IncFile(ByVal request As SylaNia.RS_Common.GenerateINJWTD_IncFileRequest) As SylaNia.RS_Common.GenerateINJWTD_IncFileResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateINJWTD_IncFileResponse")>  _
    Function GenerateINJWTD_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateINJWTD_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateINJWTD_IncFileResponse)
    
    ''' <summary>
    ''' ImportTranXML is declared exactly like the generation operations. Because
    ''' XmlSerializerFormat applies, both its request and its response are written with
    ''' XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/ImportTranXMLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ImportTranXML(ByVal request As SylaNia.RS_Common.ImportTranXMLRequest) As SylaNia.RS_Common.ImportTranXMLResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/ImportTranXML", ReplyAction:="http://tempuri.org/ICommonService/ImportTranXMLResponse")>  _
    Function ImportTranXMLAsync(ByVal request As SylaNia.RS_Common.ImportTranXMLRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ImportTranXMLResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateConsolidatedEFMFile(ByVal request As SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest) As SylaNia.RS_Common.GenerateConsolidatedEFMFileResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFile", ReplyAction:="http://tempuri.org/ICommonService/GenerateConsolidatedEFMFileResponse")>  _
    Function GenerateConsolidatedEFMFileAsync(ByVal request As SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateConsolidatedEFMFileResponse)
    
    ''' <summary>
    ''' Last blocking operation in the contract. It has the same three attributes as every other
    ''' blocking member: OperationContract, FaultContract with ServiceFault, and XmlSerializerFormat
    ''' with SupportFaults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetFoIntBloombergAIMTrnByDate(ByVal request As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest) As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse
    
    ''' <summary>
    ''' Like every async member here, this one repeats only the OperationContract attribute, with
    ''' the same Action and ReplyAction as its blocking partner.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDate", ReplyAction:="http://tempuri.org/ICommonService/GetFoIntBloombergAIMTrnByDateResponse")>  _
    Function GetFoIntBloombergAIMTrnByDateAsync(ByVal request As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse)
End Interface


''' <summary>
''' XmlTypeAttribute gives this enum the XML type name ClassSecurity.AuthenticationResult within the
''' namespace shown. Renaming the VB enum therefore leaves its XML type name unchanged, and editing
''' the attribute changes it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
System.SerializableAttribute(),  _
System.Xml.Serialization.XmlTypeAttribute(TypeName:="ClassSecurity.AuthenticationResult", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
Public Enum ClassSecurityAuthenticationResult
    
    ''' <summary>
    ''' Zero is the value of any uninitialized variable or field of this enum, so an unset result
    ''' reads as WrongUserPass. XmlSerializer writes and reads enum members by name, so this value
    ''' appears on the wire as the text WrongUserPass, not as 0.
    ''' </summary>
    WrongUserPass = 0
    
    Authorized = 1
    
    UserLocked = 2
    
    UserInActive = 3
    
    UserNotInValidPeriod = 4
    
    Canceled = 5
    
    ''' <summary>
    ''' The numeric values matter only inside .NET, in casts, comparisons and anything stored as a
    ''' number. Renaming a member changes its XML text. An incoming name that is not listed here
    ''' makes XmlSerializer throw while deserializing.
    ''' </summary>
    ErrorHappened = 6
    
    LockNotActive = 7
    
    ClientVersionInValid = 8
    
    PasswordExpired = 9
    
    ExceedInactivePeriod = 10
    
    Dormant = 11
    
    ''' <summary>
    ''' Values run without gaps from 0 to 12. In VB, CType(13, ClassSecurityAuthenticationResult)
    ''' still compiles and runs, but it gives a value with no named member, and XmlSerializer throws
    ''' when asked to write it.
    ''' </summary>
    Suspended = 12
End Enum
End Namespace
