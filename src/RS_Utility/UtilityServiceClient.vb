' Client proxy that forwards a set of utility operations, such as rounding, business and work
' dates, currencies, exchange rates, table lookups, cycles and fund flags, to a remote service
' through the single channel kept by its ClientBase base. Most operations come in two layers. One
' member takes a request object, implements the IUtilityService contract, and hands the request
' straight to MyBase.Channel. A plain-argument overload copies its arguments into a new request,
' calls that member through the interface, and unwraps one result field. Operations whose contract
' takes plain parameters skip the wrapping. Nothing is computed or cached on this side, and once a
' communication failure faults the shared channel, later calls on the same instance fail as well.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Utility
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class UtilityServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Utility.IUtilityService)
        Implements SylaNia.RS_Utility.IUtilityService
        
        ''' <summary>
        ''' Uses the client endpoint in the application configuration whose contract matches
        ''' IUtilityService. The ClientBase base throws when no such endpoint exists or when several
        ''' match, so a configuration with more than one entry for this contract needs one of the
        ''' named overloads below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint whose configured name equals the argument and takes binding,
        ''' address and behaviours from that entry. A name that is not in the configuration makes
        ''' the base constructor throw before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry but replaces its
        ''' address with the given URI text, so one entry can point at different hosts. The text is
        ''' turned into an endpoint address by the base, and a malformed URI fails there, not at the
        ''' first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller passes an EndpointAddress, which can also carry
        ''' identity and address headers that a plain URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all. Timeouts, message size quotas
        ''' and security then come only from the binding object passed in, so a binding with default
        ''' quotas can reject large DataTable replies that a configured endpoint would accept.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-object layer: the request is handed unchanged to the shared channel, which
        ''' serializes it, sends it and blocks until the reply arrives or the binding's send timeout
        ''' expires. The Advanced browsable state keeps this shape out of ordinary IntelliSense
        ''' lists, so callers normally see the plain-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CurrencyRound(ByVal request As CurrencyRoundRequest) As CurrencyRoundResponse Implements IUtilityService.CurrencyRound
            Return MyBase.Channel.CurrencyRound(request)
        End Function
        
        ''' <summary>
        ''' Packs the amount and currency code into a fresh request and returns only
        ''' CurrencyRoundResult. Example: CurrencyRound(12.345, c) sends v_dAmount = 12.345 and
        ''' v_sCurrency = c and returns whatever Double the service puts in the result field; the
        ''' rounding rule itself is applied by the service, not here.
        ''' </summary>
        Public Function CurrencyRound(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As Double
            Dim inValue As CurrencyRoundRequest = New CurrencyRoundRequest()
            inValue.v_dAmount = v_dAmount
            inValue.v_sCurrency = v_sCurrency
            ' Casting Me to IUtilityService reaches whichever member of this class implements the
            ' contract method, whatever its local name. The same pattern is what lets the wrappers
            ' below reach members named with the RS_Utility_IUtilityService_ prefix, which no
            ' plain call by the operation name would find.
            Dim retVal As CurrencyRoundResponse = CType(Me,IUtilityService).CurrencyRound(inValue)
            Return retVal.CurrencyRoundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CurrencyRoundAsync(ByVal request As CurrencyRoundRequest) As System.Threading.Tasks.Task(Of CurrencyRoundResponse) Implements IUtilityService.CurrencyRoundAsync
            Return MyBase.Channel.CurrencyRoundAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a task for the whole CurrencyRoundResponse
        ''' rather than a Double, so callers await it and read CurrencyRoundResult themselves. The
        ''' request is built synchronously before the task is handed back.
        ''' </summary>
        Public Function CurrencyRoundAsync(ByVal v_dAmount As Double, ByVal v_sCurrency As String) As System.Threading.Tasks.Task(Of CurrencyRoundResponse)
            Dim inValue As CurrencyRoundRequest = New CurrencyRoundRequest()
            inValue.v_dAmount = v_dAmount
            inValue.v_sCurrency = v_sCurrency
            Return CType(Me,IUtilityService).CurrencyRoundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The CustomRound request and response both carry v_dUFV, so this operation returns a
        ''' value through a request field as well as through CustomRoundResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CustomRound(ByVal request As CustomRoundRequest) As CustomRoundResponse Implements IUtilityService.CustomRound
            Return MyBase.Channel.CustomRound(request)
        End Function
        
        ''' <summary>
        ''' v_dUFV is ByRef: its current value is sent in the request, and after the reply it is
        ''' overwritten with the response's v_dUFV, while the String result is the return value.
        ''' Example: with x = 1.23456, CustomRound(x, 2, opt) sends 1.23456, 2 and opt, then x holds
        ''' whatever v_dUFV the service sent back.
        ''' </summary>
        Public Function CustomRound(ByRef v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer) As String
            Dim inValue As CustomRoundRequest = New CustomRoundRequest()
            inValue.v_dUFV = v_dUFV
            inValue.v_iRoundDecPoint = v_iRoundDecPoint
            inValue.v_iRoundOpt = v_iRoundOpt
            Dim retVal As CustomRoundResponse = CType(Me,IUtilityService).CustomRound(inValue)
            ' The copy back runs only after the call returns, so if the channel throws, the
            ' caller's variable keeps the value it had before the call.
            v_dUFV = retVal.v_dUFV
            Return retVal.CustomRoundResult
        End Function
        
        ''' <summary>
        ''' This operation has no plain-argument async overload, because a ByRef value could not be
        ''' written back once the task has been returned. Asynchronous callers fill a
        ''' CustomRoundRequest themselves and read both v_dUFV and CustomRoundResult from the
        ''' completed response.
        ''' </summary>
        Public Function CustomRoundAsync(ByVal request As CustomRoundRequest) As System.Threading.Tasks.Task(Of CustomRoundResponse) Implements IUtilityService.CustomRoundAsync
            Return MyBase.Channel.CustomRoundAsync(request)
        End Function
        
        ''' <summary>
        ''' The contract for this operation takes plain parameters, so there is no request wrapper:
        ''' both integers go to the channel as they are and the Date reply is returned directly.
        ''' This client checks neither value, so zero or negative cycles and ranges reach the
        ''' service unchanged.
        ''' </summary>
        Public Function GetBoBizDate(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As Date Implements IUtilityService.GetBoBizDate
            Return MyBase.Channel.GetBoBizDate(v_iCycle, v_iDateRange)
        End Function
        
        ''' <summary>
        ''' Yields Task(Of Date) rather than a response object because the contract itself returns
        ''' Date for this operation.
        ''' </summary>
        Public Function GetBoBizDateAsync(ByVal v_iCycle As Integer, ByVal v_iDateRange As Integer) As System.Threading.Tasks.Task(Of Date) Implements IUtilityService.GetBoBizDateAsync
            Return MyBase.Channel.GetBoBizDateAsync(v_iCycle, v_iDateRange)
        End Function
        
        ''' <summary>
        ''' The prefixed name keeps this contract member apart from the plain GetFundCurrency
        ''' overload. It is reached through an IUtilityService reference, or through the interface
        ''' cast in that overload, not by the name GetFundCurrency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCurrency(ByVal request As GetFundCurrencyRequest) As GetFundCurrencyResponse Implements IUtilityService.GetFundCurrency
            Return MyBase.Channel.GetFundCurrency(request)
        End Function
        
        ''' <summary>
        ''' Returns GetFundCurrencyResult as the fund's currency text. An unknown or empty fund code
        ''' is sent as it is, and what comes back for it is decided by the service.
        ''' </summary>
        Public Function GetFundCurrency(ByVal v_sFundCode As String) As String
            Dim inValue As GetFundCurrencyRequest = New GetFundCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetFundCurrencyResponse = CType(Me,IUtilityService).GetFundCurrency(inValue)
            Return retVal.GetFundCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCurrencyAsync(ByVal request As GetFundCurrencyRequest) As System.Threading.Tasks.Task(Of GetFundCurrencyResponse) Implements IUtilityService.GetFundCurrencyAsync
            Return MyBase.Channel.GetFundCurrencyAsync(request)
        End Function
        
        ''' <summary>
        ''' The task carries the whole GetFundCurrencyResponse; the currency string is in its
        ''' GetFundCurrencyResult field.
        ''' </summary>
        Public Function GetFundCurrencyAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetFundCurrencyResponse)
            Dim inValue As GetFundCurrencyRequest = New GetFundCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).GetFundCurrencyAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetStockCurrency(ByVal request As GetStockCurrencyRequest) As GetStockCurrencyResponse Implements IUtilityService.GetStockCurrency
            Return MyBase.Channel.GetStockCurrency(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetFundCurrency but keyed by stock code; the currency text comes back
        ''' from GetStockCurrencyResult.
        ''' </summary>
        Public Function GetStockCurrency(ByVal v_sStockCode As String) As String
            Dim inValue As GetStockCurrencyRequest = New GetStockCurrencyRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetStockCurrencyResponse = CType(Me,IUtilityService).GetStockCurrency(inValue)
            Return retVal.GetStockCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetStockCurrencyAsync(ByVal request As GetStockCurrencyRequest) As System.Threading.Tasks.Task(Of GetStockCurrencyResponse) Implements IUtilityService.GetStockCurrencyAsync
            Return MyBase.Channel.GetStockCurrencyAsync(request)
        End Function
        
        Public Function GetStockCurrencyAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetStockCurrencyResponse)
            Dim inValue As GetStockCurrencyRequest = New GetStockCurrencyRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,IUtilityService).GetStockCurrencyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' No request wrapper here either: the Date goes through as a contract parameter and the
        ''' Date reply is returned exactly as received, with no local calendar logic.
        ''' </summary>
        Public Function GetLstBizDateByDate(ByVal v_dtBizDate As Date) As Date Implements IUtilityService.GetLstBizDateByDate
            Return MyBase.Channel.GetLstBizDateByDate(v_dtBizDate)
        End Function
        
        Public Function GetLstBizDateByDateAsync(ByVal v_dtBizDate As Date) As System.Threading.Tasks.Task(Of Date) Implements IUtilityService.GetLstBizDateByDateAsync
            Return MyBase.Channel.GetLstBizDateByDateAsync(v_dtBizDate)
        End Function
        
        ''' <summary>
        ''' This is a prefixed interface implementation. The plain-argument GetFendarenRunNo below is
        ''' the public entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFendarenRunNo(ByVal request As GetFendarenRunNoRequest) As GetFendarenRunNoResponse Implements IUtilityService.GetFendarenRunNo
            Return MyBase.Channel.GetFendarenRunNo(request)
        End Function
        
        ''' <summary>
        ''' Nothing is cached on this side, so every call is a separate round trip with the mode
        ''' code and returns whatever run number the service hands back at that moment.
        ''' </summary>
        Public Function GetFendarenRunNo(ByVal v_ModeCode As String) As String
            Dim inValue As GetFendarenRunNoRequest = New GetFendarenRunNoRequest()
            inValue.v_ModeCode = v_ModeCode
            Dim retVal As GetFendarenRunNoResponse = CType(Me,IUtilityService).GetFendarenRunNo(inValue)
            Return retVal.GetFendarenRunNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFendarenRunNoAsync(ByVal request As GetFendarenRunNoRequest) As System.Threading.Tasks.Task(Of GetFendarenRunNoResponse) Implements IUtilityService.GetFendarenRunNoAsync
            Return MyBase.Channel.GetFendarenRunNoAsync(request)
        End Function
        
        ''' <summary>
        ''' The task carries GetFendarenRunNoResponse. The run number is in GetFendarenRunNoResult.
        ''' </summary>
        Public Function GetFendarenRunNoAsync(ByVal v_ModeCode As String) As System.Threading.Tasks.Task(Of GetFendarenRunNoResponse)
            Dim inValue As GetFendarenRunNoRequest = New GetFendarenRunNoRequest()
            inValue.v_ModeCode = v_ModeCode
            Return CType(Me,IUtilityService).GetFendarenRunNoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation: the begin date and day count are passed straight to the
        ''' channel. Any weekday arithmetic, including what a negative or zero count means, happens
        ''' on the service.
        ''' </summary>
        Public Function GetWeekDay(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As Date Implements IUtilityService.GetWeekDay
            Return MyBase.Channel.GetWeekDay(v_dtBeginDate, v_iNoOfDay)
        End Function
        
        Public Function GetWeekDayAsync(ByVal v_dtBeginDate As Date, ByVal v_iNoOfDay As Integer) As System.Threading.Tasks.Task(Of Date) Implements IUtilityService.GetWeekDayAsync
            Return MyBase.Channel.GetWeekDayAsync(v_dtBeginDate, v_iNoOfDay)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDay(ByVal request As GetWorkDayRequest) As GetWorkDayResponse Implements IUtilityService.GetWorkDay
            Return MyBase.Channel.GetWorkDay(request)
        End Function
        
        ''' <summary>
        ''' Packs start date, day count and holiday country into a fresh request and returns the
        ''' Date in GetWorkDayResult. The holiday country is passed as text and is not checked here,
        ''' so the service alone decides which calendar applies to it.
        ''' </summary>
        Public Function GetWorkDay(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String) As Date
            Dim inValue As GetWorkDayRequest = New GetWorkDayRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.sHolidayCountry = sHolidayCountry
            Dim retVal As GetWorkDayResponse = CType(Me,IUtilityService).GetWorkDay(inValue)
            Return retVal.GetWorkDayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDayAsync(ByVal request As GetWorkDayRequest) As System.Threading.Tasks.Task(Of GetWorkDayResponse) Implements IUtilityService.GetWorkDayAsync
            Return MyBase.Channel.GetWorkDayAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the full GetWorkDayResponse, not a Date; read GetWorkDayResult after
        ''' awaiting it.
        ''' </summary>
        Public Function GetWorkDayAsync(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String) As System.Threading.Tasks.Task(Of GetWorkDayResponse)
            Dim inValue As GetWorkDayRequest = New GetWorkDayRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.sHolidayCountry = sHolidayCountry
            Return CType(Me,IUtilityService).GetWorkDayAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDayCash(ByVal request As GetWorkDayCashRequest) As GetWorkDayCashResponse Implements IUtilityService.GetWorkDayCash
            Return MyBase.Channel.GetWorkDayCash(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetWorkDay, but the third value is a stock code instead of a holiday
        ''' country. Because both are Strings in the same position, a call to the wrong one of the
        ''' two still compiles and sends the code under the other meaning.
        ''' </summary>
        Public Function GetWorkDayCash(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String) As Date
            Dim inValue As GetWorkDayCashRequest = New GetWorkDayCashRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetWorkDayCashResponse = CType(Me,IUtilityService).GetWorkDayCash(inValue)
            Return retVal.GetWorkDayCashResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWorkDayCashAsync(ByVal request As GetWorkDayCashRequest) As System.Threading.Tasks.Task(Of GetWorkDayCashResponse) Implements IUtilityService.GetWorkDayCashAsync
            Return MyBase.Channel.GetWorkDayCashAsync(request)
        End Function
        
        Public Function GetWorkDayCashAsync(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetWorkDayCashResponse)
            Dim inValue As GetWorkDayCashRequest = New GetWorkDayCashRequest()
            inValue.dtBeginDate = dtBeginDate
            inValue.iNoOfDay = iNoOfDay
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,IUtilityService).GetWorkDayCashAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGlobalCurrency(ByVal request As GetGlobalCurrencyRequest) As GetGlobalCurrencyResponse Implements IUtilityService.GetGlobalCurrency
            Return MyBase.Channel.GetGlobalCurrency(request)
        End Function
        
        ''' <summary>
        ''' The operation takes no input, but the contract method still expects a
        ''' GetGlobalCurrencyRequest, so an empty request is built and sent. Only
        ''' GetGlobalCurrencyResult is returned.
        ''' </summary>
        Public Function GetGlobalCurrency() As String
            Dim inValue As GetGlobalCurrencyRequest = New GetGlobalCurrencyRequest()
            Dim retVal As GetGlobalCurrencyResponse = CType(Me,IUtilityService).GetGlobalCurrency(inValue)
            Return retVal.GetGlobalCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGlobalCurrencyAsync(ByVal request As GetGlobalCurrencyRequest) As System.Threading.Tasks.Task(Of GetGlobalCurrencyResponse) Implements IUtilityService.GetGlobalCurrencyAsync
            Return MyBase.Channel.GetGlobalCurrencyAsync(request)
        End Function
        
        Public Function GetGlobalCurrencyAsync() As System.Threading.Tasks.Task(Of GetGlobalCurrencyResponse)
            Dim inValue As GetGlobalCurrencyRequest = New GetGlobalCurrencyRequest()
            Return CType(Me,IUtilityService).GetGlobalCurrencyAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExchangeRate(ByVal request As GetExchangeRateRequest) As GetExchangeRateResponse Implements IUtilityService.GetExchangeRate
            Return MyBase.Channel.GetExchangeRate(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg and r_sErrMesg are ByRef and travel both ways: their current values go into the
        ''' request, and after the reply both are replaced by the response's strings before the
        ''' Double rate is returned. v_iBuyRate, v_iErrLevel and v_iFxSource are integer codes
        ''' passed through unchanged and interpreted only by the service.
        ''' </summary>
        Public Function GetExchangeRate(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_iFxSource As Integer) As Double
            Dim inValue As GetExchangeRateRequest = New GetExchangeRateRequest()
            inValue.v_RateDate = v_RateDate
            inValue.v_CommodityCurr = v_CommodityCurr
            inValue.v_PriceCurr = v_PriceCurr
            inValue.v_iBuyRate = v_iBuyRate
            inValue.v_ExchangeMethod = v_ExchangeMethod
            inValue.v_iErrLevel = v_iErrLevel
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_iFxSource = v_iFxSource
            ' The request layer returns one response object, from which the two message strings
            ' and the rate are taken.
            Dim retVal As GetExchangeRateResponse = CType(Me,IUtilityService).GetExchangeRate(inValue)
            ' Both strings are copied back only after a successful reply, so when the channel
            ' throws, the caller's message variables keep their earlier contents and cannot be
            ' read as the service's error text.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.GetExchangeRateResult
        End Function
        
        ''' <summary>
        ''' This operation has no plain-argument async overload, because the two ByRef message
        ''' strings could not be written back after the task is returned. Async callers build a
        ''' GetExchangeRateRequest and read r_sMesg, r_sErrMesg and GetExchangeRateResult from the
        ''' response.
        ''' </summary>
        Public Function GetExchangeRateAsync(ByVal request As GetExchangeRateRequest) As System.Threading.Tasks.Task(Of GetExchangeRateResponse) Implements IUtilityService.GetExchangeRateAsync
            Return MyBase.Channel.GetExchangeRateAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDesc(ByVal request As GetDescRequest) As GetDescResponse Implements IUtilityService.GetDesc
            Return MyBase.Channel.GetDesc(request)
        End Function
        
        ''' <summary>
        ''' Sends field, table, key column, key value and extra condition as five strings and
        ''' returns the single string in GetDescResult. This client passes each string through
        ''' unchanged, so how names and condition are combined, and what an empty condition means,
        ''' is decided by the service.
        ''' </summary>
        Public Function GetDesc(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As String
            Dim inValue As GetDescRequest = New GetDescRequest()
            inValue.v_Field = v_Field
            inValue.v_Table = v_Table
            inValue.v_PKey = v_PKey
            inValue.v_KeyRecord = v_KeyRecord
            inValue.v_ExtraCondition = v_ExtraCondition
            Dim retVal As GetDescResponse = CType(Me,IUtilityService).GetDesc(inValue)
            Return retVal.GetDescResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDescAsync(ByVal request As GetDescRequest) As System.Threading.Tasks.Task(Of GetDescResponse) Implements IUtilityService.GetDescAsync
            Return MyBase.Channel.GetDescAsync(request)
        End Function
        
        Public Function GetDescAsync(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String) As System.Threading.Tasks.Task(Of GetDescResponse)
            Dim inValue As GetDescRequest = New GetDescRequest()
            inValue.v_Field = v_Field
            inValue.v_Table = v_Table
            inValue.v_PKey = v_PKey
            inValue.v_KeyRecord = v_KeyRecord
            inValue.v_ExtraCondition = v_ExtraCondition
            Return CType(Me,IUtilityService).GetDescAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearStart(ByVal request As GetFinYearStartRequest) As GetFinYearStartResponse Implements IUtilityService.GetFinYearStart
            Return MyBase.Channel.GetFinYearStart(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund code and valuation date and returns the Date in GetFinYearStartResult.
        ''' GetFinYearEnd takes the same two values, so a caller that needs both bounds of a year
        ''' makes two separate round trips.
        ''' </summary>
        Public Function GetFinYearStart(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
            Dim inValue As GetFinYearStartRequest = New GetFinYearStartRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Dim retVal As GetFinYearStartResponse = CType(Me,IUtilityService).GetFinYearStart(inValue)
            Return retVal.GetFinYearStartResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearStartAsync(ByVal request As GetFinYearStartRequest) As System.Threading.Tasks.Task(Of GetFinYearStartResponse) Implements IUtilityService.GetFinYearStartAsync
            Return MyBase.Channel.GetFinYearStartAsync(request)
        End Function
        
        Public Function GetFinYearStartAsync(ByVal v_FundCode As String, ByVal v_ValDate As Date) As System.Threading.Tasks.Task(Of GetFinYearStartResponse)
            Dim inValue As GetFinYearStartRequest = New GetFinYearStartRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Return CType(Me,IUtilityService).GetFinYearStartAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearEnd(ByVal request As GetFinYearEndRequest) As GetFinYearEndResponse Implements IUtilityService.GetFinYearEnd
            Return MyBase.Channel.GetFinYearEnd(request)
        End Function
        
        ''' <summary>
        ''' Mirror of GetFinYearStart with the same inputs; the Date comes back from
        ''' GetFinYearEndResult.
        ''' </summary>
        Public Function GetFinYearEnd(ByVal v_FundCode As String, ByVal v_ValDate As Date) As Date
            Dim inValue As GetFinYearEndRequest = New GetFinYearEndRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Dim retVal As GetFinYearEndResponse = CType(Me,IUtilityService).GetFinYearEnd(inValue)
            Return retVal.GetFinYearEndResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinYearEndAsync(ByVal request As GetFinYearEndRequest) As System.Threading.Tasks.Task(Of GetFinYearEndResponse) Implements IUtilityService.GetFinYearEndAsync
            Return MyBase.Channel.GetFinYearEndAsync(request)
        End Function
        
        Public Function GetFinYearEndAsync(ByVal v_FundCode As String, ByVal v_ValDate As Date) As System.Threading.Tasks.Task(Of GetFinYearEndResponse)
            Dim inValue As GetFinYearEndRequest = New GetFinYearEndRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_ValDate = v_ValDate
            Return CType(Me,IUtilityService).GetFinYearEndAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetCompanySetting(ByVal request As GetCompanySettingRequest) As GetCompanySettingResponse Implements IUtilityService.GetCompanySetting
            Return MyBase.Channel.GetCompanySetting(request)
        End Function
        
        ''' <summary>
        ''' Looks up one setting by name and returns its value as a String, so any conversion to a
        ''' number or flag is left to the caller and fails there, not here, when the text does not
        ''' fit.
        ''' </summary>
        Public Function GetCompanySetting(ByVal v_strSettingName As String) As String
            Dim inValue As GetCompanySettingRequest = New GetCompanySettingRequest()
            inValue.v_strSettingName = v_strSettingName
            Dim retVal As GetCompanySettingResponse = CType(Me,IUtilityService).GetCompanySetting(inValue)
            Return retVal.GetCompanySettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetCompanySettingAsync(ByVal request As GetCompanySettingRequest) As System.Threading.Tasks.Task(Of GetCompanySettingResponse) Implements IUtilityService.GetCompanySettingAsync
            Return MyBase.Channel.GetCompanySettingAsync(request)
        End Function
        
        Public Function GetCompanySettingAsync(ByVal v_strSettingName As String) As System.Threading.Tasks.Task(Of GetCompanySettingResponse)
            Dim inValue As GetCompanySettingRequest = New GetCompanySettingRequest()
            inValue.v_strSettingName = v_strSettingName
            Return CType(Me,IUtilityService).GetCompanySettingAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckRecExist(ByVal request As CheckRecExistRequest) As CheckRecExistResponse Implements IUtilityService.CheckRecExist
            Return MyBase.Channel.CheckRecExist(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from CheckRecExistResult. Column name, value, table name and
        ''' o_ExtraCondition all travel as plain strings that this client neither escapes nor
        ''' validates, so their meaning and any error on a bad name come from the service.
        ''' </summary>
        Public Function CheckRecExist(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal o_ExtraCondition As String) As Boolean
            Dim inValue As CheckRecExistRequest = New CheckRecExistRequest()
            inValue.v_sPrimColName = v_sPrimColName
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            inValue.o_ExtraCondition = o_ExtraCondition
            Dim retVal As CheckRecExistResponse = CType(Me,IUtilityService).CheckRecExist(inValue)
            Return retVal.CheckRecExistResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckRecExistAsync(ByVal request As CheckRecExistRequest) As System.Threading.Tasks.Task(Of CheckRecExistResponse) Implements IUtilityService.CheckRecExistAsync
            Return MyBase.Channel.CheckRecExistAsync(request)
        End Function
        
        Public Function CheckRecExistAsync(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal o_ExtraCondition As String) As System.Threading.Tasks.Task(Of CheckRecExistResponse)
            Dim inValue As CheckRecExistRequest = New CheckRecExistRequest()
            inValue.v_sPrimColName = v_sPrimColName
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            inValue.o_ExtraCondition = o_ExtraCondition
            Return CType(Me,IUtilityService).CheckRecExistAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCloseCycle(ByVal request As GetCloseCycleRequest) As GetCloseCycleResponse Implements IUtilityService.GetCloseCycle
            Return MyBase.Channel.GetCloseCycle(request)
        End Function
        
        ''' <summary>
        ''' Takes a fund code and a stock code and returns the Integer in GetCloseCycleResult.
        ''' GetCashCycle below takes the same two Strings in the same order, so the two can be mixed
        ''' up without a compile error.
        ''' </summary>
        Public Function GetCloseCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer
            Dim inValue As GetCloseCycleRequest = New GetCloseCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetCloseCycleResponse = CType(Me,IUtilityService).GetCloseCycle(inValue)
            Return retVal.GetCloseCycleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCloseCycleAsync(ByVal request As GetCloseCycleRequest) As System.Threading.Tasks.Task(Of GetCloseCycleResponse) Implements IUtilityService.GetCloseCycleAsync
            Return MyBase.Channel.GetCloseCycleAsync(request)
        End Function
        
        Public Function GetCloseCycleAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetCloseCycleResponse)
            Dim inValue As GetCloseCycleRequest = New GetCloseCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,IUtilityService).GetCloseCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLookUpData(ByVal request As GetLookUpDataRequest) As GetLookUpDataResponse Implements IUtilityService.GetLookUpData
            Return MyBase.Channel.GetLookUpData(request)
        End Function
        
        ''' <summary>
        ''' Six strings describe the lookup: column list, table, key, criteria, filter and order.
        ''' The reply is deserialized into a new GeneralLookUpDataTable, so rows changed on this
        ''' side stay local and are not written back by this client.
        ''' </summary>
        Public Function GetLookUpData(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String) As dsSDFGeneral.GeneralLookUpDataTable
            Dim inValue As GetLookUpDataRequest = New GetLookUpDataRequest()
            inValue.v_sColumnsList = v_sColumnsList
            inValue.v_sTableName = v_sTableName
            inValue.v_sKey = v_sKey
            inValue.v_sCriteria = v_sCriteria
            inValue.v_sFilterBy = v_sFilterBy
            inValue.v_sOrderBy = v_sOrderBy
            Dim retVal As GetLookUpDataResponse = CType(Me,IUtilityService).GetLookUpData(inValue)
            Return retVal.GetLookUpDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLookUpDataAsync(ByVal request As GetLookUpDataRequest) As System.Threading.Tasks.Task(Of GetLookUpDataResponse) Implements IUtilityService.GetLookUpDataAsync
            Return MyBase.Channel.GetLookUpDataAsync(request)
        End Function
        
        ''' <summary>
        ''' The task carries GetLookUpDataResponse; the typed table is in its GetLookUpDataResult
        ''' field.
        ''' </summary>
        Public Function GetLookUpDataAsync(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String) As System.Threading.Tasks.Task(Of GetLookUpDataResponse)
            Dim inValue As GetLookUpDataRequest = New GetLookUpDataRequest()
            inValue.v_sColumnsList = v_sColumnsList
            inValue.v_sTableName = v_sTableName
            inValue.v_sKey = v_sKey
            inValue.v_sCriteria = v_sCriteria
            inValue.v_sFilterBy = v_sFilterBy
            inValue.v_sOrderBy = v_sOrderBy
            Return CType(Me,IUtilityService).GetLookUpDataAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The Date comes from the service, so it reflects the service's clock rather than this
        ''' machine's. Each call costs a full round trip, and two calls can differ by the network
        ''' delay.
        ''' </summary>
        Public Function g_dtSysNow() As Date Implements IUtilityService.g_dtSysNow
            Return MyBase.Channel.g_dtSysNow
        End Function
        
        Public Function g_dtSysNowAsync() As System.Threading.Tasks.Task(Of Date) Implements IUtilityService.g_dtSysNowAsync
            Return MyBase.Channel.g_dtSysNowAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetColList(ByVal request As GetColListRequest) As GetColListResponse Implements IUtilityService.GetColList
            Return MyBase.Channel.GetColList(request)
        End Function
        
        ''' <summary>
        ''' Sends one table name and returns the reply as a dsSDFSystem.sp_DynamicSQLDataTable, the
        ''' same table type GetDynamicData returns, so code that reads one can read the other.
        ''' </summary>
        Public Function GetColList(ByVal v_sTable As String) As dsSDFSystem.sp_DynamicSQLDataTable
            Dim inValue As GetColListRequest = New GetColListRequest()
            inValue.v_sTable = v_sTable
            Dim retVal As GetColListResponse = CType(Me,IUtilityService).GetColList(inValue)
            Return retVal.GetColListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetColListAsync(ByVal request As GetColListRequest) As System.Threading.Tasks.Task(Of GetColListResponse) Implements IUtilityService.GetColListAsync
            Return MyBase.Channel.GetColListAsync(request)
        End Function
        
        Public Function GetColListAsync(ByVal v_sTable As String) As System.Threading.Tasks.Task(Of GetColListResponse)
            Dim inValue As GetColListRequest = New GetColListRequest()
            inValue.v_sTable = v_sTable
            Return CType(Me,IUtilityService).GetColListAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetNoOfSettleDays(ByVal request As GetNoOfSettleDaysRequest) As GetNoOfSettleDaysResponse Implements IUtilityService.GetNoOfSettleDays
            Return MyBase.Channel.GetNoOfSettleDays(request)
        End Function
        
        ''' <summary>
        ''' Exchange and stock code go in as two Strings, and the Integer from
        ''' GetNoOfSettleDaysResult comes back unchanged; what a zero or negative count means is
        ''' left to the caller.
        ''' </summary>
        Public Function GetNoOfSettleDays(ByVal ov_strExchange As String, ByVal ov_sStockCode As String) As Integer
            Dim inValue As GetNoOfSettleDaysRequest = New GetNoOfSettleDaysRequest()
            inValue.ov_strExchange = ov_strExchange
            inValue.ov_sStockCode = ov_sStockCode
            Dim retVal As GetNoOfSettleDaysResponse = CType(Me,IUtilityService).GetNoOfSettleDays(inValue)
            Return retVal.GetNoOfSettleDaysResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetNoOfSettleDaysAsync(ByVal request As GetNoOfSettleDaysRequest) As System.Threading.Tasks.Task(Of GetNoOfSettleDaysResponse) Implements IUtilityService.GetNoOfSettleDaysAsync
            Return MyBase.Channel.GetNoOfSettleDaysAsync(request)
        End Function
        
        Public Function GetNoOfSettleDaysAsync(ByVal ov_strExchange As String, ByVal ov_sStockCode As String) As System.Threading.Tasks.Task(Of GetNoOfSettleDaysResponse)
            Dim inValue As GetNoOfSettleDaysRequest = New GetNoOfSettleDaysRequest()
            inValue.ov_strExchange = ov_strExchange
            inValue.ov_sStockCode = ov_sStockCode
            Return CType(Me,IUtilityService).GetNoOfSettleDaysAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetDynamicData(ByVal request As GetDynamicDataRequest) As GetDynamicDataResponse Implements IUtilityService.GetDynamicData
            Return MyBase.Channel.GetDynamicData(request)
        End Function
        
        ''' <summary>
        ''' The SQL text is placed in the request verbatim; this client neither inspects nor alters
        ''' it. The result arrives as a new sp_DynamicSQLDataTable built from the reply.
        ''' </summary>
        Public Function GetDynamicData(ByVal v_sSQL As String) As dsSDFSystem.sp_DynamicSQLDataTable
            Dim inValue As GetDynamicDataRequest = New GetDynamicDataRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As GetDynamicDataResponse = CType(Me,IUtilityService).GetDynamicData(inValue)
            Return retVal.GetDynamicDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetDynamicDataAsync(ByVal request As GetDynamicDataRequest) As System.Threading.Tasks.Task(Of GetDynamicDataResponse) Implements IUtilityService.GetDynamicDataAsync
            Return MyBase.Channel.GetDynamicDataAsync(request)
        End Function
        
        Public Function GetDynamicDataAsync(ByVal v_sSQL As String) As System.Threading.Tasks.Task(Of GetDynamicDataResponse)
            Dim inValue As GetDynamicDataRequest = New GetDynamicDataRequest()
            inValue.v_sSQL = v_sSQL
            Return CType(Me,IUtilityService).GetDynamicDataAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetCounterPartyCode(ByVal request As GetCounterPartyCodeRequest) As GetCounterPartyCodeResponse Implements IUtilityService.GetCounterPartyCode
            Return MyBase.Channel.GetCounterPartyCode(request)
        End Function
        
        ''' <summary>
        ''' Sends one account number and returns the counterparty code text from
        ''' GetCounterPartyCodeResult; an unmatched account is not treated specially here.
        ''' </summary>
        Public Function GetCounterPartyCode(ByVal v_sAccNumber As String) As String
            Dim inValue As GetCounterPartyCodeRequest = New GetCounterPartyCodeRequest()
            inValue.v_sAccNumber = v_sAccNumber
            Dim retVal As GetCounterPartyCodeResponse = CType(Me,IUtilityService).GetCounterPartyCode(inValue)
            Return retVal.GetCounterPartyCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetCounterPartyCodeAsync(ByVal request As GetCounterPartyCodeRequest) As System.Threading.Tasks.Task(Of GetCounterPartyCodeResponse) Implements IUtilityService.GetCounterPartyCodeAsync
            Return MyBase.Channel.GetCounterPartyCodeAsync(request)
        End Function
        
        Public Function GetCounterPartyCodeAsync(ByVal v_sAccNumber As String) As System.Threading.Tasks.Task(Of GetCounterPartyCodeResponse)
            Dim inValue As GetCounterPartyCodeRequest = New GetCounterPartyCodeRequest()
            inValue.v_sAccNumber = v_sAccNumber
            Return CType(Me,IUtilityService).GetCounterPartyCodeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBackDateTBStamp(ByVal request As UpdateBackDateTBStampRequest) As UpdateBackDateTBStampResponse Implements IUtilityService.UpdateBackDateTBStamp
            Return MyBase.Channel.UpdateBackDateTBStamp(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other plain-argument wrappers this is a Sub: the response object is received
        ''' and discarded. A caller learns of failure only through an exception from the channel,
        ''' never through a return value.
        ''' </summary>
        Public Sub UpdateBackDateTBStamp(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date)
            Dim inValue As UpdateBackDateTBStampRequest = New UpdateBackDateTBStampRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            CType(Me,IUtilityService).UpdateBackDateTBStamp(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBackDateTBStampAsync(ByVal request As UpdateBackDateTBStampRequest) As System.Threading.Tasks.Task(Of UpdateBackDateTBStampResponse) Implements IUtilityService.UpdateBackDateTBStampAsync
            Return MyBase.Channel.UpdateBackDateTBStampAsync(request)
        End Function
        
        ''' <summary>
        ''' The async overload still yields the full UpdateBackDateTBStampResponse, even though the
        ''' synchronous Sub ignores it, so awaiting the task is how an async caller observes
        ''' completion or failure.
        ''' </summary>
        Public Function UpdateBackDateTBStampAsync(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date) As System.Threading.Tasks.Task(Of UpdateBackDateTBStampResponse)
            Dim inValue As UpdateBackDateTBStampRequest = New UpdateBackDateTBStampRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            Return CType(Me,IUtilityService).UpdateBackDateTBStampAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDBServerName(ByVal request As GetDBServerNameRequest) As GetDBServerNameResponse Implements IUtilityService.GetDBServerName
            Return MyBase.Channel.GetDBServerName(request)
        End Function
        
        ''' <summary>
        ''' Empty request again: the contract needs a GetDBServerNameRequest even though nothing is
        ''' sent in it, and only GetDBServerNameResult is returned.
        ''' </summary>
        Public Function GetDBServerName() As String
            Dim inValue As GetDBServerNameRequest = New GetDBServerNameRequest()
            Dim retVal As GetDBServerNameResponse = CType(Me,IUtilityService).GetDBServerName(inValue)
            Return retVal.GetDBServerNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDBServerNameAsync(ByVal request As GetDBServerNameRequest) As System.Threading.Tasks.Task(Of GetDBServerNameResponse) Implements IUtilityService.GetDBServerNameAsync
            Return MyBase.Channel.GetDBServerNameAsync(request)
        End Function
        
        Public Function GetDBServerNameAsync() As System.Threading.Tasks.Task(Of GetDBServerNameResponse)
            Dim inValue As GetDBServerNameRequest = New GetDBServerNameRequest()
            Return CType(Me,IUtilityService).GetDBServerNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation with no input; the lower-case name matches the contract member
        ''' it implements, so renaming it here alone breaks the Implements clause.
        ''' </summary>
        Public Function getRollCheckDate() As Date Implements IUtilityService.getRollCheckDate
            Return MyBase.Channel.getRollCheckDate
        End Function
        
        Public Function getRollCheckDateAsync() As System.Threading.Tasks.Task(Of Date) Implements IUtilityService.getRollCheckDateAsync
            Return MyBase.Channel.getRollCheckDateAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GettheTableForReport(ByVal request As GettheTableForReportRequest) As GettheTableForReportResponse Implements IUtilityService.GettheTableForReport
            Return MyBase.Channel.GettheTableForReport(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataSet rather than a typed table, so callers find tables
        ''' and columns by name and a name mismatch shows up only at run time.
        ''' </summary>
        Public Function GettheTableForReport(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String) As System.Data.DataSet
            Dim inValue As GettheTableForReportRequest = New GettheTableForReportRequest()
            inValue.v_Table = v_Table
            inValue.v_Field = v_Field
            inValue.v_FieldValue = v_FieldValue
            Dim retVal As GettheTableForReportResponse = CType(Me,IUtilityService).GettheTableForReport(inValue)
            Return retVal.GettheTableForReportResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GettheTableForReportAsync(ByVal request As GettheTableForReportRequest) As System.Threading.Tasks.Task(Of GettheTableForReportResponse) Implements IUtilityService.GettheTableForReportAsync
            Return MyBase.Channel.GettheTableForReportAsync(request)
        End Function
        
        Public Function GettheTableForReportAsync(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String) As System.Threading.Tasks.Task(Of GettheTableForReportResponse)
            Dim inValue As GettheTableForReportRequest = New GettheTableForReportRequest()
            inValue.v_Table = v_Table
            inValue.v_Field = v_Field
            inValue.v_FieldValue = v_FieldValue
            Return CType(Me,IUtilityService).GettheTableForReportAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleDetails(ByVal request As GetCycleDetailsRequest) As GetCycleDetailsResponse Implements IUtilityService.GetCycleDetails
            Return MyBase.Channel.GetCycleDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends a column name and a cycle number and returns a single String from
        ''' GetCycleDetailsResult; a value from another column type arrives as text and must be
        ''' converted by the caller.
        ''' </summary>
        Public Function GetCycleDetails(ByVal v_sCol As String, ByVal v_iCycle As Integer) As String
            Dim inValue As GetCycleDetailsRequest = New GetCycleDetailsRequest()
            inValue.v_sCol = v_sCol
            inValue.v_iCycle = v_iCycle
            Dim retVal As GetCycleDetailsResponse = CType(Me,IUtilityService).GetCycleDetails(inValue)
            Return retVal.GetCycleDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCycleDetailsAsync(ByVal request As GetCycleDetailsRequest) As System.Threading.Tasks.Task(Of GetCycleDetailsResponse) Implements IUtilityService.GetCycleDetailsAsync
            Return MyBase.Channel.GetCycleDetailsAsync(request)
        End Function
        
        Public Function GetCycleDetailsAsync(ByVal v_sCol As String, ByVal v_iCycle As Integer) As System.Threading.Tasks.Task(Of GetCycleDetailsResponse)
            Dim inValue As GetCycleDetailsRequest = New GetCycleDetailsRequest()
            inValue.v_sCol = v_sCol
            inValue.v_iCycle = v_iCycle
            Return CType(Me,IUtilityService).GetCycleDetailsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserSession(ByVal request As GetUserSessionRequest) As GetUserSessionResponse Implements IUtilityService.GetUserSession
            Return MyBase.Channel.GetUserSession(request)
        End Function
        
        ''' <summary>
        ''' The request is sent with no fields set, so nothing identifying the user travels in it.
        ''' The UserSecurityInfo returned is whatever the service associates with this call.
        ''' </summary>
        Public Function GetUserSession() As UserSecurityInfo
            Dim inValue As GetUserSessionRequest = New GetUserSessionRequest()
            Dim retVal As GetUserSessionResponse = CType(Me,IUtilityService).GetUserSession(inValue)
            Return retVal.GetUserSessionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserSessionAsync(ByVal request As GetUserSessionRequest) As System.Threading.Tasks.Task(Of GetUserSessionResponse) Implements IUtilityService.GetUserSessionAsync
            Return MyBase.Channel.GetUserSessionAsync(request)
        End Function
        
        Public Function GetUserSessionAsync() As System.Threading.Tasks.Task(Of GetUserSessionResponse)
            Dim inValue As GetUserSessionRequest = New GetUserSessionRequest()
            Return CType(Me,IUtilityService).GetUserSessionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation with no input: the Boolean reply from the channel is returned
        ''' as it is.
        ''' </summary>
        Public Function GetFixProtocolConnect() As Boolean Implements IUtilityService.GetFixProtocolConnect
            Return MyBase.Channel.GetFixProtocolConnect
        End Function
        
        Public Function GetFixProtocolConnectAsync() As System.Threading.Tasks.Task(Of Boolean) Implements IUtilityService.GetFixProtocolConnectAsync
            Return MyBase.Channel.GetFixProtocolConnectAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AutoCreateSecurity(ByVal request As AutoCreateSecurityRequest) As AutoCreateSecurityResponse Implements IUtilityService.AutoCreateSecurity
            Return MyBase.Channel.AutoCreateSecurity(request)
        End Function
        
        ''' <summary>
        ''' Copies sixteen values one to one into the request and returns AutoCreateSecurityResult.
        ''' Many neighbouring parameters are Strings, so swapping two of them compiles and sends
        ''' wrong data; named arguments guard against that.
        ''' </summary>
        Public Function AutoCreateSecurity(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, ByVal v_bApprove As Boolean, ByVal v_sDevFloatCurr As String, ByVal v_sDevFixCode As String, ByVal v_iCalcMethod As Integer, ByVal v_sCurrencyPair As String) As Boolean
            Dim inValue As AutoCreateSecurityRequest = New AutoCreateSecurityRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockName = v_sStockName
            inValue.v_sStockDesc = v_sStockDesc
            inValue.v_sProductType = v_sProductType
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_sAccType = v_sAccType
            inValue.v_sSecPdfTable = v_sSecPdfTable
            inValue.v_sSecPdfType = v_sSecPdfType
            inValue.v_iCycle = v_iCycle
            inValue.v_bApprove = v_bApprove
            inValue.v_sDevFloatCurr = v_sDevFloatCurr
            inValue.v_sDevFixCode = v_sDevFixCode
            inValue.v_iCalcMethod = v_iCalcMethod
            inValue.v_sCurrencyPair = v_sCurrencyPair
            Dim retVal As AutoCreateSecurityResponse = CType(Me,IUtilityService).AutoCreateSecurity(inValue)
            Return retVal.AutoCreateSecurityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AutoCreateSecurityAsync(ByVal request As AutoCreateSecurityRequest) As System.Threading.Tasks.Task(Of AutoCreateSecurityResponse) Implements IUtilityService.AutoCreateSecurityAsync
            Return MyBase.Channel.AutoCreateSecurityAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills exactly the same sixteen fields as the synchronous overload; a field added to
        ''' AutoCreateSecurityRequest has to be set in both places or the async path sends it at its
        ''' default.
        ''' </summary>
        Public Function AutoCreateSecurityAsync(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, ByVal v_bApprove As Boolean, ByVal v_sDevFloatCurr As String, ByVal v_sDevFixCode As String, ByVal v_iCalcMethod As Integer, ByVal v_sCurrencyPair As String) As System.Threading.Tasks.Task(Of AutoCreateSecurityResponse)
            Dim inValue As AutoCreateSecurityRequest = New AutoCreateSecurityRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockName = v_sStockName
            inValue.v_sStockDesc = v_sStockDesc
            inValue.v_sProductType = v_sProductType
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_sAccType = v_sAccType
            inValue.v_sSecPdfTable = v_sSecPdfTable
            inValue.v_sSecPdfType = v_sSecPdfType
            inValue.v_iCycle = v_iCycle
            inValue.v_bApprove = v_bApprove
            inValue.v_sDevFloatCurr = v_sDevFloatCurr
            inValue.v_sDevFixCode = v_sDevFixCode
            inValue.v_iCalcMethod = v_iCalcMethod
            inValue.v_sCurrencyPair = v_sCurrencyPair
            Return CType(Me,IUtilityService).AutoCreateSecurityAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CalcCcyPairExchgRate(ByVal request As CalcCcyPairExchgRateRequest) As CalcCcyPairExchgRateResponse Implements IUtilityService.CalcCcyPairExchgRate
            Return MyBase.Channel.CalcCcyPairExchgRate(request)
        End Function
        
        ''' <summary>
        ''' Sends a currency pair and two currency and amount legs and returns the Double the
        ''' service computes. Example: pair P with currency A at 100.0 and currency B at 150.0 go
        ''' out as given; no division happens here, so a zero amount reaches the service unchanged.
        ''' </summary>
        Public Function CalcCcyPairExchgRate(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double) As Double
            Dim inValue As CalcCcyPairExchgRateRequest = New CalcCcyPairExchgRateRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency1 = v_sCurrency1
            inValue.v_dAmount1 = v_dAmount1
            inValue.v_sCurrency2 = v_sCurrency2
            inValue.v_dAmount2 = v_dAmount2
            Dim retVal As CalcCcyPairExchgRateResponse = CType(Me,IUtilityService).CalcCcyPairExchgRate(inValue)
            Return retVal.CalcCcyPairExchgRateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CalcCcyPairExchgRateAsync(ByVal request As CalcCcyPairExchgRateRequest) As System.Threading.Tasks.Task(Of CalcCcyPairExchgRateResponse) Implements IUtilityService.CalcCcyPairExchgRateAsync
            Return MyBase.Channel.CalcCcyPairExchgRateAsync(request)
        End Function
        
        Public Function CalcCcyPairExchgRateAsync(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double) As System.Threading.Tasks.Task(Of CalcCcyPairExchgRateResponse)
            Dim inValue As CalcCcyPairExchgRateRequest = New CalcCcyPairExchgRateRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency1 = v_sCurrency1
            inValue.v_dAmount1 = v_dAmount1
            inValue.v_sCurrency2 = v_sCurrency2
            inValue.v_dAmount2 = v_dAmount2
            Return CType(Me,IUtilityService).CalcCcyPairExchgRateAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmountByCcyPairExchg(ByVal request As GetAmountByCcyPairExchgRequest) As GetAmountByCcyPairExchgResponse Implements IUtilityService.GetAmountByCcyPairExchg
            Return MyBase.Channel.GetAmountByCcyPairExchg(request)
        End Function
        
        ''' <summary>
        ''' Takes an amount in v_sCurrency and a known rate, for instance one returned by
        ''' CalcCcyPairExchgRate, and returns the Double from GetAmountByCcyPairExchgResult; the
        ''' arithmetic is done by the service.
        ''' </summary>
        Public Function GetAmountByCcyPairExchg(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double) As Double
            Dim inValue As GetAmountByCcyPairExchgRequest = New GetAmountByCcyPairExchgRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency = v_sCurrency
            inValue.v_dAmount = v_dAmount
            inValue.v_dExchgRate = v_dExchgRate
            Dim retVal As GetAmountByCcyPairExchgResponse = CType(Me,IUtilityService).GetAmountByCcyPairExchg(inValue)
            Return retVal.GetAmountByCcyPairExchgResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmountByCcyPairExchgAsync(ByVal request As GetAmountByCcyPairExchgRequest) As System.Threading.Tasks.Task(Of GetAmountByCcyPairExchgResponse) Implements IUtilityService.GetAmountByCcyPairExchgAsync
            Return MyBase.Channel.GetAmountByCcyPairExchgAsync(request)
        End Function
        
        Public Function GetAmountByCcyPairExchgAsync(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double) As System.Threading.Tasks.Task(Of GetAmountByCcyPairExchgResponse)
            Dim inValue As GetAmountByCcyPairExchgRequest = New GetAmountByCcyPairExchgRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sCurrency = v_sCurrency
            inValue.v_dAmount = v_dAmount
            inValue.v_dExchgRate = v_dExchgRate
            Return CType(Me,IUtilityService).GetAmountByCcyPairExchgAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain-parameter operation: the integer mode goes to the channel unchanged and the
        ''' Boolean reply is returned. This client does not check the mode value.
        ''' </summary>
        Public Function PerformEncryptionDecryption(ByVal v_iEncryptDecrypt As Integer) As Boolean Implements IUtilityService.PerformEncryptionDecryption
            Return MyBase.Channel.PerformEncryptionDecryption(v_iEncryptDecrypt)
        End Function
        
        Public Function PerformEncryptionDecryptionAsync(ByVal v_iEncryptDecrypt As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements IUtilityService.PerformEncryptionDecryptionAsync
            Return MyBase.Channel.PerformEncryptionDecryptionAsync(v_iEncryptDecrypt)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTRateByCountryNDate(ByVal request As GetGSTRateByCountryNDateRequest) As GetGSTRateByCountryNDateResponse Implements IUtilityService.GetGSTRateByCountryNDate
            Return MyBase.Channel.GetGSTRateByCountryNDate(request)
        End Function
        
        ''' <summary>
        ''' Sends country ID, settlement currency and date and returns the Double from
        ''' GetGSTRateByCountryNDateResult; no rate is stored here, so each lookup is a round trip.
        ''' </summary>
        Public Function GetGSTRateByCountryNDate(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date) As Double
            Dim inValue As GetGSTRateByCountryNDateRequest = New GetGSTRateByCountryNDateRequest()
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_Date = v_Date
            Dim retVal As GetGSTRateByCountryNDateResponse = CType(Me,IUtilityService).GetGSTRateByCountryNDate(inValue)
            Return retVal.GetGSTRateByCountryNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTRateByCountryNDateAsync(ByVal request As GetGSTRateByCountryNDateRequest) As System.Threading.Tasks.Task(Of GetGSTRateByCountryNDateResponse) Implements IUtilityService.GetGSTRateByCountryNDateAsync
            Return MyBase.Channel.GetGSTRateByCountryNDateAsync(request)
        End Function
        
        Public Function GetGSTRateByCountryNDateAsync(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date) As System.Threading.Tasks.Task(Of GetGSTRateByCountryNDateResponse)
            Dim inValue As GetGSTRateByCountryNDateRequest = New GetGSTRateByCountryNDateRequest()
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_Date = v_Date
            Return CType(Me,IUtilityService).GetGSTRateByCountryNDateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' No input; the Double comes straight from the channel, so a changed value on the service
        ''' shows up on the next call.
        ''' </summary>
        Public Function GetBndYieldTolerance() As Double Implements IUtilityService.GetBndYieldTolerance
            Return MyBase.Channel.GetBndYieldTolerance
        End Function
        
        Public Function GetBndYieldToleranceAsync() As System.Threading.Tasks.Task(Of Double) Implements IUtilityService.GetBndYieldToleranceAsync
            Return MyBase.Channel.GetBndYieldToleranceAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCycle(ByVal request As GetFundCycleRequest) As GetFundCycleResponse Implements IUtilityService.GetFundCycle
            Return MyBase.Channel.GetFundCycle(request)
        End Function
        
        ''' <summary>
        ''' Sends one fund code and returns the Integer cycle from GetFundCycleResult; GetStockCycle
        ''' is the same pattern keyed by stock code.
        ''' </summary>
        Public Function GetFundCycle(ByVal v_sFundCode As String) As Integer
            Dim inValue As GetFundCycleRequest = New GetFundCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetFundCycleResponse = CType(Me,IUtilityService).GetFundCycle(inValue)
            Return retVal.GetFundCycleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCycleAsync(ByVal request As GetFundCycleRequest) As System.Threading.Tasks.Task(Of GetFundCycleResponse) Implements IUtilityService.GetFundCycleAsync
            Return MyBase.Channel.GetFundCycleAsync(request)
        End Function
        
        Public Function GetFundCycleAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetFundCycleResponse)
            Dim inValue As GetFundCycleRequest = New GetFundCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).GetFundCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetStockCycle(ByVal request As GetStockCycleRequest) As GetStockCycleResponse Implements IUtilityService.GetStockCycle
            Return MyBase.Channel.GetStockCycle(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer in GetStockCycleResult for one stock code; an unknown code is not
        ''' checked here.
        ''' </summary>
        Public Function GetStockCycle(ByVal v_sStockCode As String) As Integer
            Dim inValue As GetStockCycleRequest = New GetStockCycleRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetStockCycleResponse = CType(Me,IUtilityService).GetStockCycle(inValue)
            Return retVal.GetStockCycleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetStockCycleAsync(ByVal request As GetStockCycleRequest) As System.Threading.Tasks.Task(Of GetStockCycleResponse) Implements IUtilityService.GetStockCycleAsync
            Return MyBase.Channel.GetStockCycleAsync(request)
        End Function
        
        Public Function GetStockCycleAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetStockCycleResponse)
            Dim inValue As GetStockCycleRequest = New GetStockCycleRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,IUtilityService).GetStockCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashCycle(ByVal request As GetCashCycleRequest) As GetCashCycleResponse Implements IUtilityService.GetCashCycle
            Return MyBase.Channel.GetCashCycle(request)
        End Function
        
        ''' <summary>
        ''' Same two String inputs as GetCloseCycle, fund code then stock code, but this calls the
        ''' cash-cycle operation and returns GetCashCycleResult.
        ''' </summary>
        Public Function GetCashCycle(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Integer
            Dim inValue As GetCashCycleRequest = New GetCashCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetCashCycleResponse = CType(Me,IUtilityService).GetCashCycle(inValue)
            Return retVal.GetCashCycleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashCycleAsync(ByVal request As GetCashCycleRequest) As System.Threading.Tasks.Task(Of GetCashCycleResponse) Implements IUtilityService.GetCashCycleAsync
            Return MyBase.Channel.GetCashCycleAsync(request)
        End Function
        
        Public Function GetCashCycleAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetCashCycleResponse)
            Dim inValue As GetCashCycleRequest = New GetCashCycleRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,IUtilityService).GetCashCycleAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_CheckExtFundMng(ByVal request As CheckExtFundMngRequest) As CheckExtFundMngResponse Implements IUtilityService.CheckExtFundMng
            Return MyBase.Channel.CheckExtFundMng(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean in CheckExtFundMngResult for one fund code; no default is supplied
        ''' here if the service fails, since the exception propagates.
        ''' </summary>
        Public Function CheckExtFundMng(ByVal v_sFundCode As String) As Boolean
            Dim inValue As CheckExtFundMngRequest = New CheckExtFundMngRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As CheckExtFundMngResponse = CType(Me,IUtilityService).CheckExtFundMng(inValue)
            Return retVal.CheckExtFundMngResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_CheckExtFundMngAsync(ByVal request As CheckExtFundMngRequest) As System.Threading.Tasks.Task(Of CheckExtFundMngResponse) Implements IUtilityService.CheckExtFundMngAsync
            Return MyBase.Channel.CheckExtFundMngAsync(request)
        End Function
        
        Public Function CheckExtFundMngAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of CheckExtFundMngResponse)
            Dim inValue As CheckExtFundMngRequest = New CheckExtFundMngRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).CheckExtFundMngAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCshAccruedValuation(ByVal request As GetFundCshAccruedValuationRequest) As GetFundCshAccruedValuationResponse Implements IUtilityService.GetFundCshAccruedValuation
            Return MyBase.Channel.GetFundCshAccruedValuation(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer, not a monetary amount; the Integer from
        ''' GetFundCshAccruedValuationResult is passed back as it is and its codes are defined by
        ''' the service.
        ''' </summary>
        Public Function GetFundCshAccruedValuation(ByVal v_sFundCode As String) As Integer
            Dim inValue As GetFundCshAccruedValuationRequest = New GetFundCshAccruedValuationRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetFundCshAccruedValuationResponse = CType(Me,IUtilityService).GetFundCshAccruedValuation(inValue)
            Return retVal.GetFundCshAccruedValuationResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetFundCshAccruedValuationAsync(ByVal request As GetFundCshAccruedValuationRequest) As System.Threading.Tasks.Task(Of GetFundCshAccruedValuationResponse) Implements IUtilityService.GetFundCshAccruedValuationAsync
            Return MyBase.Channel.GetFundCshAccruedValuationAsync(request)
        End Function
        
        Public Function GetFundCshAccruedValuationAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetFundCshAccruedValuationResponse)
            Dim inValue As GetFundCshAccruedValuationRequest = New GetFundCshAccruedValuationRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).GetFundCshAccruedValuationAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAPositionMstHstByFundGrpDate(ByVal request As GetBoAAAPositionMstHstByFundGrpDateRequest) As GetBoAAAPositionMstHstByFundGrpDateResponse Implements IUtilityService.GetBoAAAPositionMstHstByFundGrpDate
            Return MyBase.Channel.GetBoAAAPositionMstHstByFundGrpDate(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund group code and history date and returns a typed overview table deserialized
        ''' from the reply, a new object on each call.
        ''' </summary>
        Public Function GetBoAAAPositionMstHstByFundGrpDate(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProGenFo.BoAAAPositionMstHst_OverviewDataTable
            Dim inValue As GetBoAAAPositionMstHstByFundGrpDateRequest = New GetBoAAAPositionMstHstByFundGrpDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As GetBoAAAPositionMstHstByFundGrpDateResponse = CType(Me,IUtilityService).GetBoAAAPositionMstHstByFundGrpDate(inValue)
            Return retVal.GetBoAAAPositionMstHstByFundGrpDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAPositionMstHstByFundGrpDateAsync(ByVal request As GetBoAAAPositionMstHstByFundGrpDateRequest) As System.Threading.Tasks.Task(Of GetBoAAAPositionMstHstByFundGrpDateResponse) Implements IUtilityService.GetBoAAAPositionMstHstByFundGrpDateAsync
            Return MyBase.Channel.GetBoAAAPositionMstHstByFundGrpDateAsync(request)
        End Function
        
        Public Function GetBoAAAPositionMstHstByFundGrpDateAsync(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As System.Threading.Tasks.Task(Of GetBoAAAPositionMstHstByFundGrpDateResponse)
            Dim inValue As GetBoAAAPositionMstHstByFundGrpDateRequest = New GetBoAAAPositionMstHstByFundGrpDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Return CType(Me,IUtilityService).GetBoAAAPositionMstHstByFundGrpDateAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StockViewDropdownList(ByVal request As StockViewDropdownListRequest) As StockViewDropdownListResponse Implements IUtilityService.StockViewDropdownList
            Return MyBase.Channel.StockViewDropdownList(request)
        End Function
        
        ''' <summary>
        ''' v_sHistoryDate is a Date despite its prefix; the product type and stock filter travel as
        ''' Strings and the reply is a typed drop-down table.
        ''' </summary>
        Public Function StockViewDropdownList(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As Date) As dsSDFCommon.StockViewDropListDataTable
            Dim inValue As StockViewDropdownListRequest = New StockViewDropdownListRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sStockFilter = v_sStockFilter
            inValue.v_sHistoryDate = v_sHistoryDate
            Dim retVal As StockViewDropdownListResponse = CType(Me,IUtilityService).StockViewDropdownList(inValue)
            Return retVal.StockViewDropdownListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function StockViewDropdownListAsync(ByVal request As StockViewDropdownListRequest) As System.Threading.Tasks.Task(Of StockViewDropdownListResponse) Implements IUtilityService.StockViewDropdownListAsync
            Return MyBase.Channel.StockViewDropdownListAsync(request)
        End Function
        
        Public Function StockViewDropdownListAsync(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As Date) As System.Threading.Tasks.Task(Of StockViewDropdownListResponse)
            Dim inValue As StockViewDropdownListRequest = New StockViewDropdownListRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sStockFilter = v_sStockFilter
            inValue.v_sHistoryDate = v_sHistoryDate
            Return CType(Me,IUtilityService).StockViewDropdownListAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAANavTwrrHstProductMarketValueChartData(ByVal request As GetBoAAANavTwrrHstProductMarketValueChartDataRequest) As GetBoAAANavTwrrHstProductMarketValueChartDataResponse Implements IUtilityService.GetBoAAANavTwrrHstProductMarketValueChartData
            Return MyBase.Channel.GetBoAAANavTwrrHstProductMarketValueChartData(request)
        End Function
        
        ''' <summary>
        ''' Sends fund group, product type and a start and end date; the client does not check that
        ''' the start precedes the end, so a reversed range goes to the service as given.
        ''' </summary>
        Public Function GetBoAAANavTwrrHstProductMarketValueChartData(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProGenFo.pBoAAANavTwrrHstProductMarketValueChartDataDataTable
            Dim inValue As GetBoAAANavTwrrHstProductMarketValueChartDataRequest = New GetBoAAANavTwrrHstProductMarketValueChartDataRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As GetBoAAANavTwrrHstProductMarketValueChartDataResponse = CType(Me,IUtilityService).GetBoAAANavTwrrHstProductMarketValueChartData(inValue)
            Return retVal.GetBoAAANavTwrrHstProductMarketValueChartDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAANavTwrrHstProductMarketValueChartDataAsync(ByVal request As GetBoAAANavTwrrHstProductMarketValueChartDataRequest) As System.Threading.Tasks.Task(Of GetBoAAANavTwrrHstProductMarketValueChartDataResponse) Implements IUtilityService.GetBoAAANavTwrrHstProductMarketValueChartDataAsync
            Return MyBase.Channel.GetBoAAANavTwrrHstProductMarketValueChartDataAsync(request)
        End Function
        
        Public Function GetBoAAANavTwrrHstProductMarketValueChartDataAsync(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As System.Threading.Tasks.Task(Of GetBoAAANavTwrrHstProductMarketValueChartDataResponse)
            Dim inValue As GetBoAAANavTwrrHstProductMarketValueChartDataRequest = New GetBoAAANavTwrrHstProductMarketValueChartDataRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Return CType(Me,IUtilityService).GetBoAAANavTwrrHstProductMarketValueChartDataAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranInvType(ByVal request As GetTranInvTypeRequest) As GetTranInvTypeResponse Implements IUtilityService.GetTranInvType
            Return MyBase.Channel.GetTranInvType(request)
        End Function
        
        ''' <summary>
        ''' Copies six values, including the v_bDefault flag, into the request and returns the
        ''' String from GetTranInvTypeResult.
        ''' </summary>
        Public Function GetTranInvType(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean) As String
            Dim inValue As GetTranInvTypeRequest = New GetTranInvTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sMasterID = v_sMasterID
            inValue.v_bDefault = v_bDefault
            Dim retVal As GetTranInvTypeResponse = CType(Me,IUtilityService).GetTranInvType(inValue)
            Return retVal.GetTranInvTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranInvTypeAsync(ByVal request As GetTranInvTypeRequest) As System.Threading.Tasks.Task(Of GetTranInvTypeResponse) Implements IUtilityService.GetTranInvTypeAsync
            Return MyBase.Channel.GetTranInvTypeAsync(request)
        End Function
        
        Public Function GetTranInvTypeAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean) As System.Threading.Tasks.Task(Of GetTranInvTypeResponse)
            Dim inValue As GetTranInvTypeRequest = New GetTranInvTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sMasterID = v_sMasterID
            inValue.v_bDefault = v_bDefault
            Return CType(Me,IUtilityService).GetTranInvTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetExpFlagByFund(ByVal request As GetExpFlagByFundRequest) As GetExpFlagByFundResponse Implements IUtilityService.GetExpFlagByFund
            Return MyBase.Channel.GetExpFlagByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean in GetExpFlagByFundResult for one fund code; GetGSTExpFlagByFund
        ''' below has the same shape for a separate flag.
        ''' </summary>
        Public Function GetExpFlagByFund(ByVal v_sFundCode As String) As Boolean
            Dim inValue As GetExpFlagByFundRequest = New GetExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetExpFlagByFundResponse = CType(Me,IUtilityService).GetExpFlagByFund(inValue)
            Return retVal.GetExpFlagByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetExpFlagByFundAsync(ByVal request As GetExpFlagByFundRequest) As System.Threading.Tasks.Task(Of GetExpFlagByFundResponse) Implements IUtilityService.GetExpFlagByFundAsync
            Return MyBase.Channel.GetExpFlagByFundAsync(request)
        End Function
        
        Public Function GetExpFlagByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetExpFlagByFundResponse)
            Dim inValue As GetExpFlagByFundRequest = New GetExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).GetExpFlagByFundAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetGSTExpFlagByFund(ByVal request As GetGSTExpFlagByFundRequest) As GetGSTExpFlagByFundResponse Implements IUtilityService.GetGSTExpFlagByFund
            Return MyBase.Channel.GetGSTExpFlagByFund(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetExpFlagByFund, but it reads a different flag through its own request
        ''' and response types.
        ''' </summary>
        Public Function GetGSTExpFlagByFund(ByVal v_sFundCode As String) As Boolean
            Dim inValue As GetGSTExpFlagByFundRequest = New GetGSTExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetGSTExpFlagByFundResponse = CType(Me,IUtilityService).GetGSTExpFlagByFund(inValue)
            Return retVal.GetGSTExpFlagByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Utility_IUtilityService_GetGSTExpFlagByFundAsync(ByVal request As GetGSTExpFlagByFundRequest) As System.Threading.Tasks.Task(Of GetGSTExpFlagByFundResponse) Implements IUtilityService.GetGSTExpFlagByFundAsync
            Return MyBase.Channel.GetGSTExpFlagByFundAsync(request)
        End Function
        
        Public Function GetGSTExpFlagByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetGSTExpFlagByFundResponse)
            Dim inValue As GetGSTExpFlagByFundRequest = New GetGSTExpFlagByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,IUtilityService).GetGSTExpFlagByFundAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSchedulerTaskView(ByVal request As GetSchedulerTaskViewRequest) As GetSchedulerTaskViewResponse Implements IUtilityService.GetSchedulerTaskView
            Return MyBase.Channel.GetSchedulerTaskView(request)
        End Function
        
        ''' <summary>
        ''' Empty request; the reply is a typed task scheduler table built anew from each response.
        ''' </summary>
        Public Function GetSchedulerTaskView() As dsSDFSystem.aaAAATaskSchedulerSdfDataTable
            Dim inValue As GetSchedulerTaskViewRequest = New GetSchedulerTaskViewRequest()
            Dim retVal As GetSchedulerTaskViewResponse = CType(Me,IUtilityService).GetSchedulerTaskView(inValue)
            Return retVal.GetSchedulerTaskViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSchedulerTaskViewAsync(ByVal request As GetSchedulerTaskViewRequest) As System.Threading.Tasks.Task(Of GetSchedulerTaskViewResponse) Implements IUtilityService.GetSchedulerTaskViewAsync
            Return MyBase.Channel.GetSchedulerTaskViewAsync(request)
        End Function
        
        Public Function GetSchedulerTaskViewAsync() As System.Threading.Tasks.Task(Of GetSchedulerTaskViewResponse)
            Dim inValue As GetSchedulerTaskViewRequest = New GetSchedulerTaskViewRequest()
            Return CType(Me,IUtilityService).GetSchedulerTaskViewAsync(inValue)
        End Function
        
        ''' <summary>
        ''' No value comes back: the call returns once the channel has finished the exchange, and a
        ''' failure surfaces only as an exception.
        ''' </summary>
        Public Sub RestartTaskSchedulerTask() Implements IUtilityService.RestartTaskSchedulerTask
            MyBase.Channel.RestartTaskSchedulerTask
        End Sub
        
        ''' <summary>
        ''' Returns a plain Task with no result, matching the Sub above; awaiting it is the only way
        ''' to see a failure.
        ''' </summary>
        Public Function RestartTaskSchedulerTaskAsync() As System.Threading.Tasks.Task Implements IUtilityService.RestartTaskSchedulerTaskAsync
            Return MyBase.Channel.RestartTaskSchedulerTaskAsync
        End Function
    End Class
End Namespace
