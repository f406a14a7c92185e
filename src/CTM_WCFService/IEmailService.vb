' Declares the WCF service contract a client uses to call a remote service for sending mail and
' reading log data. Each remote operation appears twice: once as a blocking call and once as a
' Task-returning call. Both members of a pair carry the same Action and ReplyAction, so they
' address a single operation on the wire. Every call takes one request object and returns one
' response object, and the interface itself holds no state. Only the blocking members carry
' XmlSerializerFormat, which makes XmlSerializer rather than the data contract serializer write
' and read their messages.
Namespace CTM_WCFService
''' <summary>
''' ConfigurationName is the string an endpoint's contract setting in the application configuration
''' must match. Renaming the interface does not change it, but editing this value means editing the
''' matching config entry too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CTM_WCFService.IEmailService")>  _
Public Interface IEmailService
    
    ''' <summary>
    ''' Action is sent as the SOAP action of the request and must equal the action the service
    ''' dispatches on. ReplyAction is the action expected on the reply. SupportFaults:=True makes
    ''' XmlSerializer also handle fault detail for this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail", ReplyAction:="http://tempuri.org/IEmailService/SendMailResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SendMail(ByVal request As SylaNia.CTM_WCFService.SendMailRequest) As SylaNia.CTM_WCFService.SendMailResponse
    
    ''' <summary>
    ''' Shares Action and ReplyAction with SendMail, so both members describe one operation. The
    ''' Task completes with the same response type the blocking call returns, which lets a caller
    ''' await it instead of holding a thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail", ReplyAction:="http://tempuri.org/IEmailService/SendMailResponse")>  _
    Function SendMailAsync(ByVal request As SylaNia.CTM_WCFService.SendMailRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.SendMailResponse)
    
    ''' <summary>
    ''' Each operation's name appears in both its Action and its ReplyAction, with Response appended
    ''' for the reply. Renaming an operation therefore means updating both strings in both members
    ''' of the pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatchingResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SendMail_TradeMatching(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatchingRequest) As SylaNia.CTM_WCFService.SendMail_TradeMatchingResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatchingResponse")>  _
    Function SendMail_TradeMatchingAsync(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatchingRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.SendMail_TradeMatchingResponse)
    
    ''' <summary>
    ''' Like every blocking member in this interface, SendMail_Exception declares no FaultContract.
    ''' A fault raised by the service therefore reaches the caller as an untyped FaultException
    ''' rather than with a typed detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_Exception", ReplyAction:="http://tempuri.org/IEmailService/SendMail_ExceptionResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SendMail_Exception(ByVal request As SylaNia.CTM_WCFService.SendMail_ExceptionRequest) As SylaNia.CTM_WCFService.SendMail_ExceptionResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_Exception", ReplyAction:="http://tempuri.org/IEmailService/SendMail_ExceptionResponse")>  _
    Function SendMail_ExceptionAsync(ByVal request As SylaNia.CTM_WCFService.SendMail_ExceptionRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.SendMail_ExceptionResponse)
    
    ''' <summary>
    ''' The reminder operation shares its prefix with SendMail_TradeMatching but has its own full
    ''' action URI. Dispatch goes by the whole URI, so the two operations never collide.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching_Reminder", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatching_ReminderResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SendMail_TradeMatching_Reminder(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatching_ReminderRequest) As SylaNia.CTM_WCFService.SendMail_TradeMatching_ReminderResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching_Reminder", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatching_ReminderResponse")>  _
    Function SendMail_TradeMatching_ReminderAsync(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatching_ReminderRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.SendMail_TradeMatching_ReminderResponse)
    
    ''' <summary>
    ''' The LOGIFY_ operations use the same blocking and Task pairing as the mail operations. What
    ''' each call sends and receives is defined entirely by its own request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_GetClientList", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_GetClientListResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LOGIFY_GetClientList(ByVal request As SylaNia.CTM_WCFService.LOGIFY_GetClientListRequest) As SylaNia.CTM_WCFService.LOGIFY_GetClientListResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_GetClientList", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_GetClientListResponse")>  _
    Function LOGIFY_GetClientListAsync(ByVal request As SylaNia.CTM_WCFService.LOGIFY_GetClientListRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.LOGIFY_GetClientListResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_Table", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_TableResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LOGIFY_Table(ByVal request As SylaNia.CTM_WCFService.LOGIFY_TableRequest) As SylaNia.CTM_WCFService.LOGIFY_TableResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_Table", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_TableResponse")>  _
    Function LOGIFY_TableAsync(ByVal request As SylaNia.CTM_WCFService.LOGIFY_TableRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.LOGIFY_TableResponse)
    
    ''' <summary>
    ''' LOGIFY_Table and LOGIFY_TableById are separate operations with different action URIs and
    ''' distinct request types, so one cannot be passed where the other is expected.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_TableById", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_TableByIdResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LOGIFY_TableById(ByVal request As SylaNia.CTM_WCFService.LOGIFY_TableByIdRequest) As SylaNia.CTM_WCFService.LOGIFY_TableByIdResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_TableById", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_TableByIdResponse")>  _
    Function LOGIFY_TableByIdAsync(ByVal request As SylaNia.CTM_WCFService.LOGIFY_TableByIdRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.LOGIFY_TableByIdResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_GetDataByAppDateClient", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_GetDataByAppDateClientResponse"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LOGIFY_GetDataByAppDateClient(ByVal request As SylaNia.CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest) As SylaNia.CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse
    
    ''' <summary>
    ''' Any operation added to this contract needs both a blocking member and a Task member with
    ''' identical Action and ReplyAction strings if callers are to have both forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/LOGIFY_GetDataByAppDateClient", ReplyAction:="http://tempuri.org/IEmailService/LOGIFY_GetDataByAppDateClientResponse")>  _
    Function LOGIFY_GetDataByAppDateClientAsync(ByVal request As SylaNia.CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest) As System.Threading.Tasks.Task(Of SylaNia.CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse)
End Interface
End Namespace
