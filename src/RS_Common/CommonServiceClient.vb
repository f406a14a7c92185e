Namespace RS_Common
    
    ''' <summary>
    ''' Client proxy for the common service contract, in which each operation appears as a pair of
    ''' members. One member of each pair takes and returns the contract's request and response
    ''' message objects and passes them to the channel that ClientBase supplies. The other takes
    ''' plain arguments, fills a new request object, calls the message member through the interface,
    ''' and reads the result and any ByRef error text back out of the response. Synchronous calls
    ''' block until the reply arrives, while the Async members return a task of the whole response
    ''' message without unwrapping it. Every call on an instance goes to the endpoint chosen by the
    ''' constructor used to create it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Common.ICommonService)
        Implements SylaNia.RS_Common.ICommonService
        
        ''' <summary>
        ''' Takes the binding and address for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named endpoint element from configuration, which is needed when the
        ''' configuration lists more than one endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry but sends every call
        ''' to the given address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, but takes an EndpointAddress object, which can carry an
        ''' identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration entry, so the caller must
        ''' supply both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_RunQuery(ByVal request As SylaNia.RS_Common.RunQueryRequest) As SylaNia.RS_Common.RunQueryResponse Implements SylaNia.RS_Common.ICommonService.RunQuery
            ' Contract implementation that hands the request message to the channel, which sends
            ' it to the service and returns the deserialized reply; the plain-argument RunQuery
            ' reaches this member through its interface cast.
            Return MyBase.Channel.RunQuery(request)
        End Function
        
        Public Function RunQuery(ByVal SQL As String) As System.Data.DataSet
            Dim inValue As SylaNia.RS_Common.RunQueryRequest = New SylaNia.RS_Common.RunQueryRequest()
            inValue.SQL = SQL
            ' The cast to the interface routes the call to the contract member above, whose class
            ' name differs; for example, RunQuery("SELECT 1") sends a request whose SQL field
            ' holds that text and returns the dataset found in RunQueryResult.
            Dim retVal As SylaNia.RS_Common.RunQueryResponse = CType(Me,SylaNia.RS_Common.ICommonService).RunQuery(inValue)
            Return retVal.RunQueryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_RunQueryAsync(ByVal request As SylaNia.RS_Common.RunQueryRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RunQueryResponse) Implements SylaNia.RS_Common.ICommonService.RunQueryAsync
            ' Returns the channel's task directly, so the remote call starts here and completes
            ' when the reply arrives.
            Return MyBase.Channel.RunQueryAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, the task yields the whole response message, so after
        ''' awaiting it the caller reads RunQueryResult itself.
        ''' </summary>
        Public Function RunQueryAsync(ByVal SQL As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RunQueryResponse)
            Dim inValue As SylaNia.RS_Common.RunQueryRequest = New SylaNia.RS_Common.RunQueryRequest()
            inValue.SQL = SQL
            Return CType(Me,SylaNia.RS_Common.ICommonService).RunQueryAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RunAction(ByVal request As SylaNia.RS_Common.RunActionRequest) As SylaNia.RS_Common.RunActionResponse Implements SylaNia.RS_Common.ICommonService.RunAction
            ' This contract member keeps the name RunAction in the class, so it sits beside the
            ' plain-argument RunAction as an overload that differs only in its parameters.
            Return MyBase.Channel.RunAction(request)
        End Function
        
        ''' <summary>
        ''' r_ErrMsg is both sent and returned: its current value goes out in the request, and once
        ''' the reply arrives it is overwritten with the response's r_ErrMsg, so text left over from
        ''' an earlier call is replaced by what the service sends back.
        ''' </summary>
        Public Sub RunAction(ByVal SQL As String, ByRef r_ErrMsg As String)
            Dim inValue As SylaNia.RS_Common.RunActionRequest = New SylaNia.RS_Common.RunActionRequest()
            inValue.SQL = SQL
            inValue.r_ErrMsg = r_ErrMsg
            ' The cast selects the interface RunAction rather than this Sub, because both share
            ' the same name in the class.
            Dim retVal As SylaNia.RS_Common.RunActionResponse = CType(Me,SylaNia.RS_Common.ICommonService).RunAction(inValue)
            r_ErrMsg = retVal.r_ErrMsg
        End Sub
        
        ''' <summary>
        ''' Callers build a RunActionRequest themselves and read the error text from the completed
        ''' response's r_ErrMsg, because that text exists only after the task finishes.
        ''' </summary>
        Public Function RunActionAsync(ByVal request As SylaNia.RS_Common.RunActionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.RunActionResponse) Implements SylaNia.RS_Common.ICommonService.RunActionAsync
            Return MyBase.Channel.RunActionAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_GetString(ByVal request As SylaNia.RS_Common.GetStringRequest) As SylaNia.RS_Common.GetStringResponse Implements SylaNia.RS_Common.ICommonService.GetString
            Return MyBase.Channel.GetString(request)
        End Function
        
        ''' <summary>
        ''' Sends the connect value in a GetStringRequest and returns GetStringResult from the
        ''' reply.
        ''' </summary>
        Public Function GetString(ByVal connect As String) As String
            Dim inValue As SylaNia.RS_Common.GetStringRequest = New SylaNia.RS_Common.GetStringRequest()
            inValue.connect = connect
            Dim retVal As SylaNia.RS_Common.GetStringResponse = CType(Me,SylaNia.RS_Common.ICommonService).GetString(inValue)
            Return retVal.GetStringResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_GetStringAsync(ByVal request As SylaNia.RS_Common.GetStringRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStringResponse) Implements SylaNia.RS_Common.ICommonService.GetStringAsync
            Return MyBase.Channel.GetStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the full GetStringResponse, so the caller takes GetStringResult from it
        ''' after awaiting.
        ''' </summary>
        Public Function GetStringAsync(ByVal connect As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStringResponse)
            Dim inValue As SylaNia.RS_Common.GetStringRequest = New SylaNia.RS_Common.GetStringRequest()
            inValue.connect = connect
            Return CType(Me,SylaNia.RS_Common.ICommonService).GetStringAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteSP(ByVal request As SylaNia.RS_Common.ExecuteSPRequest) As SylaNia.RS_Common.ExecuteSPResponse Implements SylaNia.RS_Common.ICommonService.ExecuteSP
            Return MyBase.Channel.ExecuteSP(request)
        End Function
        
        ''' <summary>
        ''' strSPName and the sqlCMD array are placed on the request as given; this wrapper neither
        ''' checks nor reorders them, so the meaning of each element is left to the service.
        ''' </summary>
        Public Function ExecuteSP(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Data.DataSet
            Dim inValue As SylaNia.RS_Common.ExecuteSPRequest = New SylaNia.RS_Common.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            ' As with the other wrappers, the cast reaches the contract member, here the ExecuteSP
            ' overload that takes the request object.
            Dim retVal As SylaNia.RS_Common.ExecuteSPResponse = CType(Me,SylaNia.RS_Common.ICommonService).ExecuteSP(inValue)
            Return retVal.ExecuteSPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteSPAsync(ByVal request As SylaNia.RS_Common.ExecuteSPRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ExecuteSPResponse) Implements SylaNia.RS_Common.ICommonService.ExecuteSPAsync
            Return MyBase.Channel.ExecuteSPAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same request as the synchronous form, but returns the response task, so the
        ''' dataset is read from ExecuteSPResult after completion.
        ''' </summary>
        Public Function ExecuteSPAsync(ByVal strSPName As String, ByVal sqlCMD() As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ExecuteSPResponse)
            Dim inValue As SylaNia.RS_Common.ExecuteSPRequest = New SylaNia.RS_Common.ExecuteSPRequest()
            inValue.strSPName = strSPName
            inValue.sqlCMD = sqlCMD
            Return CType(Me,SylaNia.RS_Common.ICommonService).ExecuteSPAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuditLogManual(ByVal request As SylaNia.RS_Common.AuditLogManualRequest) As SylaNia.RS_Common.AuditLogManualResponse Implements SylaNia.RS_Common.ICommonService.AuditLogManual
            Return MyBase.Channel.AuditLogManual(request)
        End Function
        
        ''' <summary>
        ''' The four values map one-to-one onto fields of the same names in the request message.
        ''' </summary>
        Public Sub AuditLogManual(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String)
            Dim inValue As SylaNia.RS_Common.AuditLogManualRequest = New SylaNia.RS_Common.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            ' Nothing in the response is read, so retVal goes unused, yet the call still waits for
            ' the reply, and a service fault still surfaces here as an exception.
            Dim retVal As SylaNia.RS_Common.AuditLogManualResponse = CType(Me,SylaNia.RS_Common.ICommonService).AuditLogManual(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuditLogManualAsync(ByVal request As SylaNia.RS_Common.AuditLogManualRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AuditLogManualResponse) Implements SylaNia.RS_Common.ICommonService.AuditLogManualAsync
            Return MyBase.Channel.AuditLogManualAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task so that a caller can await the end of the audit write, or
        ''' observe its failure.
        ''' </summary>
        Public Function AuditLogManualAsync(ByVal v_sActionType As String, ByVal v_sQuery As String, ByVal v_sValue As String, ByVal v_sTableName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AuditLogManualResponse)
            Dim inValue As SylaNia.RS_Common.AuditLogManualRequest = New SylaNia.RS_Common.AuditLogManualRequest()
            inValue.v_sActionType = v_sActionType
            inValue.v_sQuery = v_sQuery
            inValue.v_sValue = v_sValue
            inValue.v_sTableName = v_sTableName
            Return CType(Me,SylaNia.RS_Common.ICommonService).AuditLogManualAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAuditLogLastBloombergImport(ByVal request As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest) As SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse Implements SylaNia.RS_Common.ICommonService.GetAuditLogLastBloombergImport
            Return MyBase.Channel.GetAuditLogLastBloombergImport(request)
        End Function
        
        ''' <summary>
        ''' Sends the product type and start date and returns the typed audit-log table from the
        ''' response exactly as it is received.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImport(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As dsSDFGeneral.aaAAAAuditLogDataTable
            Dim inValue As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest = New SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Dim retVal As SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse = CType(Me,SylaNia.RS_Common.ICommonService).GetAuditLogLastBloombergImport(inValue)
            Return retVal.GetAuditLogLastBloombergImportResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAuditLogLastBloombergImportAsync(ByVal request As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse) Implements SylaNia.RS_Common.ICommonService.GetAuditLogLastBloombergImportAsync
            Return MyBase.Channel.GetAuditLogLastBloombergImportAsync(request)
        End Function
        
        ''' <summary>
        ''' The caller must read GetAuditLogLastBloombergImportResult from the completed response to
        ''' get the table.
        ''' </summary>
        Public Function GetAuditLogLastBloombergImportAsync(ByVal v_sProductType As String, ByVal v_dtStartDate As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAuditLogLastBloombergImportResponse)
            Dim inValue As SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest = New SylaNia.RS_Common.GetAuditLogLastBloombergImportRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtStartDate = v_dtStartDate
            Return CType(Me,SylaNia.RS_Common.ICommonService).GetAuditLogLastBloombergImportAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_GenerateBPAM_IncFile(ByVal request As SylaNia.RS_Common.GenerateBPAM_IncFileRequest) As SylaNia.RS_Common.GenerateBPAM_IncFileResponse Implements SylaNia.RS_Common.ICommonService.GenerateBPAM_IncFile
            Return MyBase.Channel.GenerateBPAM_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean result; r_sErrMsg makes the same send-and-replace round
        ''' trip as in RunAction, so the caller reads any error text from it after the call.
        ''' </summary>
        Public Function GenerateBPAM_IncFile(ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_Common.GenerateBPAM_IncFileRequest = New SylaNia.RS_Common.GenerateBPAM_IncFileRequest()
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_Common.GenerateBPAM_IncFileResponse = CType(Me,SylaNia.RS_Common.ICommonService).GenerateBPAM_IncFile(inValue)
            ' The text is copied back before the result is returned, so the caller sees the value
            ' from this call rather than the one it passed in.
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateBPAM_IncFileResult
        End Function
        
        ''' <summary>
        ''' Callers set r_sErrMsg on the request object themselves and read both the flag and the
        ''' error text from the completed response.
        ''' </summary>
        Public Function GenerateBPAM_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateBPAM_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateBPAM_IncFileResponse) Implements SylaNia.RS_Common.ICommonService.GenerateBPAM_IncFileAsync
            Return MyBase.Channel.GenerateBPAM_IncFileAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNAV_IncFile(ByVal request As SylaNia.RS_Common.GenerateNAV_IncFileRequest) As SylaNia.RS_Common.GenerateNAV_IncFileResponse Implements SylaNia.RS_Common.ICommonService.GenerateNAV_IncFile
            Return MyBase.Channel.GenerateNAV_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as the file-generation call above, with the business date added
        ''' to the request and the error text making the same ByRef round trip.
        ''' </summary>
        Public Function GenerateNAV_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_Common.GenerateNAV_IncFileRequest = New SylaNia.RS_Common.GenerateNAV_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_Common.GenerateNAV_IncFileResponse = CType(Me,SylaNia.RS_Common.ICommonService).GenerateNAV_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateNAV_IncFileResult
        End Function
        
        ''' <summary>
        ''' Both the Boolean result and r_sErrMsg must be taken from the completed response, since
        ''' nothing is unwrapped here.
        ''' </summary>
        Public Function GenerateNAV_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateNAV_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateNAV_IncFileResponse) Implements SylaNia.RS_Common.ICommonService.GenerateNAV_IncFileAsync
            Return MyBase.Channel.GenerateNAV_IncFileAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateINJWTD_IncFile(ByVal request As SylaNia.RS_Common.GenerateINJWTD_IncFileRequest) As SylaNia.RS_Common.GenerateINJWTD_IncFileResponse Implements SylaNia.RS_Common.ICommonService.GenerateINJWTD_IncFile
            Return MyBase.Channel.GenerateINJWTD_IncFile(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GenerateNAV_IncFile: the business date goes out, and the error text and
        ''' success flag come back through the response.
        ''' </summary>
        Public Function GenerateINJWTD_IncFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_Common.GenerateINJWTD_IncFileRequest = New SylaNia.RS_Common.GenerateINJWTD_IncFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_Common.GenerateINJWTD_IncFileResponse = CType(Me,SylaNia.RS_Common.ICommonService).GenerateINJWTD_IncFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateINJWTD_IncFileResult
        End Function
        
        ''' <summary>
        ''' The caller builds the request, including any initial r_sErrMsg, and reads the outcome
        ''' from the response once the task completes.
        ''' </summary>
        Public Function GenerateINJWTD_IncFileAsync(ByVal request As SylaNia.RS_Common.GenerateINJWTD_IncFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateINJWTD_IncFileResponse) Implements SylaNia.RS_Common.ICommonService.GenerateINJWTD_IncFileAsync
            Return MyBase.Channel.GenerateINJWTD_IncFileAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTranXML(ByVal request As SylaNia.RS_Common.ImportTranXMLRequest) As SylaNia.RS_Common.ImportTranXMLResponse Implements SylaNia.RS_Common.ICommonService.ImportTranXML
            Return MyBase.Channel.ImportTranXML(request)
        End Function
        
        ''' <summary>
        ''' Although it is named like the by-value parameters, v_sErrMsg is ByRef and makes the same
        ''' send-and-replace round trip that r_sErrMsg makes in the other wrappers.
        ''' </summary>
        Public Function ImportTranXML(ByVal v_sProductType As String, ByVal v_dtBizDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_Common.ImportTranXMLRequest = New SylaNia.RS_Common.ImportTranXMLRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As SylaNia.RS_Common.ImportTranXMLResponse = CType(Me,SylaNia.RS_Common.ICommonService).ImportTranXML(inValue)
            ' The error text is written back before the Boolean result is returned, so it reflects
            ' this import call.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.ImportTranXMLResult
        End Function
        
        ''' <summary>
        ''' Callers read ImportTranXMLResult and v_sErrMsg from the completed response.
        ''' </summary>
        Public Function ImportTranXMLAsync(ByVal request As SylaNia.RS_Common.ImportTranXMLRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.ImportTranXMLResponse) Implements SylaNia.RS_Common.ICommonService.ImportTranXMLAsync
            Return MyBase.Channel.ImportTranXMLAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateConsolidatedEFMFile(ByVal request As SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest) As SylaNia.RS_Common.GenerateConsolidatedEFMFileResponse Implements SylaNia.RS_Common.ICommonService.GenerateConsolidatedEFMFile
            Return MyBase.Channel.GenerateConsolidatedEFMFile(request)
        End Function
        
        ''' <summary>
        ''' The business date and the caller's error text go out; the service's error text replaces
        ''' r_sErrMsg, and the Boolean result is returned.
        ''' </summary>
        Public Function GenerateConsolidatedEFMFile(ByVal v_dtBizDate As Date, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest = New SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As SylaNia.RS_Common.GenerateConsolidatedEFMFileResponse = CType(Me,SylaNia.RS_Common.ICommonService).GenerateConsolidatedEFMFile(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateConsolidatedEFMFileResult
        End Function
        
        ''' <summary>
        ''' Callers build the request and take both the flag and the error text from the response
        ''' once it arrives.
        ''' </summary>
        Public Function GenerateConsolidatedEFMFileAsync(ByVal request As SylaNia.RS_Common.GenerateConsolidatedEFMFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GenerateConsolidatedEFMFileResponse) Implements SylaNia.RS_Common.ICommonService.GenerateConsolidatedEFMFileAsync
            Return MyBase.Channel.GenerateConsolidatedEFMFileAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_GetFoIntBloombergAIMTrnByDate(ByVal request As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest) As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse Implements SylaNia.RS_Common.ICommonService.GetFoIntBloombergAIMTrnByDate
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed table defined in the RS_Utility dataset, taken unchanged from the
        ''' response, for the given business date.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDate(ByVal v_dtBizDate As Date) As SylaNia.RS_Utility.DsProGenFo.FoIntBloombergAIMTrnDataTable
            Dim inValue As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest = New SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse = CType(Me,SylaNia.RS_Common.ICommonService).GetFoIntBloombergAIMTrnByDate(inValue)
            Return retVal.GetFoIntBloombergAIMTrnByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ICommonService_GetFoIntBloombergAIMTrnByDateAsync(ByVal request As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse) Implements SylaNia.RS_Common.ICommonService.GetFoIntBloombergAIMTrnByDateAsync
            Return MyBase.Channel.GetFoIntBloombergAIMTrnByDateAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole response, so the table is read from
        ''' GetFoIntBloombergAIMTrnByDateResult after completion.
        ''' </summary>
        Public Function GetFoIntBloombergAIMTrnByDateAsync(ByVal v_dtBizDate As Date) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateResponse)
            Dim inValue As SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest = New SylaNia.RS_Common.GetFoIntBloombergAIMTrnByDateRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Return CType(Me,SylaNia.RS_Common.ICommonService).GetFoIntBloombergAIMTrnByDateAsync(inValue)
        End Function
    End Class
    
End Namespace
