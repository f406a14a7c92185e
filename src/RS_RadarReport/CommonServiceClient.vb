' Client-side proxy that sends each operation of the common service over a WCF channel and hands
' back what the service returns. Each operation has a message-level method that implements the
' service interface and passes a request object straight to the inherited channel. Most operations
' also have a parameter-level overload that packs its arguments into a new request and calls the
' interface through a cast of Me. That overload then unpacks the response into plain values, ByRef
' arguments or typed tables. The channel and endpoint come from the inherited client base, so
' configuration must be in place before the first call.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.ICommonService)
        Implements SylaNia.RS_RadarReport.ICommonService
        
        ''' <summary>
        ''' Uses the endpoint in configuration for the service contract; if configuration holds more
        ''' than one such endpoint, the base constructor cannot choose and throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint by its name, which resolves the ambiguity of the
        ''' parameterless form when several endpoints share the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry but overrides its
        ''' address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes an already built EndpointAddress, so identity or
        ''' headers set on it travel with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup; both binding and
        ''' address must be valid or channel creation fails on first use.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation for RunQuery; the inherited Channel property opens the channel
        ''' on first access, and a faulted channel makes this and every later call fail until a new
        ''' client is created.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_RunQuery(ByVal request As SylaNia.RS_RadarReport.RunQueryRequest) As SylaNia.RS_RadarReport.RunQueryResponse Implements SylaNia.RS_RadarReport.ICommonService.RunQuery
            Return MyBase.Channel.RunQuery(request)
        End Function
        
        ''' <summary>
        ''' Wraps the SQL text in a request message and returns only the DataSet from the response,
        ''' discarding the message wrapper.
        ''' </summary>
        Public Function RunQuery(ByVal SQL As String) As System.Data.DataSet
            Dim inValue As SylaNia.RS_RadarReport.RunQueryRequest = New SylaNia.RS_RadarReport.RunQueryRequest()
            inValue.SQL = SQL
            ' Casting Me to the interface sends the call through the implementation above, since
            ' that method is not reachable under the name RunQuery on this class.
            Dim retVal As SylaNia.RS_RadarReport.RunQueryResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).RunQuery(inValue)
            Return retVal.RunQueryResult
        End Function
        
        ''' <summary>
        ''' Task-returning form of the RunQuery message call; channel faults surface when the task
        ''' is awaited, not when this returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_RunQueryAsync(ByVal request As SylaNia.RS_RadarReport.RunQueryRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.RunQueryResponse) Implements SylaNia.RS_RadarReport.ICommonService.RunQueryAsync
            Return MyBase.Channel.RunQueryAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response message; callers read
        ''' RunQueryResult from it after the task completes.
        ''' </summary>
        Public Function RunQueryAsync(ByVal SQL As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.RunQueryResponse)
            Dim inValue As SylaNia.RS_RadarReport.RunQueryRequest = New SylaNia.RS_RadarReport.RunQueryRequest()
            inValue.SQL = SQL
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).RunQueryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level RunAction keeps the plain name, so it sits beside the two-argument
        ''' overload and the compiler picks between them by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RunAction(ByVal request As SylaNia.RS_RadarReport.RunActionRequest) As SylaNia.RS_RadarReport.RunActionResponse Implements SylaNia.RS_RadarReport.ICommonService.RunAction
            Return MyBase.Channel.RunAction(request)
        End Function
        
        ''' <summary>
        ''' Round-trips the error message: the caller's current value goes out in the request and is
        ''' replaced by whatever the response carries, so with r_ErrMsg = "old" the variable
        ''' afterwards holds the service's value, which may be Nothing.
        ''' </summary>
        Public Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String)
            Dim inValue As SylaNia.RS_RadarReport.RunActionRequest = New SylaNia.RS_RadarReport.RunActionRequest()
            inValue.SQL = SQL
            inValue.r_ErrMsg = r_ErrMsg
            Dim retVal As SylaNia.RS_RadarReport.RunActionResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).RunAction(inValue)
            ' Overwrites the caller's variable unconditionally, so a value set before the call is
            ' lost even when the service leaves the field untouched.
            r_ErrMsg = retVal.r_ErrMsg
        End Sub
        
        ''' <summary>
        ''' Only a message-level async form exists for RunAction, so callers build the
        ''' RunActionRequest themselves and read r_ErrMsg from the returned response.
        ''' </summary>
        Public Function RunActionAsync(ByVal request As SylaNia.RS_RadarReport.RunActionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.RunActionResponse) Implements SylaNia.RS_RadarReport.ICommonService.RunActionAsync
            Return MyBase.Channel.RunActionAsync(request)
        End Function
        
        ''' <summary>
        ''' Interface implementation for GetString, passing the request message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_GetString(ByVal request As SylaNia.RS_RadarReport.GetStringRequest) As SylaNia.RS_RadarReport.GetStringResponse Implements SylaNia.RS_RadarReport.ICommonService.GetString
            Return MyBase.Channel.GetString(request)
        End Function
        
        ''' <summary>
        ''' Sends the connect argument as the sole request field and returns only the
        ''' GetStringResult string from the response.
        ''' </summary>
        Public Function GetString(ByVal connect As String) As String
            Dim inValue As SylaNia.RS_RadarReport.GetStringRequest = New SylaNia.RS_RadarReport.GetStringRequest()
            inValue.connect = connect
            Dim retVal As SylaNia.RS_RadarReport.GetStringResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GetString(inValue)
            Return retVal.GetStringResult
        End Function
        
        ''' <summary>
        ''' Task-returning message form of GetString; the channel does the actual send.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_GetStringAsync(ByVal request As SylaNia.RS_RadarReport.GetStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetStringResponse) Implements SylaNia.RS_RadarReport.ICommonService.GetStringAsync
            Return MyBase.Channel.GetStringAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message task, so the string must be read from GetStringResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetStringAsync(ByVal connect As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetStringResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetStringRequest = New SylaNia.RS_RadarReport.GetStringRequest()
            inValue.connect = connect
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).GetStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level ExecuteSP; it shares its name with the overload below, distinguished only
        ''' by parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteSP(ByVal request As SylaNia.RS_RadarReport.ExecuteSPRequest) As SylaNia.RS_RadarReport.ExecuteSPResponse Implements SylaNia.RS_RadarReport.ICommonService.ExecuteSP
            Return MyBase.Channel.ExecuteSP(request)
        End Function
        
        ''' <summary>
        ''' Packs the procedure name and the string array into one request; the array reference is
        ''' stored in the request as it stands, and the DataSet from the response is returned.
        ''' </summary>
        Public Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Data.DataSet
            Dim inValue As SylaNia.RS_RadarReport.ExecuteSPRequest = New SylaNia.RS_RadarReport.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            Dim retVal As SylaNia.RS_RadarReport.ExecuteSPResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).ExecuteSP(inValue)
            Return retVal.ExecuteSPResult
        End Function
        
        ''' <summary>
        ''' Task-returning message form of ExecuteSP.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteSPAsync(ByVal request As SylaNia.RS_RadarReport.ExecuteSPRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ExecuteSPResponse) Implements SylaNia.RS_RadarReport.ICommonService.ExecuteSPAsync
            Return MyBase.Channel.ExecuteSPAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but returns the response message
        ''' task; the DataSet is in ExecuteSPResult once it completes.
        ''' </summary>
        Public Function ExecuteSPAsync(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ExecuteSPResponse)
            Dim inValue As SylaNia.RS_RadarReport.ExecuteSPRequest = New SylaNia.RS_RadarReport.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).ExecuteSPAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level audit logging call; the response object is returned to the caller even
        ''' though the plain overload ignores it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuditLogManual(ByVal request As SylaNia.RS_RadarReport.AuditLogManualRequest) As SylaNia.RS_RadarReport.AuditLogManualResponse Implements SylaNia.RS_RadarReport.ICommonService.AuditLogManual
            Return MyBase.Channel.AuditLogManual(request)
        End Function
        
        ''' <summary>
        ''' Copies the four strings into the request in the same field order and discards the
        ''' response; a service failure reaches the caller only as an exception from the channel.
        ''' </summary>
        Public Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
            Dim inValue As SylaNia.RS_RadarReport.AuditLogManualRequest = New SylaNia.RS_RadarReport.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            CType(Me,SylaNia.RS_RadarReport.ICommonService).AuditLogManual(inValue)
        End Sub
        
        ''' <summary>
        ''' Task-returning message form of AuditLogManual.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuditLogManualAsync(ByVal request As SylaNia.RS_RadarReport.AuditLogManualRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.AuditLogManualResponse) Implements SylaNia.RS_RadarReport.ICommonService.AuditLogManualAsync
            Return MyBase.Channel.AuditLogManualAsync(request)
        End Function
        
        ''' <summary>
        ''' Same packing as the synchronous audit overload, returning the response task so the
        ''' caller can await completion or observe a failure.
        ''' </summary>
        Public Function AuditLogManualAsync(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.AuditLogManualResponse)
            Dim inValue As SylaNia.RS_RadarReport.AuditLogManualRequest = New SylaNia.RS_RadarReport.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).AuditLogManualAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level call that yields the audit-log response for a product type and start date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAuditLogLastBloombergImport(ByVal request As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest) As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportResponse Implements SylaNia.RS_RadarReport.ICommonService.GetAuditLogLastBloombergImport
            Return MyBase.Channel.GetAuditLogLastBloombergImport(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed data table from the response rather than a DataSet, so callers get
        ''' strongly typed rows without further conversion.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest = New SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GetAuditLogLastBloombergImport(inValue)
            Return retVal.GetAuditLogLastBloombergImportResult
        End Function
        
        ''' <summary>
        ''' Task-returning message form of the last-import audit query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAuditLogLastBloombergImportAsync(ByVal request As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportResponse) Implements SylaNia.RS_RadarReport.ICommonService.GetAuditLogLastBloombergImportAsync
            Return MyBase.Channel.GetAuditLogLastBloombergImportAsync(request)
        End Function
        
        ''' <summary>
        ''' Packs product type and start date and returns the response task; the typed table is in
        ''' GetAuditLogLastBloombergImportResult.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImportAsync(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest = New SylaNia.RS_RadarReport.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).GetAuditLogLastBloombergImportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface implementation for GenerateBPAM_IncFile, reached through the cast in the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_GenerateBPAM_IncFile(ByVal request As SylaNia.RS_RadarReport.GenerateBPAM_IncFileRequest) As SylaNia.RS_RadarReport.GenerateBPAM_IncFileResponse Implements SylaNia.RS_RadarReport.ICommonService.GenerateBPAM_IncFile
            Return MyBase.Channel.GenerateBPAM_IncFile(request)
        End Function
        
        ''' <summary>
        ''' The Boolean result and the error message both come from the response; the incoming
        ''' r_sErrMsg is sent along and then replaced, so check the return value before trusting the
        ''' message.
        ''' </summary>
        Public Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.GenerateBPAM_IncFileRequest = New SylaNia.RS_RadarReport.GenerateBPAM_IncFileRequest()
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_RadarReport.GenerateBPAM_IncFileResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GenerateBPAM_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateBPAM_IncFileResult
        End Function
        
        ''' <summary>
        ''' Only the message-level async form exists here; the caller supplies the request and reads
        ''' both result and r_sErrMsg from the response.
        ''' </summary>
        Public Function GenerateBPAM_IncFileAsync(ByVal request As SylaNia.RS_RadarReport.GenerateBPAM_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GenerateBPAM_IncFileResponse) Implements SylaNia.RS_RadarReport.ICommonService.GenerateBPAM_IncFileAsync
            Return MyBase.Channel.GenerateBPAM_IncFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Message-level GenerateNAV_IncFile, overloaded by parameter list with the convenience
        ''' form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNAV_IncFile(ByVal request As SylaNia.RS_RadarReport.GenerateNAV_IncFileRequest) As SylaNia.RS_RadarReport.GenerateNAV_IncFileResponse Implements SylaNia.RS_RadarReport.ICommonService.GenerateNAV_IncFile
            Return MyBase.Channel.GenerateNAV_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the business date with the caller's error message, then copies the returned
        ''' message back before returning the Boolean result.
        ''' </summary>
        Public Function GenerateNAV_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.GenerateNAV_IncFileRequest = New SylaNia.RS_RadarReport.GenerateNAV_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_RadarReport.GenerateNAV_IncFileResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GenerateNAV_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateNAV_IncFileResult
        End Function
        
        ''' <summary>
        ''' Message-level async form only; result and error text are both read from the awaited
        ''' response.
        ''' </summary>
        Public Function GenerateNAV_IncFileAsync(ByVal request As SylaNia.RS_RadarReport.GenerateNAV_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GenerateNAV_IncFileResponse) Implements SylaNia.RS_RadarReport.ICommonService.GenerateNAV_IncFileAsync
            Return MyBase.Channel.GenerateNAV_IncFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Message-level GenerateINJWTD_IncFile, overloaded by parameter list with the convenience
        ''' form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateINJWTD_IncFile(ByVal request As SylaNia.RS_RadarReport.GenerateINJWTD_IncFileRequest) As SylaNia.RS_RadarReport.GenerateINJWTD_IncFileResponse Implements SylaNia.RS_RadarReport.ICommonService.GenerateINJWTD_IncFile
            Return MyBase.Channel.GenerateINJWTD_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as the NAV call: date and current error text go out, error text
        ''' is replaced from the response, and the Boolean result is returned.
        ''' </summary>
        Public Function GenerateINJWTD_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.GenerateINJWTD_IncFileRequest = New SylaNia.RS_RadarReport.GenerateINJWTD_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_RadarReport.GenerateINJWTD_IncFileResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GenerateINJWTD_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateINJWTD_IncFileResult
        End Function
        
        ''' <summary>
        ''' Async form taking and returning message objects, so the caller builds the request and
        ''' reads both fields from the response.
        ''' </summary>
        Public Function GenerateINJWTD_IncFileAsync(ByVal request As SylaNia.RS_RadarReport.GenerateINJWTD_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GenerateINJWTD_IncFileResponse) Implements SylaNia.RS_RadarReport.ICommonService.GenerateINJWTD_IncFileAsync
            Return MyBase.Channel.GenerateINJWTD_IncFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Message-level ImportTranXML, reached directly by name or through the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTranXML(ByVal request As SylaNia.RS_RadarReport.ImportTranXMLRequest) As SylaNia.RS_RadarReport.ImportTranXMLResponse Implements SylaNia.RS_RadarReport.ICommonService.ImportTranXML
            Return MyBase.Channel.ImportTranXML(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is ByRef here and round-trips like the other error arguments: its value is
        ''' sent, then replaced from the response before the Boolean is returned.
        ''' </summary>
        Public Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.ImportTranXMLRequest = New SylaNia.RS_RadarReport.ImportTranXMLRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As SylaNia.RS_RadarReport.ImportTranXMLResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).ImportTranXML(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.ImportTranXMLResult
        End Function
        
        ''' <summary>
        ''' Async message form; the Boolean and the error text are read from the completed response.
        ''' </summary>
        Public Function ImportTranXMLAsync(ByVal request As SylaNia.RS_RadarReport.ImportTranXMLRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ImportTranXMLResponse) Implements SylaNia.RS_RadarReport.ICommonService.ImportTranXMLAsync
            Return MyBase.Channel.ImportTranXMLAsync(request)
        End Function
        
        ''' <summary>
        ''' Message-level GenerateConsolidatedEFMFile, overloaded by parameter list with the
        ''' convenience form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateConsolidatedEFMFile(ByVal request As SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileRequest) As SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileResponse Implements SylaNia.RS_RadarReport.ICommonService.GenerateConsolidatedEFMFile
            Return MyBase.Channel.GenerateConsolidatedEFMFile(request)
        End Function
        
        ''' <summary>
        ''' Sends the business date and the caller's error text, then overwrites that text from the
        ''' response and returns the Boolean result.
        ''' </summary>
        Public Function GenerateConsolidatedEFMFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileRequest = New SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GenerateConsolidatedEFMFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateConsolidatedEFMFileResult
        End Function
        
        ''' <summary>
        ''' Async message form; the caller builds the request and reads both result and r_sErrMsg
        ''' from the response.
        ''' </summary>
        Public Function GenerateConsolidatedEFMFileAsync(ByVal request As SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GenerateConsolidatedEFMFileResponse) Implements SylaNia.RS_RadarReport.ICommonService.GenerateConsolidatedEFMFileAsync
            Return MyBase.Channel.GenerateConsolidatedEFMFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Interface implementation for the transaction-by-date query, forwarding the request to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_GetFoIntBloombergAIMTrnByDate(ByVal request As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest) As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateResponse Implements SylaNia.RS_RadarReport.ICommonService.GetFoIntBloombergAIMTrnByDate
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Sends only the business date and returns the typed transaction table carried in the
        ''' response.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As DsProGenFo.FoIntBloombergAIMTrnDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest = New SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateResponse = CType(Me,SylaNia.RS_RadarReport.ICommonService).GetFoIntBloombergAIMTrnByDate(inValue)
            Return retVal.GetFoIntBloombergAIMTrnByDateResult
        End Function
        
        ''' <summary>
        ''' Task-returning message form of the by-date transaction query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ICommonService_GetFoIntBloombergAIMTrnByDateAsync(ByVal request As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateResponse) Implements SylaNia.RS_RadarReport.ICommonService.GetFoIntBloombergAIMTrnByDateAsync
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDateAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task; the typed table is read from
        ''' GetFoIntBloombergAIMTrnByDateResult once it completes.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDateAsync(ByVal v_dtBizDate As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest = New SylaNia.RS_RadarReport.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Return CType(Me,SylaNia.RS_RadarReport.ICommonService).GetFoIntBloombergAIMTrnByDateAsync(inValue)
        End Function
    End Class
    
End Namespace
