Option Strict On
Option Explicit On


Namespace RS_Utility
    
    ''' <summary>
    ''' Client-side contract for the utility service. WCF finds the client endpoint in configuration
    ''' by the ConfigurationName "RS_Utility.IUtilityService", not by the CLR namespace
    ''' SylaNia.RS_Utility. The endpoint's contract attribute must carry that exact string, or
    ''' creating the channel fails. The GeneratedCode attribute marks this type as written by the
    ''' service-reference tool, so hand edits here are lost when the reference is regenerated.
    ''' Contract changes belong on the service side, followed by a refresh.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Utility.IUtilityService")>  _
    Public Interface IUtilityService
        
        ''' <summary>
        ''' Every operation appears twice, once synchronous and once returning a Task, and both
        ''' declarations carry the same Action and ReplyAction. WCF joins such a pair into one
        ''' operation, so both methods send the identical message. Changing the action on only one
        ''' of them breaks the pairing. The action URIs sit under tempuri.org, the namespace WCF
        ''' uses when a service declares none. They must match the server character for character,
        ''' or the call is rejected as an unknown action. XmlSerializerFormat makes XmlSerializer,
        ''' not DataContractSerializer, write the message body, and SupportFaults extends that to
        ''' the fault detail. The FaultContract lets a server fault of type ServiceFault reach the
        ''' caller as FaultException(Of ServiceFault). Its Name and Namespace must stay as the
        ''' server publishes them, because the detail is matched by element name and namespace.
        ''' Server errors not sent as ServiceFault arrive as a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CurrencyRound", ReplyAction:="http://tempuri.org/IUtilityService/CurrencyRoundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/CurrencyRoundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function CurrencyRound(ByVal request As CurrencyRoundRequest) As CurrencyRoundResponse
        
        ''' <summary>
        ''' The Task twin carries only the action pair. WCF builds one operation from both
        ''' declarations, so the serializer and fault settings on the synchronous declaration above
        ''' also govern calls made through this one. A declared fault shows up as the Task's
        ''' exception when it is awaited, not when the method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CurrencyRound", ReplyAction:="http://tempuri.org/IUtilityService/CurrencyRoundResponse")>  _
        Function CurrencyRoundAsync(ByVal request As CurrencyRoundRequest) As System.Threading.Tasks.Task(Of CurrencyRoundResponse)
        
        ''' <summary>
        ''' Same shape as CurrencyRound but with its own action URI. WCF dispatches on the action,
        ''' so two different operations in one contract must never share an action. Only a
        ''' sync/async pair may share one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CustomRound", ReplyAction:="http://tempuri.org/IUtilityService/CustomRoundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/CustomRoundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function CustomRound(ByVal request As CustomRoundRequest) As CustomRoundResponse
        
        ''' <summary>
        ''' WCF pairs CustomRoundAsync with CustomRound because its name is the synchronous name
        ''' plus "Async" and its Task wraps the same CustomRoundResponse type. Renaming this method,
        ''' or changing the type inside the Task, leaves two operations claiming one action, and the
        ''' contract then fails validation when the channel is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CustomRound", ReplyAction:="http://tempuri.org/IUtilityService/CustomRoundResponse")>  _
        Function CustomRoundAsync(ByVal request As CustomRoundRequest) As System.Threading.Tasks.Task(Of CustomRoundResponse)
        
        ''' <summary>
        ''' Unlike most operations, this one takes bare parameters instead of a request object. With
        ''' XmlSerializer, the parameter names v_iCycle and v_iDateRange become element names in the
        ''' request body. Renaming them here changes the wire format, and the server no longer finds
        ''' the values. The result is a Date, a value type, so the reply never yields Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoBizDate", ReplyAction:="http://tempuri.org/IUtilityService/GetBoBizDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBoBizDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date
        
        ''' <summary>
        ''' Keep parameter names and types identical to the synchronous declaration above, because
        ''' both describe one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoBizDate", ReplyAction:="http://tempuri.org/IUtilityService/GetBoBizDateResponse")>  _
        Function GetBoBizDateAsync(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' The argument travels wrapped in a GetFundCurrencyRequest, and the reply in a
        ''' GetFundCurrencyResponse. The wire shape is set by those types, not by this signature, so
        ''' they must change together with the server contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCurrencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFundCurrency(ByVal request As GetFundCurrencyRequest) As GetFundCurrencyResponse
        
        ''' <summary>
        ''' The Task completes only after the whole GetFundCurrencyResponse has been read and
        ''' deserialized. A timeout, a dropped connection or an unreadable reply therefore surfaces
        ''' when the Task is awaited, the same way a declared ServiceFault does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCurrencyResponse")>  _
        Function GetFundCurrencyAsync(ByVal request As GetFundCurrencyRequest) As System.Threading.Tasks.Task(Of GetFundCurrencyResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCurrencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetStockCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetStockCurrency(ByVal request As GetStockCurrencyRequest) As GetStockCurrencyResponse
        
        ''' <summary>
        ''' Each operation needs its own action string, and this one differs from GetFundCurrency,
        ''' so the two cannot reach each other's handler even though their request and response
        ''' types have parallel names. The fault and serializer settings come from the synchronous
        ''' declaration just above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCurrencyResponse")>  _
        Function GetStockCurrencyAsync(ByVal request As GetStockCurrencyRequest) As System.Threading.Tasks.Task(Of GetStockCurrencyResponse)
        
        ''' <summary>
        ''' Both the argument and the result travel as bare Date values, and v_dtBizDate is the
        ''' element name on the wire, so it must stay as the server spells it. XmlSerializer writes
        ''' a Date as xs:dateTime, so any time-of-day part of the argument is sent as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLstBizDateByDate", ReplyAction:="http://tempuri.org/IUtilityService/GetLstBizDateByDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLstBizDateByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date
        
        ''' <summary>
        ''' The Date argument is written the same way as in the synchronous twin. XmlSerializer
        ''' records the value's Kind in the text: a UTC value ends in Z and a Local value carries an
        ''' offset. The same clock time can therefore reach the server as different instants,
        ''' depending on how the caller built it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLstBizDateByDate", ReplyAction:="http://tempuri.org/IUtilityService/GetLstBizDateByDateResponse")>  _
        Function GetLstBizDateByDateAsync(ByVal v_dtBizDate As Date) As System.Threading.Tasks.Task(Of Date)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFendarenRunNo", ReplyAction:="http://tempuri.org/IUtilityService/GetFendarenRunNoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFendarenRunNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFendarenRunNo(ByVal request As GetFendarenRunNoRequest) As GetFendarenRunNoResponse
        
        ''' <summary>
        ''' As with every Task twin here, the method sends the same GetFendarenRunNo message.
        ''' Awaiting twice on one Task does not call the service twice, but each call to this method
        ''' is a new round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFendarenRunNo", ReplyAction:="http://tempuri.org/IUtilityService/GetFendarenRunNoResponse")>  _
        Function GetFendarenRunNoAsync(ByVal request As GetFendarenRunNoRequest) As System.Threading.Tasks.Task(Of GetFendarenRunNoResponse)
        
        ''' <summary>
        ''' v_dtBeginDate and v_iNoOfDay are element names on the wire. This contract does not check
        ''' v_iNoOfDay, so a zero or negative count is passed to the service unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWeekDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWeekDayResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWeekDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date
        
        ''' <summary>
        ''' v_dtBeginDate and v_iNoOfDay must keep the names and order used by GetWeekDay, because
        ''' the twin describes the same request body. A different parameter name here would not
        ''' match the synchronous declaration, and the contract would then fail validation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWeekDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWeekDayResponse")>  _
        Function GetWeekDayAsync(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' The GetWorkDayRequest and GetWorkDayResponse types must be public and have a
        ''' parameterless constructor, because XmlSerializer builds them by reflection. If the
        ''' server renames a reply element, XmlSerializer ignores the unknown element and leaves the
        ''' field at its default, so the mismatch shows up as a wrong value rather than an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWorkDayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetWorkDay(ByVal request As GetWorkDayRequest) As GetWorkDayResponse
        
        ''' <summary>
        ''' The call is bounded by the binding's send timeout, like every operation on this channel.
        ''' When the timeout expires, the awaited Task fails with a TimeoutException, which is not a
        ''' FaultException and is not caught by a handler for FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDay", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayResponse")>  _
        Function GetWorkDayAsync(ByVal request As GetWorkDayRequest) As System.Threading.Tasks.Task(Of GetWorkDayResponse)
        
        ''' <summary>
        ''' GetWorkDayCash and GetWorkDay share a name prefix but have separate actions and separate
        ''' request types. WCF compares whole action strings, so the prefix does not link them. Each
        ''' one needs its own server operation under exactly this name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDayCash", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayCashResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetWorkDayCashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetWorkDayCash(ByVal request As GetWorkDayCashRequest) As GetWorkDayCashResponse
        
        ''' <summary>
        ''' This Task twin shares the action pair with GetWorkDayCash and takes its serializer and
        ''' fault settings from it. Code that catches FaultException(Of ServiceFault) must do so
        ''' around the await, not around this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetWorkDayCash", ReplyAction:="http://tempuri.org/IUtilityService/GetWorkDayCashResponse")>  _
        Function GetWorkDayCashAsync(ByVal request As GetWorkDayCashRequest) As System.Threading.Tasks.Task(Of GetWorkDayCashResponse)
        
        ''' <summary>
        ''' The fault detail namespace has the form DataContractSerializer uses by default,
        ''' schemas.datacontract.org/2004/07/ followed by a namespace name. Here XmlSerializer reads
        ''' the detail instead, so the element name ServiceFault and this namespace must both match
        ''' what the server writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGlobalCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetGlobalCurrencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGlobalCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetGlobalCurrency(ByVal request As GetGlobalCurrencyRequest) As GetGlobalCurrencyResponse
        
        ''' <summary>
        ''' Apart from the Task return type, this matches GetGlobalCurrency: same action, same reply
        ''' action, same request type. Those three must stay aligned with the synchronous
        ''' declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGlobalCurrency", ReplyAction:="http://tempuri.org/IUtilityService/GetGlobalCurrencyResponse")>  _
        Function GetGlobalCurrencyAsync(ByVal request As GetGlobalCurrencyRequest) As System.Threading.Tasks.Task(Of GetGlobalCurrencyResponse)
        
        ''' <summary>
        ''' The request is wrapped in GetExchangeRateRequest and the reply in
        ''' GetExchangeRateResponse, so any field added on the server appears here only after those
        ''' generated types are refreshed. Until then XmlSerializer skips the new reply element and
        ''' the caller does not see it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExchangeRate", ReplyAction:="http://tempuri.org/IUtilityService/GetExchangeRateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetExchangeRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetExchangeRate(ByVal request As GetExchangeRateRequest) As GetExchangeRateResponse
        
        ''' <summary>
        ''' The synchronous and Task forms send the same bytes, so a caller can switch between them
        ''' without any change on the server. Only where the exceptions are thrown changes: at the
        ''' call for the synchronous form, at the await for this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExchangeRate", ReplyAction:="http://tempuri.org/IUtilityService/GetExchangeRateResponse")>  _
        Function GetExchangeRateAsync(ByVal request As GetExchangeRateRequest) As System.Threading.Tasks.Task(Of GetExchangeRateResponse)
        
        ''' <summary>
        ''' GetDesc follows the standard pattern in this contract. There is one request type and one
        ''' response type, the action is the method name under the tempuri.org base, and the fault
        ''' action is that name plus "ServiceFaultFault". Renaming the method would change all three
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDesc", ReplyAction:="http://tempuri.org/IUtilityService/GetDescResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetDesc(ByVal request As GetDescRequest) As GetDescResponse
        
        ''' <summary>
        ''' The action and reply action here must stay identical to those on GetDesc. Otherwise WCF
        ''' would see two operations with different names sharing neither action, and the pairing
        ''' would fail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDesc", ReplyAction:="http://tempuri.org/IUtilityService/GetDescResponse")>  _
        Function GetDescAsync(ByVal request As GetDescRequest) As System.Threading.Tasks.Task(Of GetDescResponse)
        
        ''' <summary>
        ''' GetFinYearStart and GetFinYearEnd are separate operations with separate request types,
        ''' even though their names match apart from Start and End. Each needs its own case-exact
        ''' action on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearStart", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearStartResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFinYearStartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFinYearStart(ByVal request As GetFinYearStartRequest) As GetFinYearStartResponse
        
        ''' <summary>
        ''' A fault raised by the service for GetFinYearStart reaches this Task as FaultException(Of
        ''' ServiceFault) once awaited. Any other server error arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearStart", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearStartResponse")>  _
        Function GetFinYearStartAsync(ByVal request As GetFinYearStartRequest) As System.Threading.Tasks.Task(Of GetFinYearStartResponse)
        
        ''' <summary>
        ''' The reply action appends "Response" to the operation name, giving GetFinYearEndResponse.
        ''' If the server's reply carries a different action, the client rejects the reply even when
        ''' the body is well formed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearEnd", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearEndResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFinYearEndServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFinYearEnd(ByVal request As GetFinYearEndRequest) As GetFinYearEndResponse
        
        ''' <summary>
        ''' The Task twin for GetFinYearEnd must keep the GetFinYearEndRequest parameter type,
        ''' because the pairing requires the same message on both declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFinYearEnd", ReplyAction:="http://tempuri.org/IUtilityService/GetFinYearEndResponse")>  _
        Function GetFinYearEndAsync(ByVal request As GetFinYearEndRequest) As System.Threading.Tasks.Task(Of GetFinYearEndResponse)
        
        ''' <summary>
        ''' GetCompanySetting takes its argument in a GetCompanySettingRequest wrapper, so its wire
        ''' shape is set by that type's members and their XmlSerializer attributes, not by this
        ''' method signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCompanySetting", ReplyAction:="http://tempuri.org/IUtilityService/GetCompanySettingResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCompanySettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetCompanySetting(ByVal request As GetCompanySettingRequest) As GetCompanySettingResponse
        
        ''' <summary>
        ''' Calling this twin from a UI thread does not block while the reply is pending, unlike
        ''' GetCompanySetting. Code that continues after the await may resume on the captured
        ''' context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCompanySetting", ReplyAction:="http://tempuri.org/IUtilityService/GetCompanySettingResponse")>  _
        Function GetCompanySettingAsync(ByVal request As GetCompanySettingRequest) As System.Threading.Tasks.Task(Of GetCompanySettingResponse)
        
        ''' <summary>
        ''' CheckRecExist returns a response object rather than a bare Boolean. Whatever the service
        ''' reports has to be read from a field of CheckRecExistResponse, and a missing reply
        ''' element leaves that field at its default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckRecExist", ReplyAction:="http://tempuri.org/IUtilityService/CheckRecExistResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/CheckRecExistServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function CheckRecExist(ByVal request As CheckRecExistRequest) As CheckRecExistResponse
        
        ''' <summary>
        ''' This twin sends the same CheckRecExist message. Any exception (fault, timeout or
        ''' communication error) appears when the Task is awaited, never as a value inside the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckRecExist", ReplyAction:="http://tempuri.org/IUtilityService/CheckRecExistResponse")>  _
        Function CheckRecExistAsync(ByVal request As CheckRecExistRequest) As System.Threading.Tasks.Task(Of CheckRecExistResponse)
        
        ''' <summary>
        ''' The GetCloseCycle action and its fault action, GetCloseCycleServiceFaultFault, are fixed
        ''' strings. Renaming the method without regenerating would change the operation name but
        ''' not these explicit actions, leaving the contract out of step with itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCloseCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCloseCycleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCloseCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetCloseCycle(ByVal request As GetCloseCycleRequest) As GetCloseCycleResponse
        
        ''' <summary>
        ''' The Task twin repeats only the action pair. The XmlSerializerFormat and FaultContract
        ''' attributes on GetCloseCycle govern this call as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCloseCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCloseCycleResponse")>  _
        Function GetCloseCycleAsync(ByVal request As GetCloseCycleRequest) As System.Threading.Tasks.Task(Of GetCloseCycleResponse)
        
        ''' <summary>
        ''' GetLookUpData uses the request-reply pattern. The reply is read in full before the
        ''' method returns, so a large reply is held in memory up to the binding's message size
        ''' limits. A reply over those limits fails as a communication error, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLookUpData", ReplyAction:="http://tempuri.org/IUtilityService/GetLookUpDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetLookUpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetLookUpData(ByVal request As GetLookUpDataRequest) As GetLookUpDataResponse
        
        ''' <summary>
        ''' Because every call is a network round trip, repeated awaits of new GetLookUpDataAsync
        ''' calls each reach the service. Nothing on this contract caches a previous reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetLookUpData", ReplyAction:="http://tempuri.org/IUtilityService/GetLookUpDataResponse")>  _
        Function GetLookUpDataAsync(ByVal request As GetLookUpDataRequest) As System.Threading.Tasks.Task(Of GetLookUpDataResponse)
        
        ''' <summary>
        ''' g_dtSysNow takes no arguments but is still a request-reply call over the network, so
        ''' each use costs a round trip. The Date comes from the service and can differ from the
        ''' local clock. The operation name is taken from the method name, so the method keeps this
        ''' spelling even though it looks like a variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/g_dtSysNow", ReplyAction:="http://tempuri.org/IUtilityService/g_dtSysNowResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/g_dtSysNowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function g_dtSysNow() As Date
        
        ''' <summary>
        ''' Same message as g_dtSysNow above; each await is a separate round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/g_dtSysNow", ReplyAction:="http://tempuri.org/IUtilityService/g_dtSysNowResponse")>  _
        Function g_dtSysNowAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' GetColList follows the request/response wrapper pattern, with GetColListRequest in and
        ''' GetColListResponse out. Its fault detail must be the ServiceFault element in the
        ''' namespace given here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetColList", ReplyAction:="http://tempuri.org/IUtilityService/GetColListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetColListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetColList(ByVal request As GetColListRequest) As GetColListResponse
        
        ''' <summary>
        ''' Pairs with GetColList by name and matching action. Changing either action string on only
        ''' one of the two breaks contract validation when the channel is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetColList", ReplyAction:="http://tempuri.org/IUtilityService/GetColListResponse")>  _
        Function GetColListAsync(ByVal request As GetColListRequest) As System.Threading.Tasks.Task(Of GetColListResponse)
        
        ''' <summary>
        ''' The operation name GetNoOfSettleDays is taken from the method name and is already
        ''' written into the action strings. A rename has to change the action, reply action and
        ''' fault action together, and the server must match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetNoOfSettleDays", ReplyAction:="http://tempuri.org/IUtilityService/GetNoOfSettleDaysResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetNoOfSettleDaysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetNoOfSettleDays(ByVal request As GetNoOfSettleDaysRequest) As GetNoOfSettleDaysResponse
        
        ''' <summary>
        ''' The Task completes with a GetNoOfSettleDaysResponse once the reply arrives. Which fields
        ''' are filled depends on the response type, not on anything in this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetNoOfSettleDays", ReplyAction:="http://tempuri.org/IUtilityService/GetNoOfSettleDaysResponse")>  _
        Function GetNoOfSettleDaysAsync(ByVal request As GetNoOfSettleDaysRequest) As System.Threading.Tasks.Task(Of GetNoOfSettleDaysResponse)
        
        ''' <summary>
        ''' GetDynamicData sends whatever the GetDynamicDataRequest serializes to. XmlSerializer
        ''' writes only the public members of that type, so data held elsewhere in the caller never
        ''' reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDynamicData", ReplyAction:="http://tempuri.org/IUtilityService/GetDynamicDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDynamicDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetDynamicData(ByVal request As GetDynamicDataRequest) As GetDynamicDataResponse
        
        ''' <summary>
        ''' The Task twin for GetDynamicData uses the same timeout, serializer and fault handling,
        ''' because WCF treats the pair as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDynamicData", ReplyAction:="http://tempuri.org/IUtilityService/GetDynamicDataResponse")>  _
        Function GetDynamicDataAsync(ByVal request As GetDynamicDataRequest) As System.Threading.Tasks.Task(Of GetDynamicDataResponse)
        
        ''' <summary>
        ''' GetCounterPartyCode has its own action, so its request never reaches another operation's
        ''' handler even if the request types happen to be shaped alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCounterPartyCode", ReplyAction:="http://tempuri.org/IUtilityService/GetCounterPartyCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCounterPartyCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetCounterPartyCode(ByVal request As GetCounterPartyCodeRequest) As GetCounterPartyCodeResponse
        
        ''' <summary>
        ''' The synchronous twin blocks the calling thread for the full round trip. This form frees
        ''' the thread while the reply is pending, but the message and the errors are the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCounterPartyCode", ReplyAction:="http://tempuri.org/IUtilityService/GetCounterPartyCodeResponse")>  _
        Function GetCounterPartyCodeAsync(ByVal request As GetCounterPartyCodeRequest) As System.Threading.Tasks.Task(Of GetCounterPartyCodeResponse)
        
        ''' <summary>
        ''' Like every operation here, this one is request-reply. If the reply is lost to a timeout
        ''' or a broken connection, the caller cannot tell from this contract whether the service
        ''' applied the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/UpdateBackDateTBStamp", ReplyAction:="http://tempuri.org/IUtilityService/UpdateBackDateTBStampResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/UpdateBackDateTBStampServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function UpdateBackDateTBStamp(ByVal request As UpdateBackDateTBStampRequest) As UpdateBackDateTBStampResponse
        
        ''' <summary>
        ''' A TimeoutException or CommunicationException from this Task says only that no reply
        ''' arrived. It does not say whether the update was applied, so a caller that simply repeats
        ''' the call may apply it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/UpdateBackDateTBStamp", ReplyAction:="http://tempuri.org/IUtilityService/UpdateBackDateTBStampResponse")>  _
        Function UpdateBackDateTBStampAsync(ByVal request As UpdateBackDateTBStampRequest) As System.Threading.Tasks.Task(Of UpdateBackDateTBStampResponse)
        
        ''' <summary>
        ''' GetDBServerName is an ordinary request-reply call with a wrapper type. Its ServiceFault
        ''' detail is matched through the same Name and Namespace as every other operation in this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDBServerName", ReplyAction:="http://tempuri.org/IUtilityService/GetDBServerNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetDBServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetDBServerName(ByVal request As GetDBServerNameRequest) As GetDBServerNameResponse
        
        ''' <summary>
        ''' This twin shares the GetDBServerName action pair, and faults appear when the returned
        ''' Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetDBServerName", ReplyAction:="http://tempuri.org/IUtilityService/GetDBServerNameResponse")>  _
        Function GetDBServerNameAsync(ByVal request As GetDBServerNameRequest) As System.Threading.Tasks.Task(Of GetDBServerNameResponse)
        
        ''' <summary>
        ''' getRollCheckDate keeps its lower-case first letter because the operation name comes from
        ''' the method name. Changing the case would change the message the server expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/getRollCheckDate", ReplyAction:="http://tempuri.org/IUtilityService/getRollCheckDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/getRollCheckDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function getRollCheckDate() As Date
        
        ''' <summary>
        ''' The pairing needs the exact synchronous name plus "Async", so the lower-case first
        ''' letter stays here too. WCF strips "Async" to get getRollCheckDate, and with no
        ''' parameters the request body is only the empty wrapper element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/getRollCheckDate", ReplyAction:="http://tempuri.org/IUtilityService/getRollCheckDateResponse")>  _
        Function getRollCheckDateAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' GettheTableForReport keeps its lower-case "the" because the action strings spell it that
        ''' way and are compared case-sensitively. A name corrected to "GetTheTableForReport" would
        ''' no longer match the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GettheTableForReport", ReplyAction:="http://tempuri.org/IUtilityService/GettheTableForReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GettheTableForReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GettheTableForReport(ByVal request As GettheTableForReportRequest) As GettheTableForReportResponse
        
        ''' <summary>
        ''' The twin must use the same spelling, GettheTableForReport plus "Async", so that WCF
        ''' pairs it with the synchronous operation instead of treating it as a new one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GettheTableForReport", ReplyAction:="http://tempuri.org/IUtilityService/GettheTableForReportResponse")>  _
        Function GettheTableForReportAsync(ByVal request As GettheTableForReportRequest) As System.Threading.Tasks.Task(Of GettheTableForReportResponse)
        
        ''' <summary>
        ''' GetCycleDetails is separate from the GetFundCycle, GetStockCycle and GetCashCycle
        ''' operations, each with its own action. Shared words in the names create no link on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCycleDetails", ReplyAction:="http://tempuri.org/IUtilityService/GetCycleDetailsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetCycleDetails(ByVal request As GetCycleDetailsRequest) As GetCycleDetailsResponse
        
        ''' <summary>
        ''' The reply action GetCycleDetailsResponse must match the server's reply exactly, or the
        ''' client discards the reply and the awaited Task fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCycleDetails", ReplyAction:="http://tempuri.org/IUtilityService/GetCycleDetailsResponse")>  _
        Function GetCycleDetailsAsync(ByVal request As GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of GetCycleDetailsResponse)
        
        ''' <summary>
        ''' Each call to GetUserSession is an independent request-reply exchange. This contract
        ''' declares no session mode, so nothing here ties one call to the next beyond what the
        ''' request carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetUserSession", ReplyAction:="http://tempuri.org/IUtilityService/GetUserSessionResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetUserSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetUserSession(ByVal request As GetUserSessionRequest) As GetUserSessionResponse
        
        ''' <summary>
        ''' The Task twin for GetUserSession; serializer, fault contract and action pair are shared
        ''' with the synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetUserSession", ReplyAction:="http://tempuri.org/IUtilityService/GetUserSessionResponse")>  _
        Function GetUserSessionAsync(ByVal request As GetUserSessionRequest) As System.Threading.Tasks.Task(Of GetUserSessionResponse)
        
        ''' <summary>
        ''' Returns a bare Boolean. A transport failure or a fault arrives as an exception, never as
        ''' False, so a False result always comes from the service's own reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFixProtocolConnect", ReplyAction:="http://tempuri.org/IUtilityService/GetFixProtocolConnectResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFixProtocolConnectServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFixProtocolConnect() As Boolean
        
        ''' <summary>
        ''' The Boolean becomes available only when the awaited Task completes. A faulted Task
        ''' throws instead of yielding False, as with the synchronous form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFixProtocolConnect", ReplyAction:="http://tempuri.org/IUtilityService/GetFixProtocolConnectResponse")>  _
        Function GetFixProtocolConnectAsync() As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' AutoCreateSecurity is request-reply, so the caller waits for AutoCreateSecurityResponse
        ''' or a fault. If no reply arrives, the caller cannot tell from this contract whether the
        ''' service acted on the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/AutoCreateSecurity", ReplyAction:="http://tempuri.org/IUtilityService/AutoCreateSecurityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/AutoCreateSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function AutoCreateSecurity(ByVal request As AutoCreateSecurityRequest) As AutoCreateSecurityResponse
        
        ''' <summary>
        ''' Same message as AutoCreateSecurity. Awaiting the Task is where the reply, or any fault
        ''' or transport failure, is observed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/AutoCreateSecurity", ReplyAction:="http://tempuri.org/IUtilityService/AutoCreateSecurityResponse")>  _
        Function AutoCreateSecurityAsync(ByVal request As AutoCreateSecurityRequest) As System.Threading.Tasks.Task(Of AutoCreateSecurityResponse)
        
        ''' <summary>
        ''' CalcCcyPairExchgRate carries its inputs in CalcCcyPairExchgRateRequest. Any numeric
        ''' fields are written as XML text by XmlSerializer and parsed back on the server, so both
        ''' sides see the same value only if they use the same XML types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRate", ReplyAction:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function CalcCcyPairExchgRate(ByVal request As CalcCcyPairExchgRateRequest) As CalcCcyPairExchgRateResponse
        
        ''' <summary>
        ''' The Task twin uses the CalcCcyPairExchgRate action. The abbreviated spelling must match
        ''' the server exactly, since actions are compared character by character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRate", ReplyAction:="http://tempuri.org/IUtilityService/CalcCcyPairExchgRateResponse")>  _
        Function CalcCcyPairExchgRateAsync(ByVal request As CalcCcyPairExchgRateRequest) As System.Threading.Tasks.Task(Of CalcCcyPairExchgRateResponse)
        
        ''' <summary>
        ''' GetAmountByCcyPairExchg has its own action, separate from CalcCcyPairExchgRate, even
        ''' though both names include the same currency-pair wording. The two are dispatched
        ''' independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchg", ReplyAction:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchgResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchgServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetAmountByCcyPairExchg(ByVal request As GetAmountByCcyPairExchgRequest) As GetAmountByCcyPairExchgResponse
        
        ''' <summary>
        ''' Pairs with GetAmountByCcyPairExchg through the "Async" suffix and the identical action
        ''' pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchg", ReplyAction:="http://tempuri.org/IUtilityService/GetAmountByCcyPairExchgResponse")>  _
        Function GetAmountByCcyPairExchgAsync(ByVal request As GetAmountByCcyPairExchgRequest) As System.Threading.Tasks.Task(Of GetAmountByCcyPairExchgResponse)
        
        ''' <summary>
        ''' v_iEncryptDecrypt is a bare Integer with no named values in this contract, so whatever
        ''' Integer the caller passes is sent as is. As with GetFixProtocolConnect, a failure
        ''' arrives as an exception, not as a False result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/PerformEncryptionDecryption", ReplyAction:="http://tempuri.org/IUtilityService/PerformEncryptionDecryptionResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/PerformEncryptionDecryptionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean
        
        ''' <summary>
        ''' v_iEncryptDecrypt keeps the synchronous parameter's name and type, because the element
        ''' name on the wire is taken from it. The Boolean is available only after the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/PerformEncryptionDecryption", ReplyAction:="http://tempuri.org/IUtilityService/PerformEncryptionDecryptionResponse")>  _
        Function PerformEncryptionDecryptionAsync(ByVal v_iEncryptDecrypt As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' GetGSTRateByCountryNDate keeps the "N" in its name because the action strings are built
        ''' from it. The service reads its inputs from GetGSTRateByCountryNDateRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDate", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetGSTRateByCountryNDate(ByVal request As GetGSTRateByCountryNDateRequest) As GetGSTRateByCountryNDateResponse
        
        ''' <summary>
        ''' The Task twin sends the same GetGSTRateByCountryNDate message. A declared fault becomes
        ''' FaultException(Of ServiceFault) at the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDate", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTRateByCountryNDateResponse")>  _
        Function GetGSTRateByCountryNDateAsync(ByVal request As GetGSTRateByCountryNDateRequest) As System.Threading.Tasks.Task(Of GetGSTRateByCountryNDateResponse)
        
        ''' <summary>
        ''' Returns a bare Double, written as xs:double. NaN and the infinities travel as "NaN",
        ''' "INF" and "-INF" rather than failing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBndYieldTolerance", ReplyAction:="http://tempuri.org/IUtilityService/GetBndYieldToleranceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBndYieldToleranceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetBndYieldTolerance() As Double
        
        ''' <summary>
        ''' The Double from the reply is parsed from xs:double text, so special values come back as
        ''' Double.NaN or the infinities rather than raising an error. A caller comparing the result
        ''' must allow for them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBndYieldTolerance", ReplyAction:="http://tempuri.org/IUtilityService/GetBndYieldToleranceResponse")>  _
        Function GetBndYieldToleranceAsync() As System.Threading.Tasks.Task(Of Double)
        
        ''' <summary>
        ''' GetFundCycle, GetStockCycle and GetCashCycle have the same shape but three actions and
        ''' three request types, so each reaches its own server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCycleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFundCycle(ByVal request As GetFundCycleRequest) As GetFundCycleResponse
        
        ''' <summary>
        ''' The Task twin for GetFundCycle; its action pair must match the synchronous declaration
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCycleResponse")>  _
        Function GetFundCycleAsync(ByVal request As GetFundCycleRequest) As System.Threading.Tasks.Task(Of GetFundCycleResponse)
        
        ''' <summary>
        ''' GetStockCycle's fault action is GetStockCycleServiceFaultFault. The server has to emit
        ''' the ServiceFault detail under the Name and Namespace given here for the caller to
        ''' receive FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCycleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetStockCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetStockCycle(ByVal request As GetStockCycleRequest) As GetStockCycleResponse
        
        ''' <summary>
        ''' The twin sends the same GetStockCycle message, and its faults appear when the Task is
        ''' awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetStockCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetStockCycleResponse")>  _
        Function GetStockCycleAsync(ByVal request As GetStockCycleRequest) As System.Threading.Tasks.Task(Of GetStockCycleResponse)
        
        ''' <summary>
        ''' GetCashCycle is the third of the parallel cycle operations. Its request type is
        ''' GetCashCycleRequest, so a GetFundCycleRequest cannot be passed here by mistake.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCashCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCashCycleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetCashCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetCashCycle(ByVal request As GetCashCycleRequest) As GetCashCycleResponse
        
        ''' <summary>
        ''' The Task twin shares GetCashCycle's action pair and the serializer and fault settings of
        ''' the synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetCashCycle", ReplyAction:="http://tempuri.org/IUtilityService/GetCashCycleResponse")>  _
        Function GetCashCycleAsync(ByVal request As GetCashCycleRequest) As System.Threading.Tasks.Task(Of GetCashCycleResponse)
        
        ''' <summary>
        ''' CheckExtFundMng returns a response object. Any result must be read from
        ''' CheckExtFundMngResponse, where a reply element with the wrong name leaves the field at
        ''' its default instead of raising an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckExtFundMng", ReplyAction:="http://tempuri.org/IUtilityService/CheckExtFundMngResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/CheckExtFundMngServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function CheckExtFundMng(ByVal request As CheckExtFundMngRequest) As CheckExtFundMngResponse
        
        ''' <summary>
        ''' Same message as CheckExtFundMng; only where the exceptions are thrown differs between
        ''' the two forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/CheckExtFundMng", ReplyAction:="http://tempuri.org/IUtilityService/CheckExtFundMngResponse")>  _
        Function CheckExtFundMngAsync(ByVal request As CheckExtFundMngRequest) As System.Threading.Tasks.Task(Of CheckExtFundMngResponse)
        
        ''' <summary>
        ''' GetFundCshAccruedValuation keeps the abbreviated "Csh" because the action strings
        ''' contain it. Spelling it out would produce an action the server does not recognize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuation", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetFundCshAccruedValuation(ByVal request As GetFundCshAccruedValuationRequest) As GetFundCshAccruedValuationResponse
        
        ''' <summary>
        ''' The Task twin must keep the abbreviated name plus "Async" so that WCF pairs it with
        ''' GetFundCshAccruedValuation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuation", ReplyAction:="http://tempuri.org/IUtilityService/GetFundCshAccruedValuationResponse")>  _
        Function GetFundCshAccruedValuationAsync(ByVal request As GetFundCshAccruedValuationRequest) As System.Threading.Tasks.Task(Of GetFundCshAccruedValuationResponse)
        
        ''' <summary>
        ''' Long action names like this one are compared in full and case-sensitively, including the
        ''' run of upper-case letters "AAA". A one-letter case change on either side makes the call
        ''' fail as an unknown action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoAAAPositionMstHstByFundGrpDate", ReplyAction:="http://tempuri.org/IUtilityService/GetBoAAAPositionMstHstByFundGrpDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBoAAAPositionMstHstByFundGrpDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetBoAAAPositionMstHstByFundGrpDate(ByVal request As GetBoAAAPositionMstHstByFundGrpDateRequest) As GetBoAAAPositionMstHstByFundGrpDateResponse
        
        ''' <summary>
        ''' The twin for GetBoAAAPositionMstHstByFundGrpDate; the action pair is copied exactly from
        ''' the synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoAAAPositionMstHstByFundGrpDate", ReplyAction:="http://tempuri.org/IUtilityService/GetBoAAAPositionMstHstByFundGrpDateResponse")>  _
        Function GetBoAAAPositionMstHstByFundGrpDateAsync(ByVal request As GetBoAAAPositionMstHstByFundGrpDateRequest) As System.Threading.Tasks.Task(Of GetBoAAAPositionMstHstByFundGrpDateResponse)
        
        ''' <summary>
        ''' StockViewDropdownList uses the same request-reply wrapper pattern as the other
        ''' operations. The reply is deserialized in full before the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/StockViewDropdownList", ReplyAction:="http://tempuri.org/IUtilityService/StockViewDropdownListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/StockViewDropdownListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function StockViewDropdownList(ByVal request As StockViewDropdownListRequest) As StockViewDropdownListResponse
        
        ''' <summary>
        ''' The Task twin of StockViewDropdownList. Its action and reply action must stay identical
        ''' to the synchronous ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/StockViewDropdownList", ReplyAction:="http://tempuri.org/IUtilityService/StockViewDropdownListResponse")>  _
        Function StockViewDropdownListAsync(ByVal request As StockViewDropdownListRequest) As System.Threading.Tasks.Task(Of StockViewDropdownListResponse)
        
        ''' <summary>
        ''' This is the longest action in the contract, but the rule is the same: base address plus
        ''' operation name, with "Response" for the reply and "ServiceFaultFault" for the fault.
        ''' Each of the three strings must match the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoAAANavTwrrHstProductMarketValueChartData", ReplyAction:="http://tempuri.org/IUtilityService/GetBoAAANavTwrrHstProductMarketValueChartDataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetBoAAANavTwrrHstProductMarketValueChartDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetBoAAANavTwrrHstProductMarketValueChartData(ByVal request As GetBoAAANavTwrrHstProductMarketValueChartDataRequest) As GetBoAAANavTwrrHstProductMarketValueChartDataResponse
        
        ''' <summary>
        ''' Pairs with GetBoAAANavTwrrHstProductMarketValueChartData by appending "Async". Any
        ''' difference in the stem breaks the pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetBoAAANavTwrrHstProductMarketValueChartData", ReplyAction:="http://tempuri.org/IUtilityService/GetBoAAANavTwrrHstProductMarketValueChartDataResponse")>  _
        Function GetBoAAANavTwrrHstProductMarketValueChartDataAsync(ByVal request As GetBoAAANavTwrrHstProductMarketValueChartDataRequest) As System.Threading.Tasks.Task(Of GetBoAAANavTwrrHstProductMarketValueChartDataResponse)
        
        ''' <summary>
        ''' GetTranInvType follows the standard request and response wrapper pattern with its own
        ''' action. Its wire content is set by GetTranInvTypeRequest and GetTranInvTypeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTranInvType", ReplyAction:="http://tempuri.org/IUtilityService/GetTranInvTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetTranInvTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetTranInvType(ByVal request As GetTranInvTypeRequest) As GetTranInvTypeResponse
        
        ''' <summary>
        ''' The Task twin for GetTranInvType; the serializer and fault settings come from the
        ''' synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetTranInvType", ReplyAction:="http://tempuri.org/IUtilityService/GetTranInvTypeResponse")>  _
        Function GetTranInvTypeAsync(ByVal request As GetTranInvTypeRequest) As System.Threading.Tasks.Task(Of GetTranInvTypeResponse)
        
        ''' <summary>
        ''' GetExpFlagByFund and GetGSTExpFlagByFund differ only by the "GST" prefix but have
        ''' separate actions and request types. A call to one never reaches the other's handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetExpFlagByFundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetExpFlagByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetExpFlagByFund(ByVal request As GetExpFlagByFundRequest) As GetExpFlagByFundResponse
        
        ''' <summary>
        ''' Same GetExpFlagByFund message; faults and timeouts surface at the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetExpFlagByFundResponse")>  _
        Function GetExpFlagByFundAsync(ByVal request As GetExpFlagByFundRequest) As System.Threading.Tasks.Task(Of GetExpFlagByFundResponse)
        
        ''' <summary>
        ''' GetGSTExpFlagByFund has its own fault action, GetGSTExpFlagByFundServiceFaultFault. It
        ''' uses the same ServiceFault detail type as every other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetGSTExpFlagByFund(ByVal request As GetGSTExpFlagByFundRequest) As GetGSTExpFlagByFundResponse
        
        ''' <summary>
        ''' The twin keeps GetGSTExpFlagByFund's action pair and request type unchanged, because
        ''' both declarations describe one message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFund", ReplyAction:="http://tempuri.org/IUtilityService/GetGSTExpFlagByFundResponse")>  _
        Function GetGSTExpFlagByFundAsync(ByVal request As GetGSTExpFlagByFundRequest) As System.Threading.Tasks.Task(Of GetGSTExpFlagByFundResponse)
        
        ''' <summary>
        ''' GetSchedulerTaskView returns a response object and declares the same ServiceFault
        ''' contract. A server error not sent as that fault reaches the caller as a plain
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetSchedulerTaskView", ReplyAction:="http://tempuri.org/IUtilityService/GetSchedulerTaskViewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/GetSchedulerTaskViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Function GetSchedulerTaskView(ByVal request As GetSchedulerTaskViewRequest) As GetSchedulerTaskViewResponse
        
        ''' <summary>
        ''' The Task twin for GetSchedulerTaskView, sharing its action pair and taking its
        ''' serializer and fault settings from the synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/GetSchedulerTaskView", ReplyAction:="http://tempuri.org/IUtilityService/GetSchedulerTaskViewResponse")>  _
        Function GetSchedulerTaskViewAsync(ByVal request As GetSchedulerTaskViewRequest) As System.Threading.Tasks.Task(Of GetSchedulerTaskViewResponse)
        
        ''' <summary>
        ''' Declared as a Sub, but it has a ReplyAction and is not marked IsOneWay, so it is
        ''' request-reply. The call blocks until the service answers or faults, and a ServiceFault
        ''' still reaches the caller. Marking it one-way on this side alone would break the exchange
        ''' with a server that sends a reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/RestartTaskSchedulerTask", ReplyAction:="http://tempuri.org/IUtilityService/RestartTaskSchedulerTaskResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IUtilityService/RestartTaskSchedulerTaskServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
        Sub RestartTaskSchedulerTask()
        
        ''' <summary>
        ''' Returns a non-generic Task that completes when the empty reply arrives. A server fault
        ''' is raised when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUtilityService/RestartTaskSchedulerTask", ReplyAction:="http://tempuri.org/IUtilityService/RestartTaskSchedulerTaskResponse")>  _
        Function RestartTaskSchedulerTaskAsync() As System.Threading.Tasks.Task
        
    End Interface
    
End Namespace
