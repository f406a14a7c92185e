Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' Client for IRadarReportService over a WCF channel. Most operations appear twice. The message
    ''' form takes and returns the Request/Response wrapper and implements the interface member. The
    ''' flattened form takes plain arguments, fills a new Request, calls the message form through
    ''' the interface and unwraps the result. The flattened forms add no checks of their own, so a
    ''' Nothing string or table is placed in the request as is. One instance holds one channel. Once
    ''' that channel faults, ClientBase will not carry further calls on it, so a faulted client is
    ''' aborted and replaced by a new one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.IRadarReportService)
        Implements SylaNia.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Reads binding and address from the application configuration. ClientBase throws when the
        ''' configuration holds no endpoint for this contract or holds more than one, so once a
        ''' second endpoint exists, one of the named constructors is needed.
        ''' </summary>
        Public Sub New()
            ' No field is declared in this class, so all state of one instance lives in
            ' ClientBase: its channel factory, endpoint, credentials and open channel. Settings
            ' reached through the base, such as Endpoint or ClientCredentials, have to be changed
            ' before the first operation, because that call opens the client and the factory then
            ' takes no more changes.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one endpoint element by name from configuration. The name must match that
        ''' element's name attribute or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Passing "*" as the name picks the single endpoint configured for the contract, the
            ' same choice the parameterless constructor makes, and it fails the same way when
            ' there are several. Any other name has to match an endpoint element exactly.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named endpoint but replaces its address with this string, which
        ''' must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base turns remoteAddress into an EndpointAddress at once, so a string that is
            ' not an absolute URI fails here, before any channel exists, not on the first call.
            ' The address scheme still has to suit the binding; a mismatch is rejected when the
            ' channel is created.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress can also carry an identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' EndpointAddress is immutable, so one address object can be shared by several
            ' clients. Binding, behaviors and contract still come from the named configuration
            ' element; only the address is replaced.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all; binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Because no configuration is read, behaviors declared in the application
            ' configuration do not apply here. Any endpoint behavior or credential has to be added
            ' through the base's Endpoint and ClientCredentials before the first call, and message
            ' size limits are whatever the binding object carries.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message form of GetReportWizardRecord. Its public name differs from the operation name,
        ''' but the Implements clause binds it to the interface member. Renaming it therefore
        ''' changes nothing for the flattened overloads, which reach it only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.GetReportWizardRecordRequest) As SylaNia.RS_RadarReport.GetReportWizardRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportWizardRecord
            ' MyBase.Channel is the single channel of this instance. The first call through it
            ' opens the client if Open was not called before.
            Return MyBase.Channel.GetReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed table taken from the response; no rows are checked here.
        ''' </summary>
        Public Function GetReportWizardRecord(ByVal qRepID As String) As SylaNia.dsSDFGeneral.aaAAARepWizSdfDataTable
            ' A new request object is built for each call, so nothing from an earlier call can
            ' carry over, and two calls made at the same time never share one request.
            Dim inValue As SylaNia.RS_RadarReport.GetReportWizardRecordRequest = New SylaNia.RS_RadarReport.GetReportWizardRecordRequest()
            ' qRepID is the only input the service receives from this method; no header, context
            ' or other field is added on the client side.
            inValue.qRepID = qRepID
            ' The cast is what routes the call to the Implements member. No public
            ' GetReportWizardRecord takes a request object, so calling it by name with inValue
            ' would not compile under Option Strict On.
            Dim retVal As SylaNia.RS_RadarReport.GetReportWizardRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportWizardRecord(inValue)
            ' Only the result field leaves this method; the wrapper is dropped. When the reply
            ' holds no table, this returns Nothing, so a caller reading Rows has to test for it
            ' first.
            Return retVal.GetReportWizardRecordResult
        End Function
        
        ''' <summary>
        ''' Task-returning message form. It hands back the channel's task with no continuation
        ''' attached, so the caller decides where an await resumes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.GetReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportWizardRecordAsync
            ' Service faults and timeouts normally surface through the returned task and are
            ' raised when it is awaited. Reading Result instead blocks the calling thread and
            ' wraps the exception in an AggregateException.
            Return MyBase.Channel.GetReportWizardRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Completes with the whole response wrapper, not the table; await it and read
        ''' GetReportWizardRecordResult. The request is filled before the task is created, so the
        ''' argument values are fixed at call time.
        ''' </summary>
        Public Function GetReportWizardRecordAsync(ByVal qRepID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardRecordResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportWizardRecordRequest = New SylaNia.RS_RadarReport.GetReportWizardRecordRequest()
            inValue.qRepID = qRepID
            ' The cast lands on RS_RadarReport_IRadarReportService_GetReportWizardRecordAsync,
            ' which passes the request to the channel unchanged. Neither step adds a cancellation
            ' token or a timeout of its own, so the call ends when a reply arrives or the
            ' binding's timeout runs out.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportWizardRecordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Shares its name with the parameterless overload below. The two are told apart only by
        ''' the request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetConnectionInfo(ByVal request As SylaNia.RS_RadarReport.GetConnectionInfoRequest) As SylaNia.RS_RadarReport.GetConnectionInfoResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetConnectionInfo
            ' Unlike the renamed message forms, this one can be called by name with a request
            ' object, because its parameter sets it apart from the parameterless overload. The
            ' reply is handed back whole; GetConnectionInfoResult is not unwrapped here.
            Return MyBase.Channel.GetConnectionInfo(request)
        End Function
        
        ''' <summary>
        ''' Still sends a request object, which simply has no fields to fill.
        ''' </summary>
        Public Function GetConnectionInfo() As String()
            Dim inValue As SylaNia.RS_RadarReport.GetConnectionInfoRequest = New SylaNia.RS_RadarReport.GetConnectionInfoRequest()
            ' The cast is not strictly needed for this operation, since GetConnectionInfo(request)
            ' is public under that same name, but either way the call reaches the member above and
            ' then the channel.
            Dim retVal As SylaNia.RS_RadarReport.GetConnectionInfoResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetConnectionInfo(inValue)
            ' The array is passed on as received. Its length and content depend wholly on the
            ' service.
            Return retVal.GetConnectionInfoResult
        End Function
        
        ''' <summary>
        ''' Task form of GetConnectionInfo for a request built by the caller. The channel's task is
        ''' returned as it is, and the parameterless overload below reaches this member through the
        ''' interface after creating an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetConnectionInfoAsync(ByVal request As SylaNia.RS_RadarReport.GetConnectionInfoRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetConnectionInfoResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetConnectionInfoAsync
            Return MyBase.Channel.GetConnectionInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Completes with the response wrapper; the array sits in GetConnectionInfoResult.
        ''' </summary>
        Public Function GetConnectionInfoAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetConnectionInfoResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetConnectionInfoRequest = New SylaNia.RS_RadarReport.GetConnectionInfoRequest()
            ' The String array stays inside the response until the caller awaits the task, so its
            ' Nothing or length check has to happen after awaiting, not here.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetConnectionInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for an update built by the caller. It keeps the operation name and
        ''' overloads the eleven-argument Sub below; the two cannot be confused, since one takes a
        ''' single request and the other eleven values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest) As SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateReportWizardRecord
            Return MyBase.Channel.UpdateReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Ten of the eleven arguments are Strings and all are positional, so a swapped pair still
        ''' compiles; named arguments avoid that. RepID is ninth here, while
        ''' InsertReportWizardRecord takes its report ID first.
        ''' </summary>
        Public Sub UpdateReportWizardRecord(ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal RepID As String, ByVal v_sRptPath As String, ByVal v_sRepDesc As String)
            ' The fields are set in parameter order, one assignment per argument. If a field is
            ' added to UpdateReportWizardRecordRequest, this overload needs a matching parameter
            ' and assignment, or that field goes out at its type's default value.
            Dim inValue As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest = New SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest()
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            inValue.sSubSearch = sSubSearch
            ' sVisible is a String, not a Boolean, so whatever text the caller uses for shown or
            ' hidden is passed on and read by the service.
            inValue.sVisible = sVisible
            ' KeyinDate is a Date, so it cannot be Nothing. A value never set goes over as
            ' Date.MinValue.
            inValue.KeyinDate = KeyinDate
            ' KeyInBy is taken from the caller like KeyinDate; neither the current user nor the
            ' clock is filled in here, so an audit value appears only if the caller supplies it.
            inValue.KeyInBy = KeyInBy
            ' Example: passing "user1" then "R7" in the eighth and ninth positions sends user1 as
            ' KeyInBy and R7 as RepID. Passing them the other way round still compiles and updates
            ' the record keyed by user1.
            inValue.RepID = RepID
            inValue.v_sRptPath = v_sRptPath
            ' v_sRptPath and v_sRepDesc close the list. Their prefix differs from the fields
            ' before them, but they are filled the same way, straight from the arguments.
            inValue.v_sRepDesc = v_sRepDesc
            ' No field of the response is read. The line still waits for the reply, so a service
            ' fault is raised here as an exception rather than passing silently.
            Dim retVal As SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateReportWizardRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of the update for a request built by the caller; the eleven-argument overload
        ''' below reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateReportWizardRecordAsync
            Return MyBase.Channel.UpdateReportWizardRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Same argument order as the synchronous form. The task is awaited only for completion or
        ''' failure, since the synchronous form reads nothing from the response.
        ''' </summary>
        Public Function UpdateReportWizardRecordAsync(ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String, ByVal RepID As String, ByVal v_sRptPath As String, ByVal v_sRepDesc As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse)
            ' The same eleven assignments as in the Sub are repeated here. A change to one list
            ' has to be made in the other, or the two forms send different requests for the same
            ' arguments.
            Dim inValue As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest = New SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest()
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            inValue.sSubSearch = sSubSearch
            inValue.sVisible = sVisible
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            inValue.RepID = RepID
            inValue.v_sRptPath = v_sRptPath
            inValue.v_sRepDesc = v_sRepDesc
            ' The returned task completes when the reply arrives. A caller that drops it without
            ' awaiting never sees a failed update, since the exception is never observed.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateReportWizardRecordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This message form keeps the operation name and is told apart from the Sub below by its
        ''' single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.InsertReportWizardRecordRequest) As SylaNia.RS_RadarReport.InsertReportWizardRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.InsertReportWizardRecord
            ' The request goes to the channel unchanged, and the response's sRepPath stays in the
            ' response for the caller to read; only the flattened Sub copies it back.
            Return MyBase.Channel.InsertReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' sRepPath is ByRef. Its value goes out in the request and is then overwritten with the
        ''' path the service sends back.
        ''' </summary>
        Public Sub InsertReportWizardRecord(ByVal sRepID As String, ByVal sRepDesc As String, ByVal sCaption As String, ByVal sCtlType As String, ByVal sDefValue As String, ByVal sParamName As String, ByRef sRepPath As String, ByVal sSubSearch As String, ByVal sVisible As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            ' Eleven arguments, with sRepPath seventh and the only ByRef one. When the caller
            ' passes a property for it, VB writes the returned path back through the property's
            ' setter; a value that cannot be assigned to simply loses it.
            Dim inValue As SylaNia.RS_RadarReport.InsertReportWizardRecordRequest = New SylaNia.RS_RadarReport.InsertReportWizardRecordRequest()
            inValue.sRepID = sRepID
            inValue.sRepDesc = sRepDesc
            inValue.sCaption = sCaption
            inValue.sCtlType = sCtlType
            inValue.sDefValue = sDefValue
            inValue.sParamName = sParamName
            ' The caller's current sRepPath is read here, before the call, and written back only
            ' after the reply, so one variable carries a value in each direction.
            inValue.sRepPath = sRepPath
            inValue.sSubSearch = sSubSearch
            inValue.sVisible = sVisible
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            ' Example: a caller holding sPath = "a" passes it, the service replies with sRepPath
            ' "b", and after the call sPath holds "b". If the reply's sRepPath is Nothing, the
            ' caller's variable becomes Nothing.
            Dim retVal As SylaNia.RS_RadarReport.InsertReportWizardRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertReportWizardRecord(inValue)
            ' Runs only after a reply has arrived, so a call that throws leaves the caller's
            ' sRepPath unchanged.
            sRepPath = retVal.sRepPath
        End Sub
        
        ''' <summary>
        ''' This is the only async form of this operation. Callers build an
        ''' InsertReportWizardRecordRequest themselves and read sRepPath from the response, since no
        ''' flattened overload copies it back.
        ''' </summary>
        Public Function InsertReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.InsertReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertReportWizardRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.InsertReportWizardRecordAsync
            Return MyBase.Channel.InsertReportWizardRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Reached by the flattened Sub only through the interface cast, like the other renamed
        ''' message forms.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest) As SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteReportWizardRecord
            ' The flattened Sub below builds the request and reaches this member through the
            ' interface; the channel receives the request exactly as given.
            Return MyBase.Channel.DeleteReportWizardRecord(request)
        End Function
        
        ''' <summary>
        ''' Deletes by sRepID. Nothing from the response is read, so whether an unknown ID is an
        ''' error or a no-op is up to the service.
        ''' </summary>
        Public Sub DeleteReportWizardRecord(ByVal sRepID As String)
            ' One key in one request; the delete is sent whatever sRepID holds, and the outcome of
            ' an unusual key is left to the service.
            Dim inValue As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest = New SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest()
            inValue.sRepID = sRepID
            ' After a TimeoutException here, the record may or may not already be gone on the
            ' service side, so a retry has to cope with a record that no longer exists.
            Dim retVal As SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteReportWizardRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of the delete for a request built by the caller. Its long name means
        ''' DeleteReportWizardRecordAsync(String) reaches it only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteReportWizardRecordAsync
            Return MyBase.Channel.DeleteReportWizardRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from sRepID and returns the task. The response it completes with is
        ''' not read by the synchronous form either, so awaiting it serves only to learn whether the
        ''' delete succeeded.
        ''' </summary>
        Public Function DeleteReportWizardRecordAsync(ByVal sRepID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest = New SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest()
            inValue.sRepID = sRepID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteReportWizardRecordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the lookup. It keeps the operation name, so a caller with a ready
        ''' GetRepWizardLookUpRequest can call it directly without the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepWizardLookUp(ByVal request As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest) As SylaNia.RS_RadarReport.GetRepWizardLookUpResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetRepWizardLookUp
            Return MyBase.Channel.GetRepWizardLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is a String, not a number; it goes into the request as the caller's text.
        ''' </summary>
        Public Function GetRepWizardLookUp(ByVal qRepID As String, ByVal v_sSelectTop As String) As SylaNia.dsSDFGeneral.paaAAARepWizLookUpDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest = New SylaNia.RS_RadarReport.GetRepWizardLookUpRequest()
            inValue.qRepID = qRepID
            ' v_sSelectTop travels as text. Example: passing "10" sends the characters 1 and 0.
            ' Passing the number 10 instead does not compile under Option Strict On, which rejects
            ' an implicit conversion from Integer to String; CStr is needed.
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As SylaNia.RS_RadarReport.GetRepWizardLookUpResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetRepWizardLookUp(inValue)
            ' The table object from the reply is returned without being copied by this method, so
            ' the caller owns it and may edit or merge it.
            Return retVal.GetRepWizardLookUpResult
        End Function
        
        ''' <summary>
        ''' Task form taking a ready request; the two-argument overload below fills qRepID and
        ''' v_sSelectTop and reaches this member through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepWizardLookUpAsync(ByVal request As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRepWizardLookUpResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetRepWizardLookUpAsync
            Return MyBase.Channel.GetRepWizardLookUpAsync(request)
        End Function
        
        Public Function GetRepWizardLookUpAsync(ByVal qRepID As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRepWizardLookUpResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest = New SylaNia.RS_RadarReport.GetRepWizardLookUpRequest()
            inValue.qRepID = qRepID
            inValue.v_sSelectTop = v_sSelectTop
            ' The returned task completes with GetRepWizardLookUpResponse; the lookup table is
            ' read from GetRepWizardLookUpResult after awaiting.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetRepWizardLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the tree request. It keeps the operation name, so it overloads the
        ''' parameterless GetReportWizardTree, which reaches it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportWizardTree(ByVal request As SylaNia.RS_RadarReport.GetReportWizardTreeRequest) As SylaNia.RS_RadarReport.GetReportWizardTreeResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportWizardTree
            Return MyBase.Channel.GetReportWizardTree(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetDxReportTreeList, so code reading one can read the
        ''' other, though they are separate service operations.
        ''' </summary>
        Public Function GetReportWizardTree() As SylaNia.dsClReportWizard._ReportWizardTreeDataTable
            ' No field of the request is set, so this overload sends the same message on every
            ' call and any difference between results comes from the service.
            Dim inValue As SylaNia.RS_RadarReport.GetReportWizardTreeRequest = New SylaNia.RS_RadarReport.GetReportWizardTreeRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetReportWizardTreeResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportWizardTree(inValue)
            ' The response's table is returned directly, with no merge into any dataset held by
            ' the caller.
            Return retVal.GetReportWizardTreeResult
        End Function
        
        ''' <summary>
        ''' Task form for a ready tree request; the channel's task is returned without a
        ''' continuation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportWizardTreeAsync(ByVal request As SylaNia.RS_RadarReport.GetReportWizardTreeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardTreeResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportWizardTreeAsync
            Return MyBase.Channel.GetReportWizardTreeAsync(request)
        End Function
        
        ''' <summary>
        ''' Parameterless task form. After awaiting, the tree table is read from
        ''' GetReportWizardTreeResult of the completed response.
        ''' </summary>
        Public Function GetReportWizardTreeAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardTreeResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportWizardTreeRequest = New SylaNia.RS_RadarReport.GetReportWizardTreeRequest()
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportWizardTreeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for a dynamic data request built by the caller. The request goes out as
        ''' given, so any field the caller leaves unset travels at its default value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDynamicReportData(ByVal request As SylaNia.RS_RadarReport.GetDynamicReportDataRequest) As SylaNia.RS_RadarReport.GetDynamicReportDataResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetDynamicReportData
            Return MyBase.Channel.GetDynamicReportData(request)
        End Function
        
        ''' <summary>
        ''' Takes an Integer selector and seven strings naming a table and its column, parameter,
        ''' value, operator, group-by and order lists. Their format and the meaning of v_iType are
        ''' set by the service; the client does not check that the lists line up.
        ''' </summary>
        Public Function GetDynamicReportData(ByVal v_iType As Integer, ByVal v_sTableName As String, ByVal v_sColList As String, ByVal v_sParamList As String, ByVal v_sParamValList As String, ByVal v_sOperatorList As String, ByVal v_sGroupByList As String, ByVal v_sOrderList As String) As System.Data.DataTable
            ' Eight assignments follow in parameter order, one field per argument. A field added
            ' to GetDynamicReportDataRequest needs a new parameter and assignment here and in the
            ' Async overload.
            Dim inValue As SylaNia.RS_RadarReport.GetDynamicReportDataRequest = New SylaNia.RS_RadarReport.GetDynamicReportDataRequest()
            ' v_iType is an Integer, so it always has a value; 0 goes over as 0.
            inValue.v_iType = v_iType
            ' v_sTableName is sent as plain text; the client does not check that such a table
            ' exists.
            inValue.v_sTableName = v_sTableName
            ' Each list is a single String. Nothing here splits, counts or escapes its entries, so
            ' the separator and quoting are whatever the caller and the service agree on.
            inValue.v_sColList = v_sColList
            inValue.v_sParamList = v_sParamList
            ' v_sParamValList carries values as text, so numbers and dates have to be formatted by
            ' the caller; no format is fixed on this side.
            inValue.v_sParamValList = v_sParamValList
            inValue.v_sOperatorList = v_sOperatorList
            inValue.v_sGroupByList = v_sGroupByList
            inValue.v_sOrderList = v_sOrderList
            ' The result is an untyped DataTable, so its column names and types are known only at
            ' run time.
            Dim retVal As SylaNia.RS_RadarReport.GetDynamicReportDataResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetDynamicReportData(inValue)
            ' Columns are read by name at run time. Looking up a missing name through Columns
            ' returns Nothing, and reading a DataRow by a missing column name throws
            ' ArgumentException, so lookups by name need a check first.
            Return retVal.GetDynamicReportDataResult
        End Function
        
        ''' <summary>
        ''' Task form for a dynamic data request built by the caller, reached by the eight-argument
        ''' overload through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDynamicReportDataAsync(ByVal request As SylaNia.RS_RadarReport.GetDynamicReportDataRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDynamicReportDataResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetDynamicReportDataAsync
            Return MyBase.Channel.GetDynamicReportDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Completes with the response wrapper; the table is in GetDynamicReportDataResult.
        ''' </summary>
        Public Function GetDynamicReportDataAsync(ByVal v_iType As Integer, ByVal v_sTableName As String, ByVal v_sColList As String, ByVal v_sParamList As String, ByVal v_sParamValList As String, ByVal v_sOperatorList As String, ByVal v_sGroupByList As String, ByVal v_sOrderList As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDynamicReportDataResponse)
            ' The same eight assignments as in the synchronous form; both lists have to change
            ' together when the request gains or loses a field.
            Dim inValue As SylaNia.RS_RadarReport.GetDynamicReportDataRequest = New SylaNia.RS_RadarReport.GetDynamicReportDataRequest()
            inValue.v_iType = v_iType
            inValue.v_sTableName = v_sTableName
            inValue.v_sColList = v_sColList
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamValList = v_sParamValList
            inValue.v_sOperatorList = v_sOperatorList
            inValue.v_sGroupByList = v_sGroupByList
            inValue.v_sOrderList = v_sOrderList
            ' No cancellation is offered, so once started the call runs until a reply arrives or
            ' the binding's timeout expires, even if the caller stops waiting for the task.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetDynamicReportDataAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for the ungrouped report request. It keeps the operation name and overloads
        ''' the parameterless form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnGroupedReport(ByVal request As SylaNia.RS_RadarReport.GetUnGroupedReportRequest) As SylaNia.RS_RadarReport.GetUnGroupedReportResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetUnGroupedReport
            Return MyBase.Channel.GetUnGroupedReport(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the typed table as received.
        ''' </summary>
        Public Function GetUnGroupedReport() As SylaNia.dsSDFGeneral.paaAAARepWizSDFSelectUngroupReportIDDataTable
            ' No argument and no field set, so every call sends an identical request.
            Dim inValue As SylaNia.RS_RadarReport.GetUnGroupedReportRequest = New SylaNia.RS_RadarReport.GetUnGroupedReportRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetUnGroupedReportResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUnGroupedReport(inValue)
            Return retVal.GetUnGroupedReportResult
        End Function
        
        ''' <summary>
        ''' Task form for a ready ungrouped report request; the channel's task is handed back
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnGroupedReportAsync(ByVal request As SylaNia.RS_RadarReport.GetUnGroupedReportRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUnGroupedReportResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetUnGroupedReportAsync
            Return MyBase.Channel.GetUnGroupedReportAsync(request)
        End Function
        
        ''' <summary>
        ''' Parameterless task form; the completed response carries the table in
        ''' GetUnGroupedReportResult.
        ''' </summary>
        Public Function GetUnGroupedReportAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUnGroupedReportResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetUnGroupedReportRequest = New SylaNia.RS_RadarReport.GetUnGroupedReportRequest()
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUnGroupedReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Has no request wrapper. The integer goes straight to the channel and the Boolean reply
        ''' comes straight back, so this one member serves as both the message form and the
        ''' flattened form.
        ''' </summary>
        Public Function RemoveReportGroup(ByVal v_iRptID As Integer) As Boolean Implements SylaNia.RS_RadarReport.IRadarReportService.RemoveReportGroup
            ' v_iRptID is sent as is; 0 and negative values are valid Integers and reach the
            ' service unchanged. A False reply is returned as a plain value rather than raised as
            ' an exception, so a caller that ignores the result will not notice it.
            Return MyBase.Channel.RemoveReportGroup(v_iRptID)
        End Function
        
        ''' <summary>
        ''' The Task(Of Boolean) holds the service's answer directly. The other async methods
        ''' complete with a response wrapper instead.
        ''' </summary>
        Public Function RemoveReportGroupAsync(ByVal v_iRptID As Integer) As System.Threading.Tasks.Task(Of Boolean) Implements SylaNia.RS_RadarReport.IRadarReportService.RemoveReportGroupAsync
            ' Awaiting yields the Boolean itself; a caller that discards the task loses the only
            ' result of the call.
            Return MyBase.Channel.RemoveReportGroupAsync(v_iRptID)
        End Function
        
        ''' <summary>
        ''' Message form for saving a report group from a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveReportGroup(ByVal request As SylaNia.RS_RadarReport.SaveReportGroupRequest) As SylaNia.RS_RadarReport.SaveReportGroupResponse Implements SylaNia.RS_RadarReport.IRadarReportService.SaveReportGroup
            Return MyBase.Channel.SaveReportGroup(request)
        End Function
        
        ''' <summary>
        ''' Both tables go into one request, in this order, as they stand when the call runs. A
        ''' Nothing table goes over as Nothing.
        ''' </summary>
        Public Sub SaveReportGroup(ByVal v_DT As System.Data.DataTable, ByVal v_DT_ReportList As System.Data.DataTable)
            Dim inValue As SylaNia.RS_RadarReport.SaveReportGroupRequest = New SylaNia.RS_RadarReport.SaveReportGroupRequest()
            ' A DataTable whose TableName is not set cannot be serialized, so an unnamed table
            ' makes this call fail before anything reaches the service.
            inValue.v_DT = v_DT
            ' The second table goes into v_DT_ReportList. Both parameters are DataTable, so
            ' passing them the other way round compiles and sends each table in the other's place.
            inValue.v_DT_ReportList = v_DT_ReportList
            ' DataTable serialization carries row states, so rows the caller already accepted
            ' travel as Unchanged and deleted rows still travel as deletions; what the service
            ' does with each state is up to the service.
            Dim retVal As SylaNia.RS_RadarReport.SaveReportGroupResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveReportGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of SaveReportGroup for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveReportGroupAsync(ByVal request As SylaNia.RS_RadarReport.SaveReportGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveReportGroupResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.SaveReportGroupAsync
            Return MyBase.Channel.SaveReportGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same argument order as the synchronous form. The task reports only completion or
        ''' failure, since nothing is read back into either table.
        ''' </summary>
        Public Function SaveReportGroupAsync(ByVal v_DT As System.Data.DataTable, ByVal v_DT_ReportList As System.Data.DataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveReportGroupResponse)
            Dim inValue As SylaNia.RS_RadarReport.SaveReportGroupRequest = New SylaNia.RS_RadarReport.SaveReportGroupRequest()
            inValue.v_DT = v_DT
            inValue.v_DT_ReportList = v_DT_ReportList
            ' A task that is never awaited hides a failed save, because its exception is never
            ' observed; await it or attach a continuation that checks it.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveReportGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of the column list; the String overload below reaches it only
        ''' through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetColumnList(ByVal request As SylaNia.RS_RadarReport.GetColumnListRequest) As SylaNia.RS_RadarReport.GetColumnListResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetColumnList
            Return MyBase.Channel.GetColumnList(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable; v_sName is passed through unchanged.
        ''' </summary>
        Public Function GetColumnList(ByVal v_sName As String) As System.Data.DataTable
            Dim inValue As SylaNia.RS_RadarReport.GetColumnListRequest = New SylaNia.RS_RadarReport.GetColumnListRequest()
            ' v_sName is the only input; this method does not check that it names anything the
            ' service knows.
            inValue.v_sName = v_sName
            Dim retVal As SylaNia.RS_RadarReport.GetColumnListResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetColumnList(inValue)
            ' The untyped table's Columns collection tells which names and DataType values
            ' arrived; callers can test Columns.Contains before reading a row by name.
            Return retVal.GetColumnListResult
        End Function
        
        ''' <summary>
        ''' Task form of the column list for a request built by the caller; completes with
        ''' GetColumnListResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetColumnListAsync(ByVal request As SylaNia.RS_RadarReport.GetColumnListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetColumnListResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetColumnListAsync
            Return MyBase.Channel.GetColumnListAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_sName and returns the channel's task through the interface; the table is read
        ''' from GetColumnListResult after awaiting.
        ''' </summary>
        Public Function GetColumnListAsync(ByVal v_sName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetColumnListResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetColumnListRequest = New SylaNia.RS_RadarReport.GetColumnListRequest()
            inValue.v_sName = v_sName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetColumnListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetReportType, reached by the String overload below only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportType(ByVal request As SylaNia.RS_RadarReport.GetReportTypeRequest) As SylaNia.RS_RadarReport.GetReportTypeResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportType
            Return MyBase.Channel.GetReportType(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed table for the given report type string as received.
        ''' </summary>
        Public Function GetReportType(ByVal v_sRptType As String) As SylaNia.dsSDFGeneral.paaAAARptTypeSelectByAssociateByRptTypeDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetReportTypeRequest = New SylaNia.RS_RadarReport.GetReportTypeRequest()
            ' The same report type string is also the input of UpdateRptType and DeleteRptType, so
            ' one value can be used across the three calls.
            inValue.v_sRptType = v_sRptType
            Dim retVal As SylaNia.RS_RadarReport.GetReportTypeResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportType(inValue)
            Return retVal.GetReportTypeResult
        End Function
        
        ''' <summary>
        ''' Task form of GetReportType for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportTypeAsync(ByVal request As SylaNia.RS_RadarReport.GetReportTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTypeResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportTypeAsync
            Return MyBase.Channel.GetReportTypeAsync(request)
        End Function
        
        Public Function GetReportTypeAsync(ByVal v_sRptType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportTypeRequest = New SylaNia.RS_RadarReport.GetReportTypeRequest()
            inValue.v_sRptType = v_sRptType
            ' The completed response holds the typed table in GetReportTypeResult.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of UpdateRptType. It keeps the operation name and overloads the
        ''' three-argument Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRptType(ByVal request As SylaNia.RS_RadarReport.UpdateRptTypeRequest) As SylaNia.RS_RadarReport.UpdateRptTypeResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateRptType
            Return MyBase.Channel.UpdateRptType(request)
        End Function
        
        ''' <summary>
        ''' Three Strings in a row: type, description, associate. A swap still compiles.
        ''' </summary>
        Public Sub UpdateRptType(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String)
            Dim inValue As SylaNia.RS_RadarReport.UpdateRptTypeRequest = New SylaNia.RS_RadarReport.UpdateRptTypeRequest()
            ' Example: UpdateRptType("A", "Desc", "B") sends type A, description Desc and
            ' associate B. Written as UpdateRptType("A", "B", "Desc"), it compiles and stores B as
            ' the description.
            inValue.v_sRptType = v_sRptType
            inValue.v_sDesc = v_sDesc
            inValue.v_sAssociate = v_sAssociate
            ' Nothing from the reply is read, so success is known only from the absence of an
            ' exception.
            Dim retVal As SylaNia.RS_RadarReport.UpdateRptTypeResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateRptType(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of UpdateRptType for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRptTypeAsync(ByVal request As SylaNia.RS_RadarReport.UpdateRptTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateRptTypeResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateRptTypeAsync
            Return MyBase.Channel.UpdateRptTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Three-argument task form in the same order as the Sub: type, description, associate.
        ''' </summary>
        Public Function UpdateRptTypeAsync(ByVal v_sRptType As String, ByVal v_sDesc As String, ByVal v_sAssociate As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateRptTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateRptTypeRequest = New SylaNia.RS_RadarReport.UpdateRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            inValue.v_sDesc = v_sDesc
            inValue.v_sAssociate = v_sAssociate
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateRptTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for creating a template from a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateRptTemplate(ByVal request As SylaNia.RS_RadarReport.CreateRptTemplateRequest) As SylaNia.RS_RadarReport.CreateRptTemplateResponse Implements SylaNia.RS_RadarReport.IRadarReportService.CreateRptTemplate
            Return MyBase.Channel.CreateRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Eleven Strings in a row, so the compiler cannot catch a swap; named arguments keep them
        ''' straight. v_sFileStream is a String, so file content must already be text when passed.
        ''' The whole of it travels in one message, bounded by the bindings' message size limits.
        ''' </summary>
        Public Sub CreateRptTemplate(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String)
            ' None of the eleven values is optional, so a caller without a value for one of them
            ' still has to pass something in its place, even Nothing.
            Dim inValue As SylaNia.RS_RadarReport.CreateRptTemplateRequest = New SylaNia.RS_RadarReport.CreateRptTemplateRequest()
            ' v_sRptName is the same parameter name taken by DeleteRptTemplate and
            ' GetReportTemplateByName, so the name chosen here is the one later calls pass.
            inValue.v_sRptName = v_sRptName
            inValue.v_sRptType = v_sRptType
            inValue.v_sRptTitle = v_sRptTitle
            ' v_sTableName and v_sProc sit next to each other and are both Strings, so passing
            ' them the other way round compiles.
            inValue.v_sTableName = v_sTableName
            inValue.v_sProc = v_sProc
            inValue.v_sParam = v_sParam
            ' v_sDisplay, v_sOperator and v_sVal form another run of plain Strings whose formats
            ' are set by the service.
            inValue.v_sDisplay = v_sDisplay
            inValue.v_sOperator = v_sOperator
            inValue.v_sVal = v_sVal
            inValue.v_sLink = v_sLink
            ' Placed last in the request like the other fields; the order of assignment has no
            ' effect on the message.
            inValue.v_sFileStream = v_sFileStream
            ' If the message is larger than the receiving side allows, the call fails and an
            ' exception is raised from this line, since the whole file text travels in one
            ' request.
            Dim retVal As SylaNia.RS_RadarReport.CreateRptTemplateResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).CreateRptTemplate(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of template creation for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateRptTemplateAsync(ByVal request As SylaNia.RS_RadarReport.CreateRptTemplateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CreateRptTemplateResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.CreateRptTemplateAsync
            Return MyBase.Channel.CreateRptTemplateAsync(request)
        End Function
        
        ''' <summary>
        ''' Eleven-argument task form whose argument order matches the Sub exactly.
        ''' </summary>
        Public Function CreateRptTemplateAsync(ByVal v_sRptName As String, ByVal v_sRptType As String, ByVal v_sRptTitle As String, ByVal v_sTableName As String, ByVal v_sProc As String, ByVal v_sParam As String, ByVal v_sDisplay As String, ByVal v_sOperator As String, ByVal v_sVal As String, ByVal v_sLink As String, ByVal v_sFileStream As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CreateRptTemplateResponse)
            Dim inValue As SylaNia.RS_RadarReport.CreateRptTemplateRequest = New SylaNia.RS_RadarReport.CreateRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sRptType = v_sRptType
            inValue.v_sRptTitle = v_sRptTitle
            inValue.v_sTableName = v_sTableName
            inValue.v_sProc = v_sProc
            inValue.v_sParam = v_sParam
            inValue.v_sDisplay = v_sDisplay
            inValue.v_sOperator = v_sOperator
            inValue.v_sVal = v_sVal
            inValue.v_sLink = v_sLink
            ' The whole file text sits in the request as one String; nothing here splits it into
            ' parts.
            inValue.v_sFileStream = v_sFileStream
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).CreateRptTemplateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of template deletion, reached by the String overload only
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteRptTemplate(ByVal request As SylaNia.RS_RadarReport.DeleteRptTemplateRequest) As SylaNia.RS_RadarReport.DeleteRptTemplateResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteRptTemplate
            Return MyBase.Channel.DeleteRptTemplate(request)
        End Function
        
        ''' <summary>
        ''' Deletes by template name; no result is read back.
        ''' </summary>
        Public Sub DeleteRptTemplate(ByVal v_sRptName As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteRptTemplateRequest = New SylaNia.RS_RadarReport.DeleteRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            ' The name is sent whether or not a template of that name exists; a mismatched name
            ' produces whatever outcome the service decides.
            Dim retVal As SylaNia.RS_RadarReport.DeleteRptTemplateResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteRptTemplate(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of template deletion for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteRptTemplateAsync(ByVal request As SylaNia.RS_RadarReport.DeleteRptTemplateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTemplateResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteRptTemplateAsync
            Return MyBase.Channel.DeleteRptTemplateAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from v_sRptName and returns the task; awaiting it only tells whether
        ''' the delete failed.
        ''' </summary>
        Public Function DeleteRptTemplateAsync(ByVal v_sRptName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTemplateResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteRptTemplateRequest = New SylaNia.RS_RadarReport.DeleteRptTemplateRequest()
            inValue.v_sRptName = v_sRptName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteRptTemplateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of the template lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportTemplateByName(ByVal request As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest) As SylaNia.RS_RadarReport.GetReportTemplateByNameResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportTemplateByName
            Return MyBase.Channel.GetReportTemplateByName(request)
        End Function
        
        ''' <summary>
        ''' Looks the template up by name and returns the typed table as received. No match shows
        ''' only as what the service puts in the table.
        ''' </summary>
        Public Function GetReportTemplateByName(ByVal v_sRptName As String) As SylaNia.dsSDFGeneral.aaAAARptWizardTemplateSaveDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest = New SylaNia.RS_RadarReport.GetReportTemplateByNameRequest()
            inValue.v_sRptName = v_sRptName
            Dim retVal As SylaNia.RS_RadarReport.GetReportTemplateByNameResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportTemplateByName(inValue)
            ' The caller should test for Nothing before reading Rows, since this method passes the
            ' result on without looking at it.
            Return retVal.GetReportTemplateByNameResult
        End Function
        
        ''' <summary>
        ''' Task form of the template lookup for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportTemplateByNameAsync(ByVal request As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTemplateByNameResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportTemplateByNameAsync
            Return MyBase.Channel.GetReportTemplateByNameAsync(request)
        End Function
        
        Public Function GetReportTemplateByNameAsync(ByVal v_sRptName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTemplateByNameResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest = New SylaNia.RS_RadarReport.GetReportTemplateByNameRequest()
            inValue.v_sRptName = v_sRptName
            ' The completed response holds the table in GetReportTemplateByNameResult.
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportTemplateByNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for saving a user-defined report file from a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUserDefinedRptFile(ByVal request As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest) As SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse Implements SylaNia.RS_RadarReport.IRadarReportService.SaveUserDefinedRptFile
            Return MyBase.Channel.SaveUserDefinedRptFile(request)
        End Function
        
        ''' <summary>
        ''' v_sFileStream is text, as in CreateRptTemplate, and the whole content travels in a
        ''' single message.
        ''' </summary>
        Public Sub SaveUserDefinedRptFile(ByVal v_sRptName As String, ByVal v_sFileStream As String)
            ' Two Strings, name first and file text second. Passing them the other way round
            ' compiles and sends the file text as the name.
            Dim inValue As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest = New SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sFileStream = v_sFileStream
            ' The call completes only when the service replies; with a large file the binding's
            ' timeout may run out first, raising TimeoutException here.
            Dim retVal As SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveUserDefinedRptFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of SaveUserDefinedRptFile for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUserDefinedRptFileAsync(ByVal request As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.SaveUserDefinedRptFileAsync
            Return MyBase.Channel.SaveUserDefinedRptFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Two-argument task form in the same order as the Sub: name, then file text.
        ''' </summary>
        Public Function SaveUserDefinedRptFileAsync(ByVal v_sRptName As String, ByVal v_sFileStream As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse)
            Dim inValue As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest = New SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sFileStream = v_sFileStream
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveUserDefinedRptFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of UserReportParamTag. It keeps the operation name and overloads the
        ''' five-argument Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportParamTag(ByVal request As SylaNia.RS_RadarReport.UserReportParamTagRequest) As SylaNia.RS_RadarReport.UserReportParamTagResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UserReportParamTag
            Return MyBase.Channel.UserReportParamTag(request)
        End Function
        
        ''' <summary>
        ''' Five Strings: report name, parameter list, tag, control and default value. Their list
        ''' formats belong to the service.
        ''' </summary>
        Public Sub UserReportParamTag(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String)
            ' Five Strings in a row. A swap among them compiles, for example a control value
            ' passed where the tag is expected.
            Dim inValue As SylaNia.RS_RadarReport.UserReportParamTagRequest = New SylaNia.RS_RadarReport.UserReportParamTagRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamTag = v_sParamTag
            inValue.v_sControl = v_sControl
            inValue.v_sDefVal = v_sDefVal
            ' No result is read back, so a rejected tag shows only as an exception from this line.
            Dim retVal As SylaNia.RS_RadarReport.UserReportParamTagResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UserReportParamTag(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of UserReportParamTag for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportParamTagAsync(ByVal request As SylaNia.RS_RadarReport.UserReportParamTagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportParamTagResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UserReportParamTagAsync
            Return MyBase.Channel.UserReportParamTagAsync(request)
        End Function
        
        ''' <summary>
        ''' Five-argument task form in the same order as the Sub.
        ''' </summary>
        Public Function UserReportParamTagAsync(ByVal v_sRptName As String, ByVal v_sParamList As String, ByVal v_sParamTag As String, ByVal v_sControl As String, ByVal v_sDefVal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportParamTagResponse)
            Dim inValue As SylaNia.RS_RadarReport.UserReportParamTagRequest = New SylaNia.RS_RadarReport.UserReportParamTagRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sParamList = v_sParamList
            inValue.v_sParamTag = v_sParamTag
            inValue.v_sControl = v_sControl
            inValue.v_sDefVal = v_sDefVal
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UserReportParamTagAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the security assignment; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportSecurityAssign(ByVal request As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest) As SylaNia.RS_RadarReport.UserReportSecurityAssignResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UserReportSecurityAssign
            Return MyBase.Channel.UserReportSecurityAssign(request)
        End Function
        
        ''' <summary>
        ''' Editors and viewers travel as two separate strings, editors first. A swap compiles and
        ''' assigns the lists the wrong way round.
        ''' </summary>
        Public Sub UserReportSecurityAssign(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String)
            Dim inValue As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest = New SylaNia.RS_RadarReport.UserReportSecurityAssignRequest()
            inValue.v_sRptName = v_sRptName
            ' Each list is one String. How names are separated inside it is agreed with the
            ' service; nothing here splits or checks the entries.
            inValue.v_sEditorList = v_sEditorList
            inValue.v_sViewerList = v_sViewerList
            ' The reply is not read, so an assignment the service refuses shows only as an
            ' exception here.
            Dim retVal As SylaNia.RS_RadarReport.UserReportSecurityAssignResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UserReportSecurityAssign(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of UserReportSecurityAssign for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserReportSecurityAssignAsync(ByVal request As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportSecurityAssignResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UserReportSecurityAssignAsync
            Return MyBase.Channel.UserReportSecurityAssignAsync(request)
        End Function
        
        ''' <summary>
        ''' Three-argument task form; the editor list comes before the viewer list, as in the Sub.
        ''' </summary>
        Public Function UserReportSecurityAssignAsync(ByVal v_sRptName As String, ByVal v_sEditorList As String, ByVal v_sViewerList As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportSecurityAssignResponse)
            Dim inValue As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest = New SylaNia.RS_RadarReport.UserReportSecurityAssignRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sEditorList = v_sEditorList
            inValue.v_sViewerList = v_sViewerList
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UserReportSecurityAssignAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of the user-defined report list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetUserDefinedReportList(ByVal request As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest) As SylaNia.RS_RadarReport.GetUserDefinedReportListResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetUserDefinedReportList
            Return MyBase.Channel.GetUserDefinedReportList(request)
        End Function
        
        ''' <summary>
        ''' The list kind is chosen by the v_sListType string; unknown values are handled by the
        ''' service.
        ''' </summary>
        Public Function GetUserDefinedReportList(ByVal v_sListType As String) As SylaNia.dsClReportWizard.paaAAARptWizardTemplateSaveGetListDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest = New SylaNia.RS_RadarReport.GetUserDefinedReportListRequest()
            inValue.v_sListType = v_sListType
            Dim retVal As SylaNia.RS_RadarReport.GetUserDefinedReportListResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUserDefinedReportList(inValue)
            ' The table's type belongs to dsClReportWizard, and the table is returned on its own
            ' rather than inside an instance of that dataset.
            Return retVal.GetUserDefinedReportListResult
        End Function
        
        ''' <summary>
        ''' Task form of the user-defined report list for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetUserDefinedReportListAsync(ByVal request As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserDefinedReportListResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetUserDefinedReportListAsync
            Return MyBase.Channel.GetUserDefinedReportListAsync(request)
        End Function
        
        ''' <summary>
        ''' The completed response holds the typed table in GetUserDefinedReportListResult.
        ''' </summary>
        Public Function GetUserDefinedReportListAsync(ByVal v_sListType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserDefinedReportListResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest = New SylaNia.RS_RadarReport.GetUserDefinedReportListRequest()
            inValue.v_sListType = v_sListType
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUserDefinedReportListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetProcSetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetProcSetting(ByVal request As SylaNia.RS_RadarReport.GetProcSettingRequest) As SylaNia.RS_RadarReport.GetProcSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetProcSetting
            Return MyBase.Channel.GetProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed setting table for one procedure name.
        ''' </summary>
        Public Function GetProcSetting(ByVal v_sProcName As String) As SylaNia.dsClReportWizard.aaAAARptUserRptProcSettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetProcSettingRequest = New SylaNia.RS_RadarReport.GetProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            Dim retVal As SylaNia.RS_RadarReport.GetProcSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetProcSetting(inValue)
            ' The setting table is returned as received, so a procedure with no setting shows only
            ' in what the table holds.
            Return retVal.GetProcSettingResult
        End Function
        
        ''' <summary>
        ''' Task form of GetProcSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.GetProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetProcSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetProcSettingAsync
            Return MyBase.Channel.GetProcSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_sProcName and returns the task; the table is read from GetProcSettingResult
        ''' after awaiting.
        ''' </summary>
        Public Function GetProcSettingAsync(ByVal v_sProcName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetProcSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetProcSettingRequest = New SylaNia.RS_RadarReport.GetProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetProcSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of SaveProcSetting; it keeps the operation name and overloads the
        ''' ten-argument Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveProcSetting(ByVal request As SylaNia.RS_RadarReport.SaveProcSettingRequest) As SylaNia.RS_RadarReport.SaveProcSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.SaveProcSetting
            Return MyBase.Channel.SaveProcSetting(request)
        End Function
        
        ''' <summary>
        ''' Ten Strings in a row, with v_sProcName first. A swapped pair still compiles.
        ''' </summary>
        Public Sub SaveProcSetting(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String)
            Dim inValue As SylaNia.RS_RadarReport.SaveProcSettingRequest = New SylaNia.RS_RadarReport.SaveProcSettingRequest()
            ' Example: SaveProcSetting("p1", "T", ...) stores type T for procedure p1. With the
            ' first two Strings reversed, it compiles and saves a setting under the name T.
            inValue.v_sProcName = v_sProcName
            inValue.v_sType = v_sType
            inValue.v_sExternalLink = v_sExternalLink
            inValue.v_sParam = v_sParam
            inValue.v_sAutoValue = v_sAutoValue
            ' v_sPath, v_sTemplate and v_sFileFormat are three more adjacent Strings; the client
            ' checks neither that the path exists nor that the format is known.
            inValue.v_sPath = v_sPath
            inValue.v_sTemplate = v_sTemplate
            inValue.v_sFileFormat = v_sFileFormat
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            ' No part of the reply is read; a failed save surfaces only as an exception from this
            ' line.
            Dim retVal As SylaNia.RS_RadarReport.SaveProcSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveProcSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of SaveProcSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.SaveProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveProcSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.SaveProcSettingAsync
            Return MyBase.Channel.SaveProcSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Ten-argument task form in the same order as the Sub, with v_sProcName first.
        ''' </summary>
        Public Function SaveProcSettingAsync(ByVal v_sProcName As String, ByVal v_sType As String, ByVal v_sExternalLink As String, ByVal v_sParam As String, ByVal v_sAutoValue As String, ByVal v_sPath As String, ByVal v_sTemplate As String, ByVal v_sFileFormat As String, ByVal v_sDefValue As String, ByVal v_sCaption As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveProcSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.SaveProcSettingRequest = New SylaNia.RS_RadarReport.SaveProcSettingRequest()
            inValue.v_sProcName = v_sProcName
            inValue.v_sType = v_sType
            inValue.v_sExternalLink = v_sExternalLink
            inValue.v_sParam = v_sParam
            inValue.v_sAutoValue = v_sAutoValue
            inValue.v_sPath = v_sPath
            inValue.v_sTemplate = v_sTemplate
            inValue.v_sFileFormat = v_sFileFormat
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).SaveProcSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of DeleteRptType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteRptType(ByVal request As SylaNia.RS_RadarReport.DeleteRptTypeRequest) As SylaNia.RS_RadarReport.DeleteRptTypeResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteRptType
            Return MyBase.Channel.DeleteRptType(request)
        End Function
        
        ''' <summary>
        ''' Deletes by report type string; nothing from the response is read.
        ''' </summary>
        Public Sub DeleteRptType(ByVal v_sRptType As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteRptTypeRequest = New SylaNia.RS_RadarReport.DeleteRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            ' The delete is sent whatever the type string holds; since the reply is not read, a
            ' refusal by the service can reach the caller only as an exception.
            Dim retVal As SylaNia.RS_RadarReport.DeleteRptTypeResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteRptType(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of DeleteRptType for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteRptTypeAsync(ByVal request As SylaNia.RS_RadarReport.DeleteRptTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTypeResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteRptTypeAsync
            Return MyBase.Channel.DeleteRptTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from v_sRptType and returns the task; awaiting it shows only success
        ''' or failure.
        ''' </summary>
        Public Function DeleteRptTypeAsync(ByVal v_sRptType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTypeResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteRptTypeRequest = New SylaNia.RS_RadarReport.DeleteRptTypeRequest()
            inValue.v_sRptType = v_sRptType
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteRptTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of DeleteProcSetting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteProcSetting(ByVal request As SylaNia.RS_RadarReport.DeleteProcSettingRequest) As SylaNia.RS_RadarReport.DeleteProcSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteProcSetting
            Return MyBase.Channel.DeleteProcSetting(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named v_sProc here, while GetProcSetting and SaveProcSetting use
        ''' v_sProcName. Calls with named arguments must use each method's own spelling.
        ''' </summary>
        Public Sub DeleteProcSetting(ByVal v_sProc As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteProcSettingRequest = New SylaNia.RS_RadarReport.DeleteProcSettingRequest()
            ' The request field is also spelled v_sProc, matching this method's parameter.
            inValue.v_sProc = v_sProc
            ' As with the other deletes, a call that times out leaves the caller unsure whether
            ' the setting was removed.
            Dim retVal As SylaNia.RS_RadarReport.DeleteProcSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteProcSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of DeleteProcSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.DeleteProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteProcSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteProcSettingAsync
            Return MyBase.Channel.DeleteProcSettingAsync(request)
        End Function
        
        Public Function DeleteProcSettingAsync(ByVal v_sProc As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteProcSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteProcSettingRequest = New SylaNia.RS_RadarReport.DeleteProcSettingRequest()
            inValue.v_sProc = v_sProc
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteProcSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of ReportTrack; the caller reads r_DT from the response it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReportTrack(ByVal request As SylaNia.RS_RadarReport.ReportTrackRequest) As SylaNia.RS_RadarReport.ReportTrackResponse Implements SylaNia.RS_RadarReport.IRadarReportService.ReportTrack
            Return MyBase.Channel.ReportTrack(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef. The table passed in is sent with the request, and the variable is then
        ''' rebound to the table in the response. Other references the caller holds to the original
        ''' table are not touched by that rebinding.
        ''' </summary>
        Public Sub ReportTrack(ByVal v_sFunction As String, ByRef r_DT As SylaNia.dsSDFGeneral.aaAAARptDataDependencyListDataTable)
            Dim inValue As SylaNia.RS_RadarReport.ReportTrackRequest = New SylaNia.RS_RadarReport.ReportTrackRequest()
            ' v_sFunction travels as plain text next to the table; its meaning is set by the
            ' service.
            inValue.v_sFunction = v_sFunction
            ' A typed table gets its TableName from its class, so it serializes without further
            ' set-up.
            inValue.r_DT = r_DT
            Dim retVal As SylaNia.RS_RadarReport.ReportTrackResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).ReportTrack(inValue)
            ' Happens only after a reply, so on an exception r_DT still refers to the table passed
            ' in.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' This is the only async form. Callers build the ReportTrackRequest and read r_DT from the
        ''' response.
        ''' </summary>
        Public Function ReportTrackAsync(ByVal request As SylaNia.RS_RadarReport.ReportTrackRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ReportTrackResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.ReportTrackAsync
            ' The r_DT inside the completed response is the table deserialized from the reply; the
            ' caller's own variables keep pointing at the table that was sent.
            Return MyBase.Channel.ReportTrackAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form of GetRptDataDependencyList; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptDataDependencyList(ByVal request As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest) As SylaNia.RS_RadarReport.GetRptDataDependencyListResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetRptDataDependencyList
            Return MyBase.Channel.GetRptDataDependencyList(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that ReportTrack takes and hands back, so its result can be
        ''' passed straight to ReportTrack.
        ''' </summary>
        Public Function GetRptDataDependencyList(ByVal v_sRptName As String, ByVal v_sSPName As String) As SylaNia.dsSDFGeneral.aaAAARptDataDependencyListDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest = New SylaNia.RS_RadarReport.GetRptDataDependencyListRequest()
            inValue.v_sRptName = v_sRptName
            ' v_sSPName is the second key next to v_sRptName. Both are Strings, so their order
            ' matters and is not checked.
            inValue.v_sSPName = v_sSPName
            Dim retVal As SylaNia.RS_RadarReport.GetRptDataDependencyListResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetRptDataDependencyList(inValue)
            Return retVal.GetRptDataDependencyListResult
        End Function
        
        ''' <summary>
        ''' Task form of GetRptDataDependencyList for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptDataDependencyListAsync(ByVal request As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRptDataDependencyListResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetRptDataDependencyListAsync
            Return MyBase.Channel.GetRptDataDependencyListAsync(request)
        End Function
        
        ''' <summary>
        ''' Two-argument task form; the dependency table is read from GetRptDataDependencyListResult
        ''' after awaiting.
        ''' </summary>
        Public Function GetRptDataDependencyListAsync(ByVal v_sRptName As String, ByVal v_sSPName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRptDataDependencyListResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest = New SylaNia.RS_RadarReport.GetRptDataDependencyListRequest()
            inValue.v_sRptName = v_sRptName
            inValue.v_sSPName = v_sSPName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetRptDataDependencyListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetCollateParamSettingbyTaskID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateParamSettingbyTaskID(ByVal request As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateParamSettingbyTaskID
            Return MyBase.Channel.GetCollateParamSettingbyTaskID(request)
        End Function
        
        ''' <summary>
        ''' v_iTaskID is an Integer with no "none" value; 0 is sent as 0.
        ''' </summary>
        Public Function GetCollateParamSettingbyTaskID(ByVal v_iTaskID As Integer) As SylaNia.dsSDFGeneral._CollateParamSettingDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest = New SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateParamSettingbyTaskID(inValue)
            ' The _CollateParamSettingDataTable is returned as received, with no row checks.
            Return retVal.GetCollateParamSettingbyTaskIDResult
        End Function
        
        ''' <summary>
        ''' Task form for a request built by the caller; the channel's task is returned unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateParamSettingbyTaskIDAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateParamSettingbyTaskIDAsync
            Return MyBase.Channel.GetCollateParamSettingbyTaskIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_iTaskID and returns the task; the table sits in
        ''' GetCollateParamSettingbyTaskIDResult.
        ''' </summary>
        Public Function GetCollateParamSettingbyTaskIDAsync(ByVal v_iTaskID As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest = New SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateParamSettingbyTaskIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetCollateParambyTaskID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateParambyTaskID(ByVal request As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest) As SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateParambyTaskID
            Return MyBase.Channel.GetCollateParambyTaskID(request)
        End Function
        
        ''' <summary>
        ''' Same task key as GetCollateParamSettingbyTaskID, but it returns the parameter table
        ''' rather than the setting table.
        ''' </summary>
        Public Function GetCollateParambyTaskID(ByVal v_iTaskID As Integer) As SylaNia.dsSDFGeneral._CollateParamDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest = New SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateParambyTaskID(inValue)
            Return retVal.GetCollateParambyTaskIDResult
        End Function
        
        ''' <summary>
        ''' Task form of GetCollateParambyTaskID for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateParambyTaskIDAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateParambyTaskIDAsync
            Return MyBase.Channel.GetCollateParambyTaskIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_iTaskID and returns the task; the parameter table sits in
        ''' GetCollateParambyTaskIDResult.
        ''' </summary>
        Public Function GetCollateParambyTaskIDAsync(ByVal v_iTaskID As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest = New SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest()
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateParambyTaskIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetCollateEmailByMailGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateEmailByMailGroup(ByVal request As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest) As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateEmailByMailGroup
            Return MyBase.Channel.GetCollateEmailByMailGroup(request)
        End Function
        
        ''' <summary>
        ''' The mail group is passed as a String here and in DeleteCollateEmail, named v_iMailGroup.
        ''' InsertCollateEmail and UpdateCollateEmail name it v_sMailGroup, so named-argument calls
        ''' must use each method's own spelling.
        ''' </summary>
        Public Function GetCollateEmailByMailGroup(ByVal v_iMailGroup As String) As SylaNia.dsSDFGeneral._RptMailListDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest = New SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest()
            ' The field takes a String despite its name, so an Integer group number needs an
            ' explicit conversion such as CStr under Option Strict On.
            inValue.v_iMailGroup = v_iMailGroup
            Dim retVal As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateEmailByMailGroup(inValue)
            Return retVal.GetCollateEmailByMailGroupResult
        End Function
        
        ''' <summary>
        ''' Task form of the mail group lookup for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetCollateEmailByMailGroupAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetCollateEmailByMailGroupAsync
            Return MyBase.Channel.GetCollateEmailByMailGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_iMailGroup and returns the task; the mail list table sits in
        ''' GetCollateEmailByMailGroupResult.
        ''' </summary>
        Public Function GetCollateEmailByMailGroupAsync(ByVal v_iMailGroup As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest = New SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest()
            inValue.v_iMailGroup = v_iMailGroup
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetCollateEmailByMailGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of InsertCollateParamSetting; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest) As SylaNia.RS_RadarReport.InsertCollateParamSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateParamSetting
            Return MyBase.Channel.InsertCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Eight Strings, with v_sUserID first. CollateParamUpdateInsert takes v_sUserID ninth, so
        ''' argument lists cannot be copied between the two.
        ''' </summary>
        Public Sub InsertCollateParamSetting(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest = New SylaNia.RS_RadarReport.InsertCollateParamSettingRequest()
            ' Example: a user ID "u1" and task name "T" passed in reverse order compile and create
            ' a setting for a task called u1.
            inValue.v_sUserID = v_sUserID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            ' Nothing comes back from the insert, so a caller that needs the new task's ID has to
            ' look it up with a separate call.
            Dim retVal As SylaNia.RS_RadarReport.InsertCollateParamSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of InsertCollateParamSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateParamSettingAsync
            Return MyBase.Channel.InsertCollateParamSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Eight-argument task form in the same order as the Sub, v_sUserID first.
        ''' </summary>
        Public Function InsertCollateParamSettingAsync(ByVal v_sUserID As String, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest = New SylaNia.RS_RadarReport.InsertCollateParamSettingRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateParamSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of InsertCollateParam; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParam(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamRequest) As SylaNia.RS_RadarReport.InsertCollateParamResponse Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateParam
            Return MyBase.Channel.InsertCollateParam(request)
        End Function
        
        ''' <summary>
        ''' v_iTaskID comes first and v_iSequence last, both Integers, so passing them reversed
        ''' still compiles.
        ''' </summary>
        Public Sub InsertCollateParam(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateParamRequest = New SylaNia.RS_RadarReport.InsertCollateParamRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            ' Example: InsertCollateParam(7, "R1", "P", 2) sends task 7 with sequence 2. Written
            ' as InsertCollateParam(2, "R1", "P", 7), it compiles and sends task 2 with sequence
            ' 7.
            inValue.v_iSequence = v_iSequence
            ' Since nothing is read back, a duplicate or clashing sequence can show only as an
            ' exception raised by the service.
            Dim retVal As SylaNia.RS_RadarReport.InsertCollateParamResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateParam(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of InsertCollateParam for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateParamAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateParamAsync
            Return MyBase.Channel.InsertCollateParamAsync(request)
        End Function
        
        ''' <summary>
        ''' Four-argument task form with the same Integer, String, String, Integer order as the Sub.
        ''' </summary>
        Public Function InsertCollateParamAsync(ByVal v_iTaskID As Integer, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamResponse)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateParamRequest = New SylaNia.RS_RadarReport.InsertCollateParamRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateParamAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of InsertCollateEmail; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateEmail(ByVal request As SylaNia.RS_RadarReport.InsertCollateEmailRequest) As SylaNia.RS_RadarReport.InsertCollateEmailResponse Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateEmail
            Return MyBase.Channel.InsertCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Four Strings: mail group, description, address, type. Their order differs from
        ''' UpdateCollateEmail, where the original group comes fourth and the type moves to fifth.
        ''' </summary>
        Public Sub InsertCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateEmailRequest = New SylaNia.RS_RadarReport.InsertCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            ' v_sType ends the list here, while the fourth slot of UpdateCollateEmail is the
            ' original group, so arguments copied from an insert into an update would send the
            ' type as the original group.
            inValue.v_sType = v_sType
            ' After a timeout the entry may already be stored, so an immediate retry can send the
            ' same entry twice.
            Dim retVal As SylaNia.RS_RadarReport.InsertCollateEmailResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of InsertCollateEmail for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateEmailResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.InsertCollateEmailAsync
            Return MyBase.Channel.InsertCollateEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' Four-argument task form in the same order as the Sub.
        ''' </summary>
        Public Function InsertCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateEmailResponse)
            Dim inValue As SylaNia.RS_RadarReport.InsertCollateEmailRequest = New SylaNia.RS_RadarReport.InsertCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sType = v_sType
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertCollateEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of UpdateCollateEmail; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateEmail(ByVal request As SylaNia.RS_RadarReport.UpdateCollateEmailRequest) As SylaNia.RS_RadarReport.UpdateCollateEmailResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateCollateEmail
            Return MyBase.Channel.UpdateCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Both v_sMailGroup and v_sOriginalMailGroup are sent, first and fourth, and mixing them
        ''' up still compiles.
        ''' </summary>
        Public Sub UpdateCollateEmail(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCollateEmailRequest = New SylaNia.RS_RadarReport.UpdateCollateEmailRequest()
            ' Example: UpdateCollateEmail("G2", d, e, "G1", t) sends G2 as v_sMailGroup and G1 as
            ' v_sOriginalMailGroup; with the two group names exchanged, the call compiles and
            ' sends them reversed.
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sOriginalMailGroup = v_sOriginalMailGroup
            inValue.v_sType = v_sType
            ' No response field is read; a failed update is seen only as an exception.
            Dim retVal As SylaNia.RS_RadarReport.UpdateCollateEmailResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of UpdateCollateEmail for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateEmailResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateCollateEmailAsync
            Return MyBase.Channel.UpdateCollateEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' Five-argument task form in the same order as the Sub.
        ''' </summary>
        Public Function UpdateCollateEmailAsync(ByVal v_sMailGroup As String, ByVal v_sDesc As String, ByVal v_sEmail As String, ByVal v_sOriginalMailGroup As String, ByVal v_sType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateEmailResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCollateEmailRequest = New SylaNia.RS_RadarReport.UpdateCollateEmailRequest()
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sDesc = v_sDesc
            inValue.v_sEmail = v_sEmail
            inValue.v_sOriginalMailGroup = v_sOriginalMailGroup
            inValue.v_sType = v_sType
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateCollateEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of DeleteCollateParamSetting; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest) As SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateParamSetting
            Return MyBase.Channel.DeleteCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' Both the task ID and the task name go into the request; which one the service matches on
        ''' is not decided here.
        ''' </summary>
        Public Sub DeleteCollateParamSetting(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest = New SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest()
            ' The Integer and the name always travel together; the ID cannot be left out, so
            ' passing 0 sends 0.
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            Dim retVal As SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of DeleteCollateParamSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateParamSettingAsync
            Return MyBase.Channel.DeleteCollateParamSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Two-argument task form, task ID then task name, as in the Sub.
        ''' </summary>
        Public Function DeleteCollateParamSettingAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest = New SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteCollateParamSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Like RemoveReportGroup, this has no wrapper: the integer goes to the channel directly
        ''' and nothing comes back.
        ''' </summary>
        Public Sub DeleteCollateParam(ByVal v_iTaskID As Integer) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateParam
            ' DeleteCollateParam takes only the task ID, while DeleteCollateParamSetting also
            ' takes the task name; the channel call is the whole method, and an exception from it
            ' is the only sign of failure.
            MyBase.Channel.DeleteCollateParam(v_iTaskID)
        End Sub
        
        ''' <summary>
        ''' A plain Task with no result; only awaiting it shows whether the call failed.
        ''' </summary>
        Public Function DeleteCollateParamAsync(ByVal v_iTaskID As Integer) As System.Threading.Tasks.Task Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateParamAsync
            ' Because the task has no result, awaiting it yields nothing; when it faults, its
            ' Exception property holds the failure.
            Return MyBase.Channel.DeleteCollateParamAsync(v_iTaskID)
        End Function
        
        ''' <summary>
        ''' Long-named message form of DeleteCollateEmail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteCollateEmail(ByVal request As SylaNia.RS_RadarReport.DeleteCollateEmailRequest) As SylaNia.RS_RadarReport.DeleteCollateEmailResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateEmail
            Return MyBase.Channel.DeleteCollateEmail(request)
        End Function
        
        ''' <summary>
        ''' Deletes by the mail group string; nothing from the response is read.
        ''' </summary>
        Public Sub DeleteCollateEmail(ByVal v_iMailGroup As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteCollateEmailRequest = New SylaNia.RS_RadarReport.DeleteCollateEmailRequest()
            ' Only the group string is set; no address field goes into this request.
            inValue.v_iMailGroup = v_iMailGroup
            Dim retVal As SylaNia.RS_RadarReport.DeleteCollateEmailResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteCollateEmail(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of DeleteCollateEmail for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.DeleteCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateEmailResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteCollateEmailAsync
            Return MyBase.Channel.DeleteCollateEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_iMailGroup and returns the task; awaiting it only shows success or failure.
        ''' </summary>
        Public Function DeleteCollateEmailAsync(ByVal v_iMailGroup As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateEmailResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteCollateEmailRequest = New SylaNia.RS_RadarReport.DeleteCollateEmailRequest()
            inValue.v_iMailGroup = v_iMailGroup
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteCollateEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of UpdateCollateParamSetting; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest) As SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateCollateParamSetting
            Return MyBase.Channel.UpdateCollateParamSetting(request)
        End Function
        
        ''' <summary>
        ''' v_iTaskID is the last argument here but the first in CollateParamUpdateInsert and
        ''' DeleteCollateParamSetting.
        ''' </summary>
        Public Sub UpdateCollateParamSetting(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest = New SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest()
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sParameter = v_sParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            ' Only this last argument is an Integer, so the compiler does catch an Integer ID
            ' placed in a String slot: under Option Strict On, passing 5 as v_sTaskName does not
            ' compile. A swap among the seven Strings before it is not caught.
            inValue.v_iTaskID = v_iTaskID
            Dim retVal As SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateCollateParamSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of UpdateCollateParamSetting for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.UpdateCollateParamSettingAsync
            Return MyBase.Channel.UpdateCollateParamSettingAsync(request)
        End Function
        
        ''' <summary>
        ''' Eight-argument task form in the same order as the Sub, v_iTaskID last.
        ''' </summary>
        Public Function UpdateCollateParamSettingAsync(ByVal v_sTaskName As String, ByVal v_sParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_iTaskID As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest = New SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest()
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sParameter = v_sParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_iTaskID = v_iTaskID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).UpdateCollateParamSettingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of CollateParamUpdateInsert. Setting the fields of a
        ''' CollateParamUpdateInsertRequest by name avoids the positional mix-ups of the
        ''' fifteen-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CollateParamUpdateInsert(ByVal request As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest) As SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse Implements SylaNia.RS_RadarReport.IRadarReportService.CollateParamUpdateInsert
            Return MyBase.Channel.CollateParamUpdateInsert(request)
        End Function
        
        ''' <summary>
        ''' Fifteen positional arguments. v_iTaskID comes first, then eight Strings, v_sReportID and
        ''' v_sParameter, the Integer v_iSequence, the String v_sFunction, the Integer v_iDelete and
        ''' v_sOriginalTaskName. Both the current and the original task name are sent, second and
        ''' last.
        ''' </summary>
        Public Sub CollateParamUpdateInsert(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String)
            Dim inValue As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest = New SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest()
            ' Fifteen fields are copied in parameter order. The request holds the eight setting
            ' fields of InsertCollateParamSetting and the four parameter fields of
            ' InsertCollateParam, plus v_sFunction, v_iDelete and v_sOriginalTaskName, all in one
            ' message.
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sUserID = v_sUserID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            ' v_iTaskID and v_iSequence are both Integers, first and twelfth, so exchanging them
            ' compiles; v_iDelete, fourteenth, is the third Integer in the list.
            inValue.v_iSequence = v_iSequence
            ' v_sFunction is a String between two Integers; under Option Strict On, a number
            ' passed here does not compile, which catches a shift by one position around it.
            inValue.v_sFunction = v_sFunction
            ' v_iDelete is an Integer, so it always has a value. What each value does is set by
            ' the service.
            inValue.v_iDelete = v_iDelete
            inValue.v_sOriginalTaskName = v_sOriginalTaskName
            ' The response is not read, so a failure on the service can reach the caller only
            ' through an exception.
            Dim retVal As SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).CollateParamUpdateInsert(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of CollateParamUpdateInsert for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CollateParamUpdateInsertAsync(ByVal request As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.CollateParamUpdateInsertAsync
            Return MyBase.Channel.CollateParamUpdateInsertAsync(request)
        End Function
        
        ''' <summary>
        ''' Fifteen-argument task form in the same order; a change to the field list has to be made
        ''' here and in the Sub alike.
        ''' </summary>
        Public Function CollateParamUpdateInsertAsync(ByVal v_iTaskID As Integer, ByVal v_sTaskName As String, ByVal v_sStandardParameter As String, ByVal v_sType As String, ByVal v_sSubSearch As String, ByVal v_sDefValue As String, ByVal v_sCaption As String, ByVal v_sMailGroup As String, ByVal v_sUserID As String, ByVal v_sReportID As String, ByVal v_sParameter As String, ByVal v_iSequence As Integer, ByVal v_sFunction As String, ByVal v_iDelete As Integer, ByVal v_sOriginalTaskName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse)
            Dim inValue As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest = New SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest()
            inValue.v_iTaskID = v_iTaskID
            inValue.v_sTaskName = v_sTaskName
            inValue.v_sStandardParameter = v_sStandardParameter
            inValue.v_sType = v_sType
            inValue.v_sSubSearch = v_sSubSearch
            inValue.v_sDefValue = v_sDefValue
            inValue.v_sCaption = v_sCaption
            inValue.v_sMailGroup = v_sMailGroup
            inValue.v_sUserID = v_sUserID
            inValue.v_sReportID = v_sReportID
            inValue.v_sParameter = v_sParameter
            inValue.v_iSequence = v_iSequence
            inValue.v_sFunction = v_sFunction
            inValue.v_iDelete = v_iDelete
            inValue.v_sOriginalTaskName = v_sOriginalTaskName
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).CollateParamUpdateInsertAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of GetUserList; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserList(ByVal request As SylaNia.RS_RadarReport.GetUserListRequest) As SylaNia.RS_RadarReport.GetUserListResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetUserList
            Return MyBase.Channel.GetUserList(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable whose columns are known only at run time.
        ''' </summary>
        Public Function GetUserList() As System.Data.DataTable
            ' No field of the request is set, so every call sends the same request.
            Dim inValue As SylaNia.RS_RadarReport.GetUserListRequest = New SylaNia.RS_RadarReport.GetUserListRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetUserListResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUserList(inValue)
            Return retVal.GetUserListResult
        End Function
        
        ''' <summary>
        ''' Task form of GetUserList for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserListAsync(ByVal request As SylaNia.RS_RadarReport.GetUserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserListResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetUserListAsync
            Return MyBase.Channel.GetUserListAsync(request)
        End Function
        
        ''' <summary>
        ''' Parameterless task form; the untyped table sits in GetUserListResult after awaiting.
        ''' </summary>
        Public Function GetUserListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserListResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetUserListRequest = New SylaNia.RS_RadarReport.GetUserListRequest()
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetUserListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of PortfolioTrnDetails; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PortfolioTrnDetails(ByVal request As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest) As SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse Implements SylaNia.RS_RadarReport.IRadarReportService.PortfolioTrnDetails
            Return MyBase.Channel.PortfolioTrnDetails(request)
        End Function
        
        ''' <summary>
        ''' v_dtValDate is a Date, so it cannot be Nothing, and its time part is sent with it. A
        ''' caller who means a whole day passes the date with the time cleared.
        ''' </summary>
        Public Function PortfolioTrnDetails(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String) As SylaNia.DsProBndBo.sp_RPTMSTTRNDetailsDataTable
            Dim inValue As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest = New SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest()
            ' An unset date goes over as Date.MinValue.
            inValue.v_dtValDate = v_dtValDate
            ' v_sFundGrp and v_sProductType are adjacent Strings, so exchanging them compiles.
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            Dim retVal As SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).PortfolioTrnDetails(inValue)
            ' The result type belongs to DsProBndBo, the only result in this class taken from that
            ' dataset.
            Return retVal.PortfolioTrnDetailsResult
        End Function
        
        ''' <summary>
        ''' Task form of PortfolioTrnDetails for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PortfolioTrnDetailsAsync(ByVal request As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.PortfolioTrnDetailsAsync
            Return MyBase.Channel.PortfolioTrnDetailsAsync(request)
        End Function
        
        Public Function PortfolioTrnDetailsAsync(ByVal v_dtValDate As Date, ByVal v_sFundGrp As String, ByVal v_sProductType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse)
            Dim inValue As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest = New SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest()
            ' Example: passing Now sends the current time of day along with the date, while Today
            ' or Now.Date sends midnight of that day.
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sProductType = v_sProductType
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).PortfolioTrnDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetaaAAARptQuerySdfByRepID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetaaAAARptQuerySdfByRepID(ByVal request As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest) As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetaaAAARptQuerySdfByRepID
            Return MyBase.Channel.GetaaAAARptQuerySdfByRepID(request)
        End Function
        
        ''' <summary>
        ''' Returns the typed query table for one report ID as received.
        ''' </summary>
        Public Function GetaaAAARptQuerySdfByRepID(ByVal v_sRepID As String) As SylaNia.dsClReportWizard.aaAAARptQuerySdfDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest = New SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetaaAAARptQuerySdfByRepID(inValue)
            Return retVal.GetaaAAARptQuerySdfByRepIDResult
        End Function
        
        ''' <summary>
        ''' Task form for a request built by the caller; the channel's task is returned unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetaaAAARptQuerySdfByRepIDAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetaaAAARptQuerySdfByRepIDAsync
            Return MyBase.Channel.GetaaAAARptQuerySdfByRepIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_sRepID and returns the task; the query table sits in
        ''' GetaaAAARptQuerySdfByRepIDResult.
        ''' </summary>
        Public Function GetaaAAARptQuerySdfByRepIDAsync(ByVal v_sRepID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest = New SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetaaAAARptQuerySdfByRepIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of InsertReportTableRecord; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportTableRecord(ByVal request As SylaNia.RS_RadarReport.InsertReportTableRecordRequest) As SylaNia.RS_RadarReport.InsertReportTableRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.InsertReportTableRecord
            Return MyBase.Channel.InsertReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' Five Strings and a Date, with sRepID first as in InsertReportWizardRecord. KeyinDate
        ''' cannot be Nothing.
        ''' </summary>
        Public Sub InsertReportTableRecord(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String)
            Dim inValue As SylaNia.RS_RadarReport.InsertReportTableRecordRequest = New SylaNia.RS_RadarReport.InsertReportTableRecordRequest()
            inValue.sRepID = sRepID
            inValue.sTableName = sTableName
            ' sQuery travels as plain text; the client neither parses nor checks it, so its effect
            ' is decided by the service.
            inValue.sQuery = sQuery
            inValue.sType = sType
            ' KeyinDate comes from the caller, not from the clock, so stamping the time of the
            ' insert is the caller's job.
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            ' Like the other inserts, nothing comes back, so a clash is seen only through an
            ' exception.
            Dim retVal As SylaNia.RS_RadarReport.InsertReportTableRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertReportTableRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of InsertReportTableRecord for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertReportTableRecordAsync(ByVal request As SylaNia.RS_RadarReport.InsertReportTableRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertReportTableRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.InsertReportTableRecordAsync
            Return MyBase.Channel.InsertReportTableRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Six-argument task form in the same order as the Sub, sRepID first.
        ''' </summary>
        Public Function InsertReportTableRecordAsync(ByVal sRepID As String, ByVal sTableName As String, ByVal sQuery As String, ByVal sType As String, ByVal KeyinDate As Date, ByVal KeyInBy As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertReportTableRecordResponse)
            Dim inValue As SylaNia.RS_RadarReport.InsertReportTableRecordRequest = New SylaNia.RS_RadarReport.InsertReportTableRecordRequest()
            inValue.sRepID = sRepID
            inValue.sTableName = sTableName
            inValue.sQuery = sQuery
            inValue.sType = sType
            inValue.KeyinDate = KeyinDate
            inValue.KeyInBy = KeyInBy
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).InsertReportTableRecordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of DeleteReportTableRecord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteReportTableRecord(ByVal request As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest) As SylaNia.RS_RadarReport.DeleteReportTableRecordResponse Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteReportTableRecord
            Return MyBase.Channel.DeleteReportTableRecord(request)
        End Function
        
        ''' <summary>
        ''' Deletes by sRepID; the response is not read.
        ''' </summary>
        Public Sub DeleteReportTableRecord(ByVal sRepID As String)
            Dim inValue As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest = New SylaNia.RS_RadarReport.DeleteReportTableRecordRequest()
            inValue.sRepID = sRepID
            ' A key that was never inserted is sent all the same; the outcome is up to the
            ' service.
            Dim retVal As SylaNia.RS_RadarReport.DeleteReportTableRecordResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteReportTableRecord(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of DeleteReportTableRecord for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_DeleteReportTableRecordAsync(ByVal request As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportTableRecordResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.DeleteReportTableRecordAsync
            Return MyBase.Channel.DeleteReportTableRecordAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills sRepID and returns the task; awaiting it only shows success or failure.
        ''' </summary>
        Public Function DeleteReportTableRecordAsync(ByVal sRepID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportTableRecordResponse)
            Dim inValue As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest = New SylaNia.RS_RadarReport.DeleteReportTableRecordRequest()
            inValue.sRepID = sRepID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).DeleteReportTableRecordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetReportQueryData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportQueryData(ByVal request As SylaNia.RS_RadarReport.GetReportQueryDataRequest) As SylaNia.RS_RadarReport.GetReportQueryDataResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportQueryData
            Return MyBase.Channel.GetReportQueryData(request)
        End Function
        
        ''' <summary>
        ''' v_sQuery goes to the service as text and the reply comes back as a typed
        ''' RepQueryDataTable; no part of the query is checked here.
        ''' </summary>
        Public Function GetReportQueryData(ByVal v_sQuery As String) As SylaNia.dsClReportWizard.RepQueryDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetReportQueryDataRequest = New SylaNia.RS_RadarReport.GetReportQueryDataRequest()
            inValue.v_sQuery = v_sQuery
            Dim retVal As SylaNia.RS_RadarReport.GetReportQueryDataResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportQueryData(inValue)
            Return retVal.GetReportQueryDataResult
        End Function
        
        ''' <summary>
        ''' Task form of GetReportQueryData for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportQueryDataAsync(ByVal request As SylaNia.RS_RadarReport.GetReportQueryDataRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportQueryDataResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportQueryDataAsync
            Return MyBase.Channel.GetReportQueryDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_sQuery and returns the task; the table sits in GetReportQueryDataResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetReportQueryDataAsync(ByVal v_sQuery As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportQueryDataResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportQueryDataRequest = New SylaNia.RS_RadarReport.GetReportQueryDataRequest()
            inValue.v_sQuery = v_sQuery
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportQueryDataAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Long-named message form of GetReportPathByRepID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportPathByRepID(ByVal request As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest) As SylaNia.RS_RadarReport.GetReportPathByRepIDResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportPathByRepID
            Return MyBase.Channel.GetReportPathByRepID(request)
        End Function
        
        ''' <summary>
        ''' Returns the path string as received. The client does not check it for Nothing or empty.
        ''' </summary>
        Public Function GetReportPathByRepID(ByVal v_sRepID As String) As String
            Dim inValue As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest = New SylaNia.RS_RadarReport.GetReportPathByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Dim retVal As SylaNia.RS_RadarReport.GetReportPathByRepIDResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportPathByRepID(inValue)
            Return retVal.GetReportPathByRepIDResult
        End Function
        
        ''' <summary>
        ''' Task form of GetReportPathByRepID for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_IRadarReportService_GetReportPathByRepIDAsync(ByVal request As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportPathByRepIDResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetReportPathByRepIDAsync
            Return MyBase.Channel.GetReportPathByRepIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills v_sRepID and returns the task; the path string sits in GetReportPathByRepIDResult.
        ''' </summary>
        Public Function GetReportPathByRepIDAsync(ByVal v_sRepID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportPathByRepIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest = New SylaNia.RS_RadarReport.GetReportPathByRepIDRequest()
            inValue.v_sRepID = v_sRepID
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetReportPathByRepIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of GetDxReportTreeList; it keeps the operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDxReportTreeList(ByVal request As SylaNia.RS_RadarReport.GetDxReportTreeListRequest) As SylaNia.RS_RadarReport.GetDxReportTreeListResponse Implements SylaNia.RS_RadarReport.IRadarReportService.GetDxReportTreeList
            Return MyBase.Channel.GetDxReportTreeList(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the same table type as GetReportWizardTree.
        ''' </summary>
        Public Function GetDxReportTreeList() As SylaNia.dsClReportWizard._ReportWizardTreeDataTable
            ' Nothing is set on the request, as with GetReportWizardTree, so each call sends the
            ' same message.
            Dim inValue As SylaNia.RS_RadarReport.GetDxReportTreeListRequest = New SylaNia.RS_RadarReport.GetDxReportTreeListRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetDxReportTreeListResponse = CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetDxReportTreeList(inValue)
            ' To combine this result with a GetReportWizardTree result, the caller merges the two
            ' tables itself; they share a type but arrive as separate objects.
            Return retVal.GetDxReportTreeListResult
        End Function
        
        ''' <summary>
        ''' Task form of GetDxReportTreeList for a request built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDxReportTreeListAsync(ByVal request As SylaNia.RS_RadarReport.GetDxReportTreeListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDxReportTreeListResponse) Implements SylaNia.RS_RadarReport.IRadarReportService.GetDxReportTreeListAsync
            Return MyBase.Channel.GetDxReportTreeListAsync(request)
        End Function
        
        ''' <summary>
        ''' Parameterless task form; the tree table sits in GetDxReportTreeListResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetDxReportTreeListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDxReportTreeListResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetDxReportTreeListRequest = New SylaNia.RS_RadarReport.GetDxReportTreeListRequest()
            Return CType(Me,SylaNia.RS_RadarReport.IRadarReportService).GetDxReportTreeListAsync(inValue)
        End Function
    End Class
End Namespace
