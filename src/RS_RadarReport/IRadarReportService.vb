Namespace RS_RadarReport
    
    ''' <summary>
    ''' Declares the client-side WCF contract for a remote report service. Every operation appears
    ''' twice: a blocking member, and a Task-based member with the same name plus "Async" and
    ''' identical Action and ReplyAction, so WCF treats each pair as one operation. Only the
    ''' blocking member of each pair carries FaultContract and XmlSerializerFormat, and those
    ''' settings govern both forms. A proxy built from this interface sends the Action string, the
    ''' service dispatches on it, and a ServiceFault reply is raised as FaultException(Of
    ''' ServiceFault). ConfigurationName is the name that endpoint configuration must use to find
    ''' this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.IRadarReportService")>  _
    Public Interface IRadarReportService
        
        ''' <summary>
        ''' The service dispatches on Action, so it must match, character for character, the action
        ''' the service declares for GetReportWizardRecord. ReplyAction is the action the reply must
        ''' carry. FaultContract lets a ServiceFault detail come back as FaultException(Of
        ''' ServiceFault). It matches only when the detail element's name is "ServiceFault" and its
        ''' namespace is the one given here. If either differs, the caller gets a plain
        ''' FaultException, and a Catch for the typed form misses it. With SupportFaults:=true,
        ''' XmlSerializerFormat makes XmlSerializer handle the fault detail as well as the message
        ''' bodies. ServiceFault must therefore be serializable by XmlSerializer. Each fault Action
        ''' follows one pattern: contract URI + operation + "ServiceFaultFault". The blocking form
        ''' holds the calling thread until the reply, a fault or the binding's send timeout. If it
        ''' is called from Excel's main thread, Excel does not respond for that whole time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.GetReportWizardRecordRequest) As SylaNia.RS_RadarReport.GetReportWizardRecordResponse
        
        ''' <summary>
        ''' Task-based form of the same operation. It carries only OperationContract, with the same
        ''' Action and ReplyAction as the blocking form. When WCF pairs a blocking method with a
        ''' task-based one, any extra attributes must sit on the blocking method. A FaultContract or
        ''' XmlSerializerFormat placed here makes WCF throw when it loads the contract. The
        ''' attributes above still govern this form, because the pair is one operation. A
        ''' ServiceFault therefore surfaces as FaultException(Of ServiceFault) when the task is
        ''' awaited. If the Action here drifts from the blocking form's Action, the pairing fails at
        ''' contract load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardRecordResponse")>  _
        Function GetReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.GetReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardRecordResponse)
        
        ''' <summary>
        ''' GetConnectionInfo follows the naming rule the whole contract keeps: ReplyAction is the
        ''' Action plus "Response", and the fault Action is the contract URI plus
        ''' "GetConnectionInfo" plus "ServiceFaultFault". All three strings are written out in full
        ''' rather than derived from the method name, so renaming the VB method does not change what
        ''' is sent. To change the wire names, edit the strings by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IRadarReportService/GetConnectionInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetConnectionInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetConnectionInfo(ByVal request As SylaNia.RS_RadarReport.GetConnectionInfoRequest) As SylaNia.RS_RadarReport.GetConnectionInfoResponse
        
        ''' <summary>
        ''' When this task is awaited, a declared ServiceFault surfaces as FaultException(Of
        ''' ServiceFault), and transport problems surface as CommunicationException or
        ''' TimeoutException. The Task form takes no CancellationToken, so once the request is sent
        ''' the only bound on the wait is the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetConnectionInfo", ReplyAction:="http://tempuri.org/IRadarReportService/GetConnectionInfoResponse")>  _
        Function GetConnectionInfoAsync(ByVal request As SylaNia.RS_RadarReport.GetConnectionInfoRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetConnectionInfoResponse)
        
        ''' <summary>
        ''' XmlSerializerFormat is set per operation. If it were removed from this member, WCF would
        ''' fall back to its default DataContractSerializer for UpdateReportWizardRecord alone. The
        ''' body would then be written in a different XML shape, and the service would no longer
        ''' find the request fields where it expects them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest) As SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse
        
        ''' <summary>
        ''' This member and the blocking UpdateReportWizardRecord are one operation, so a single
        ''' proxy exposes both and a caller picks one per request. Calling both for the same change
        ''' sends two separate update messages to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateReportWizardRecordResponse")>  _
        Function UpdateReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.UpdateReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateReportWizardRecordResponse)
        
        ''' <summary>
        ''' The Name and Namespace on FaultContract set the qualified name of the fault detail
        ''' element. They are the same on every operation in this contract, so one Catch for
        ''' FaultException(Of ServiceFault) handles faults from InsertReportWizardRecord and from
        ''' every other operation alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.InsertReportWizardRecordRequest) As SylaNia.RS_RadarReport.InsertReportWizardRecordResponse
        
        ''' <summary>
        ''' Awaiting this task on a thread with a SynchronizationContext, such as a UI thread, does
        ''' not block that thread while the request is in transit. The rest of the caller's method
        ''' resumes on that same thread after the reply arrives, unlike the blocking
        ''' InsertReportWizardRecord, which holds the thread throughout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportWizardRecordResponse")>  _
        Function InsertReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.InsertReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertReportWizardRecordResponse)
        
        ''' <summary>
        ''' XmlSerializer writes the request and response bodies here.
        ''' DeleteReportWizardRecordRequest and DeleteReportWizardRecordResponse must therefore be
        ''' public, have a public parameterless constructor, and expose their data through public
        ''' read-write members. Private fields are not written to the message at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteReportWizardRecord(ByVal request As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest) As SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse
        
        ''' <summary>
        ''' The Task result type must be DeleteReportWizardRecordResponse, the same as the blocking
        ''' form's return type. WCF checks that the two forms of a pair agree. If either type
        ''' changes alone, the contract fails to load when the proxy is first built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportWizardRecordResponse")>  _
        Function DeleteReportWizardRecordAsync(ByVal request As SylaNia.RS_RadarReport.DeleteReportWizardRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportWizardRecordResponse)
        
        ''' <summary>
        ''' GetRepWizardLookUp abbreviates Report as Rep and capitalizes the U in LookUp. Action
        ''' strings are compared exactly, so the method name, the Action, the ReplyAction and the
        ''' fault Action all keep this spelling. Tidying any one of them breaks dispatch for this
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUp", ReplyAction:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRepWizardLookUp(ByVal request As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest) As SylaNia.RS_RadarReport.GetRepWizardLookUpResponse
        
        ''' <summary>
        ''' WCF strips the Async suffix to find this member's blocking partner. If the stem here
        ''' differed in spelling from GetRepWizardLookUp, the two members would become separate
        ''' operations sharing one Action, and WCF rejects duplicate Actions when it loads the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRepWizardLookUp", ReplyAction:="http://tempuri.org/IRadarReportService/GetRepWizardLookUpResponse")>  _
        Function GetRepWizardLookUpAsync(ByVal request As SylaNia.RS_RadarReport.GetRepWizardLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRepWizardLookUpResponse)
        
        ''' <summary>
        ''' GetReportWizardTree has its own Action, distinct from GetReportWizardRecord above; the
        ''' two share only a name prefix. The service chooses the handler from the Action alone, so
        ''' an attribute line copied between them would send a tree request to the record operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTree", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportWizardTreeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportWizardTree(ByVal request As SylaNia.RS_RadarReport.GetReportWizardTreeRequest) As SylaNia.RS_RadarReport.GetReportWizardTreeResponse
        
        ''' <summary>
        ''' A FaultException raised from this task does not by itself leave the proxy unusable. A
        ''' CommunicationException or TimeoutException, however, usually leaves the channel Faulted.
        ''' A faulted channel must be aborted, and a new proxy created, before the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportWizardTree", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportWizardTreeResponse")>  _
        Function GetReportWizardTreeAsync(ByVal request As SylaNia.RS_RadarReport.GetReportWizardTreeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportWizardTreeResponse)
        
        ''' <summary>
        ''' The request and response types for GetDynamicReportData define the message body; this
        ''' declaration fixes only the Actions, the serializer and the fault type. Adding a member
        ''' to GetDynamicReportDataRequest changes what is sent without any change here. Whether the
        ''' service reads that new element is decided on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDynamicReportData", ReplyAction:="http://tempuri.org/IRadarReportService/GetDynamicReportDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDynamicReportDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDynamicReportData(ByVal request As SylaNia.RS_RadarReport.GetDynamicReportDataRequest) As SylaNia.RS_RadarReport.GetDynamicReportDataResponse
        
        ''' <summary>
        ''' The task completes only after the whole reply has been read and
        ''' GetDynamicReportDataResponse has been fully built. Nothing is handed to the caller piece
        ''' by piece, so a large result sits in memory in full before the await returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDynamicReportData", ReplyAction:="http://tempuri.org/IRadarReportService/GetDynamicReportDataResponse")>  _
        Function GetDynamicReportDataAsync(ByVal request As SylaNia.RS_RadarReport.GetDynamicReportDataRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDynamicReportDataResponse)
        
        ''' <summary>
        ''' GetUnGroupedReport keeps a capital G inside the name. The fault Action repeats that
        ''' casing and then "ServiceFaultFault". If the service spells either one differently, its
        ''' faults can no longer be matched to the declared ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReport", ReplyAction:="http://tempuri.org/IRadarReportService/GetUnGroupedReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReportServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnGroupedReport(ByVal request As SylaNia.RS_RadarReport.GetUnGroupedReportRequest) As SylaNia.RS_RadarReport.GetUnGroupedReportResponse
        
        ''' <summary>
        ''' Several of these tasks can be started on one proxy before any of them completes. How
        ''' many the service actually processes at once depends on the binding and the service's
        ''' throttling, not on anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUnGroupedReport", ReplyAction:="http://tempuri.org/IRadarReportService/GetUnGroupedReportResponse")>  _
        Function GetUnGroupedReportAsync(ByVal request As SylaNia.RS_RadarReport.GetUnGroupedReportRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUnGroupedReportResponse)
        
        ''' <summary>
        ''' Unlike most operations here, this one takes a bare Integer and returns a bare Boolean
        ''' instead of request and response types. In the default wrapped style, the parameter name
        ''' v_iRptID becomes the XML element name inside the request. Renaming the parameter changes
        ''' what is sent, and the service no longer reads the value. The Boolean travels in an
        ''' element named after the operation plus "Result", so it reads RemoveReportGroupResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/RemoveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/RemoveReportGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/RemoveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RemoveReportGroup(ByVal v_iRptID As Integer) As Boolean
        
        ''' <summary>
        ''' The parameter name and type must stay identical to the blocking RemoveReportGroup,
        ''' because both forms describe one message. The task yields the same Boolean the blocking
        ''' call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/RemoveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/RemoveReportGroupResponse")>  _
        Function RemoveReportGroupAsync(ByVal v_iRptID As Integer) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' SaveReportGroup uses request and response types, while RemoveReportGroup above uses bare
        ''' values. Code that handles both must treat the two shapes differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/SaveReportGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveReportGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveReportGroup(ByVal request As SylaNia.RS_RadarReport.SaveReportGroupRequest) As SylaNia.RS_RadarReport.SaveReportGroupResponse
        
        ''' <summary>
        ''' The async and blocking forms share one ReplyAction, so the reply is the same message
        ''' either way. Awaiting this task yields exactly the SaveReportGroupResponse that the
        ''' blocking SaveReportGroup would return, with no extra wrapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveReportGroup", ReplyAction:="http://tempuri.org/IRadarReportService/SaveReportGroupResponse")>  _
        Function SaveReportGroupAsync(ByVal request As SylaNia.RS_RadarReport.SaveReportGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveReportGroupResponse)
        
        ''' <summary>
        ''' Nothing in this contract separates reading operations from writing ones. Every operation
        ''' is request-reply with the same fault handling, so any retry policy, including for
        ''' GetColumnList, has to be decided per operation by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetColumnList", ReplyAction:="http://tempuri.org/IRadarReportService/GetColumnListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetColumnListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetColumnList(ByVal request As SylaNia.RS_RadarReport.GetColumnListRequest) As SylaNia.RS_RadarReport.GetColumnListResponse
        
        ''' <summary>
        ''' Disposing the proxy with a Using block after awaiting this task can throw from Dispose
        ''' when the channel is already faulted, and that exception hides the original error.
        ''' Calling Close inside Try, and Abort when Close fails, keeps the first exception visible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetColumnList", ReplyAction:="http://tempuri.org/IRadarReportService/GetColumnListResponse")>  _
        Function GetColumnListAsync(ByVal request As SylaNia.RS_RadarReport.GetColumnListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetColumnListResponse)
        
        ''' <summary>
        ''' GetReportType spells Report in full, while UpdateRptType and DeleteRptType below use
        ''' Rpt. These names cannot be made consistent in this file alone, because each Action
        ''' string must match the service's operation exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportType", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportType(ByVal request As SylaNia.RS_RadarReport.GetReportTypeRequest) As SylaNia.RS_RadarReport.GetReportTypeResponse
        
        ''' <summary>
        ''' GetReportTypeAsync sends GetReportType's Action. The service receives that Action
        ''' string, never the VB method name, so the Async suffix does not appear on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportType", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTypeResponse")>  _
        Function GetReportTypeAsync(ByVal request As SylaNia.RS_RadarReport.GetReportTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTypeResponse)
        
        ''' <summary>
        ''' XmlSerializerFormat uses its default document-literal style here, so the body element
        ''' names come from UpdateRptTypeRequest, its property names and any XML attributes on it.
        ''' The abbreviation Rpt must stay in all three Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateRptType", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateRptTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRptType(ByVal request As SylaNia.RS_RadarReport.UpdateRptTypeRequest) As SylaNia.RS_RadarReport.UpdateRptTypeResponse
        
        ''' <summary>
        ''' UpdateRptTypeAsync must keep UpdateRptTypeRequest as its parameter type. WCF compares
        ''' the parameters of the pair, and a type difference stops the contract from loading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateRptType", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateRptTypeResponse")>  _
        Function UpdateRptTypeAsync(ByVal request As SylaNia.RS_RadarReport.UpdateRptTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateRptTypeResponse)
        
        ''' <summary>
        ''' CreateRptTemplate returns CreateRptTemplateResponse rather than a bare value. Whatever
        ''' the service sends back is available only through the members of that response type,
        ''' which are defined with the type and not here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CreateRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/CreateRptTemplateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/CreateRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateRptTemplate(ByVal request As SylaNia.RS_RadarReport.CreateRptTemplateRequest) As SylaNia.RS_RadarReport.CreateRptTemplateResponse
        
        ''' <summary>
        ''' The task completes only when the service replies, so a template may already exist on the
        ''' service even though the caller timed out waiting. A retry after a TimeoutException can
        ''' therefore create a second template.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CreateRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/CreateRptTemplateResponse")>  _
        Function CreateRptTemplateAsync(ByVal request As SylaNia.RS_RadarReport.CreateRptTemplateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CreateRptTemplateResponse)
        
        ''' <summary>
        ''' DeleteRptTemplate and CreateRptTemplate differ only in the verb, and their Actions
        ''' differ in the same place. An Action copied between them turns a delete into a create, or
        ''' the reverse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTemplateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteRptTemplate(ByVal request As SylaNia.RS_RadarReport.DeleteRptTemplateRequest) As SylaNia.RS_RadarReport.DeleteRptTemplateResponse
        
        ''' <summary>
        ''' Awaiting this task with ConfigureAwait(False) lets the rest of the caller run on a pool
        ''' thread after the reply. Code after that point that touches UI objects must marshal back
        ''' to the UI thread first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptTemplate", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTemplateResponse")>  _
        Function DeleteRptTemplateAsync(ByVal request As SylaNia.RS_RadarReport.DeleteRptTemplateRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTemplateResponse)
        
        ''' <summary>
        ''' The template name travels inside GetReportTemplateByNameRequest. How that name is
        ''' matched, including whether case matters, is decided by the service, not by this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByName", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportTemplateByName(ByVal request As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest) As SylaNia.RS_RadarReport.GetReportTemplateByNameResponse
        
        ''' <summary>
        ''' The task WCF returns here is already running when the method returns. The request is
        ''' sent whether or not the caller ever awaits the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportTemplateByName", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportTemplateByNameResponse")>  _
        Function GetReportTemplateByNameAsync(ByVal request As SylaNia.RS_RadarReport.GetReportTemplateByNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportTemplateByNameResponse)
        
        ''' <summary>
        ''' If SaveUserDefinedRptFileRequest carries the file as a byte array, XmlSerializer writes
        ''' it as base64 text, four characters for every three bytes. A 300 KB file becomes about
        ''' 400 KB of text, and the whole body must fit within the binding's message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFile", ReplyAction:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUserDefinedRptFile(ByVal request As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest) As SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse
        
        ''' <summary>
        ''' The blocking and Task forms of SaveUserDefinedRptFile send the same message. Choosing
        ''' the Task form changes only how the caller waits; the size limits and the send timeout
        ''' stay the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFile", ReplyAction:="http://tempuri.org/IRadarReportService/SaveUserDefinedRptFileResponse")>  _
        Function SaveUserDefinedRptFileAsync(ByVal request As SylaNia.RS_RadarReport.SaveUserDefinedRptFileRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveUserDefinedRptFileResponse)
        
        ''' <summary>
        ''' UserReportParamTag has no leading verb, unlike most operation names here, but it follows
        ''' the same Action, ReplyAction and fault Action pattern. Those strings carry the name
        ''' exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportParamTag", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportParamTagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportParamTagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UserReportParamTag(ByVal request As SylaNia.RS_RadarReport.UserReportParamTagRequest) As SylaNia.RS_RadarReport.UserReportParamTagResponse
        
        ''' <summary>
        ''' All inputs for UserReportParamTag travel in one request object. A new input belongs on
        ''' UserReportParamTagRequest, not as a second method parameter, and both forms of the pair
        ''' must keep the same single parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportParamTag", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportParamTagResponse")>  _
        Function UserReportParamTagAsync(ByVal request As SylaNia.RS_RadarReport.UserReportParamTagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportParamTagResponse)
        
        ''' <summary>
        ''' A refusal that the service reports as a ServiceFault reaches the caller as
        ''' FaultException(Of ServiceFault). Failures outside the service code, such as an HTTP
        ''' error status, arrive as communication exceptions instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssign", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UserReportSecurityAssign(ByVal request As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest) As SylaNia.RS_RadarReport.UserReportSecurityAssignResponse
        
        ''' <summary>
        ''' Nothing in the contract orders this call relative to others. A caller that must see an
        ''' assignment take effect before reading reports has to await this task before starting the
        ''' read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UserReportSecurityAssign", ReplyAction:="http://tempuri.org/IRadarReportService/UserReportSecurityAssignResponse")>  _
        Function UserReportSecurityAssignAsync(ByVal request As SylaNia.RS_RadarReport.UserReportSecurityAssignRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UserReportSecurityAssignResponse)
        
        ''' <summary>
        ''' The list comes back inside GetUserDefinedReportListResponse. With XmlSerializer, a list
        ''' element missing from the reply leaves the collection as Nothing, while an empty element
        ''' yields an empty collection, so callers have to handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserDefinedReportList(ByVal request As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest) As SylaNia.RS_RadarReport.GetUserDefinedReportListResponse
        
        ''' <summary>
        ''' The await frees the calling thread while the reply is in transit and resumes on it
        ''' afterward. That makes this form usable for filling a UI control with the list without
        ''' freezing the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserDefinedReportList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserDefinedReportListResponse")>  _
        Function GetUserDefinedReportListAsync(ByVal request As SylaNia.RS_RadarReport.GetUserDefinedReportListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserDefinedReportListResponse)
        
        ''' <summary>
        ''' GetProcSetting, SaveProcSetting and DeleteProcSetting are grouped by name only. Each is
        ''' a separate operation with its own three Action strings, and the contract imposes no
        ''' order among them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/GetProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProcSetting(ByVal request As SylaNia.RS_RadarReport.GetProcSettingRequest) As SylaNia.RS_RadarReport.GetProcSettingResponse
        
        ''' <summary>
        ''' The contract does not serialize calls. If a SaveProcSetting for the same setting is in
        ''' flight on another task, the service alone decides which value this read sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/GetProcSettingResponse")>  _
        Function GetProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.GetProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetProcSettingResponse)
        
        ''' <summary>
        ''' XmlSerializer writes value-type members of SaveProcSettingRequest even when they hold
        ''' their defaults, for example 0 or False, and omits reference members that are Nothing.
        ''' Whether those defaults overwrite stored values is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/SaveProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/SaveProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveProcSetting(ByVal request As SylaNia.RS_RadarReport.SaveProcSettingRequest) As SylaNia.RS_RadarReport.SaveProcSettingResponse
        
        ''' <summary>
        ''' The task completes only after the reply arrives. Code that reads the setting back with
        ''' GetProcSetting gets an ordering guarantee only if it awaits this task first; starting
        ''' both without awaiting gives none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/SaveProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/SaveProcSettingResponse")>  _
        Function SaveProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.SaveProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.SaveProcSettingResponse)
        
        ''' <summary>
        ''' DeleteRptType uses Rpt like UpdateRptType, while GetReportType uses Report. A search for
        ''' one spelling misses the others, and each spelling is fixed in its own Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptType", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteRptTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteRptType(ByVal request As SylaNia.RS_RadarReport.DeleteRptTypeRequest) As SylaNia.RS_RadarReport.DeleteRptTypeResponse
        
        ''' <summary>
        ''' If the await throws TimeoutException, the delete may still have run on the service. A
        ''' second call then arrives for a record that may already be gone, and the answer to that
        ''' is up to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteRptType", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteRptTypeResponse")>  _
        Function DeleteRptTypeAsync(ByVal request As SylaNia.RS_RadarReport.DeleteRptTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteRptTypeResponse)
        
        ''' <summary>
        ''' DeleteProcSetting sits beside DeleteRptType but has an unrelated Action. Its fault
        ''' Action ends in DeleteProcSettingServiceFaultFault, following the usual unsplit pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteProcSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteProcSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteProcSetting(ByVal request As SylaNia.RS_RadarReport.DeleteProcSettingRequest) As SylaNia.RS_RadarReport.DeleteProcSettingResponse
        
        ''' <summary>
        ''' This member is paired with DeleteProcSetting by the exact name plus Async. Its request
        ''' and result types must be the same DeleteProcSettingRequest and DeleteProcSettingResponse
        ''' that the blocking member uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteProcSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteProcSettingResponse")>  _
        Function DeleteProcSettingAsync(ByVal request As SylaNia.RS_RadarReport.DeleteProcSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteProcSettingResponse)
        
        ''' <summary>
        ''' ReportTrack has no leading verb and returns ReportTrackResponse. It is request-reply
        ''' like the rest of the contract, so the blocking call waits for the reply or a fault even
        ''' when the caller ignores the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/ReportTrack", ReplyAction:="http://tempuri.org/IRadarReportService/ReportTrackResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/ReportTrackServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReportTrack(ByVal request As SylaNia.RS_RadarReport.ReportTrackRequest) As SylaNia.RS_RadarReport.ReportTrackResponse
        
        ''' <summary>
        ''' The Task form lets the caller continue at once when ReportTrack's result is not needed
        ''' on the main path. Any exception from it is seen only when the task is awaited or its
        ''' Exception property is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/ReportTrack", ReplyAction:="http://tempuri.org/IRadarReportService/ReportTrackResponse")>  _
        Function ReportTrackAsync(ByVal request As SylaNia.RS_RadarReport.ReportTrackRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ReportTrackResponse)
        
        ''' <summary>
        ''' GetRptDataDependencyList writes its fault Action as one unbroken string. The Collate
        ''' operations just below instead build their fault Actions from two joined string pieces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyList", ReplyAction:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRptDataDependencyList(ByVal request As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest) As SylaNia.RS_RadarReport.GetRptDataDependencyListResponse
        
        ''' <summary>
        ''' Under XmlSerializer, the element names in the reply come from the property names of
        ''' GetRptDataDependencyListResponse. Renaming a property there changes which element the
        ''' client looks for.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetRptDataDependencyList", ReplyAction:="http://tempuri.org/IRadarReportService/GetRptDataDependencyListResponse")>  _
        Function GetRptDataDependencyListAsync(ByVal request As SylaNia.RS_RadarReport.GetRptDataDependencyListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRptDataDependencyListResponse)
        
        ''' <summary>
        ''' The fault Action string is split only to keep the line short. The "&amp; _" pieces join
        ''' at compile time: "...GetCollateParamSettingbyTaskIDServiceFaultFa" &amp; "ult" gives
        ''' "...GetCollateParamSettingbyTaskIDServiceFaultFault". That is the same pattern as the
        ''' unsplit operations. Adding a space to either piece, or dropping one, changes the Action.
        ''' A ServiceFault from this operation would then arrive as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateParamSettingbyTaskID(ByVal request As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse
        
        ''' <summary>
        ''' This form shares the Action with the blocking GetCollateParamSettingbyTaskID above. It
        ''' has no fault attributes of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParamSettingbyTaskIDResponse")>  _
        Function GetCollateParamSettingbyTaskIDAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParamSettingbyTaskIDResponse)
        
        ''' <summary>
        ''' Split Action: "...GetCollateParambyTaskIDServiceFaultFaul" &amp; "t" joins to
        ''' "...GetCollateParambyTaskIDServiceFaultFault". The lowercase "by" in the operation name
        ''' must stay as it is, because Action strings are compared exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateParambyTaskID(ByVal request As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest) As SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse
        
        ''' <summary>
        ''' Only the blocking member's fault Action is split; this member's Action is a single
        ''' string. It can be compared character for character with the blocking Action, including
        ''' the lowercase by.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskID", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateParambyTaskIDResponse")>  _
        Function GetCollateParambyTaskIDAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateParambyTaskIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateParambyTaskIDResponse)
        
        ''' <summary>
        ''' Split Action: "...GetCollateEmailByMailGroupServiceFaultF" &amp; "ault" joins to
        ''' "...GetCollateEmailByMailGroupServiceFaultFault". The break falls at a different offset
        ''' than in the neighbouring operations, so check the joined string rather than the pieces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroup", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateEmailByMailGroup(ByVal request As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest) As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse
        
        ''' <summary>
        ''' Here By is capitalized, unlike the lowercase by in the two GetCollate operations above.
        ''' Each casing is part of an exact Action, so the three names cannot be made uniform in
        ''' this file alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroup", ReplyAction:="http://tempuri.org/IRadarReportService/GetCollateEmailByMailGroupResponse")>  _
        Function GetCollateEmailByMailGroupAsync(ByVal request As SylaNia.RS_RadarReport.GetCollateEmailByMailGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetCollateEmailByMailGroupResponse)
        
        ''' <summary>
        ''' Split Action: "...InsertCollateParamSettingServiceFaultFa" &amp; "ult" joins to
        ''' "...InsertCollateParamSettingServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest) As SylaNia.RS_RadarReport.InsertCollateParamSettingResponse
        
        ''' <summary>
        ''' InsertCollateParamSettingAsync and InsertCollateParamAsync below are separate pairs.
        ''' Their request types, InsertCollateParamSettingRequest and InsertCollateParamRequest, are
        ''' not interchangeable, so the request type chosen decides which operation is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamSettingResponse")>  _
        Function InsertCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamSettingResponse)
        
        ''' <summary>
        ''' InsertCollateParam and InsertCollateParamSetting are separate operations with separate
        ''' Actions. Their names differ only by "Setting", so an Action copied from one to the other
        ''' sends the call to the wrong operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateParam(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamRequest) As SylaNia.RS_RadarReport.InsertCollateParamResponse
        
        ''' <summary>
        ''' This member pairs with InsertCollateParam. That operation's fault Action is written on
        ''' one line, unlike the split fault Action of its Setting neighbor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateParamResponse")>  _
        Function InsertCollateParamAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateParamRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateParamResponse)
        
        ''' <summary>
        ''' InsertCollateEmail, UpdateCollateEmail and DeleteCollateEmail each take a request object
        ''' and return a response object, with unsplit fault Actions. DeleteCollateParam, by
        ''' contrast, takes a bare Integer and returns nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertCollateEmail(ByVal request As SylaNia.RS_RadarReport.InsertCollateEmailRequest) As SylaNia.RS_RadarReport.InsertCollateEmailResponse
        
        ''' <summary>
        ''' If the first request reached the service before the caller timed out, retrying this task
        ''' after a TimeoutException can insert the same email entry twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/InsertCollateEmailResponse")>  _
        Function InsertCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.InsertCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertCollateEmailResponse)
        
        ''' <summary>
        ''' UpdateCollateEmail takes no separate key parameter. Which entry it changes depends
        ''' entirely on the data inside UpdateCollateEmailRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCollateEmail(ByVal request As SylaNia.RS_RadarReport.UpdateCollateEmailRequest) As SylaNia.RS_RadarReport.UpdateCollateEmailResponse
        
        ''' <summary>
        ''' The Action and ReplyAction here must match UpdateCollateEmail's exactly. The ReplyAction
        ''' ends in "Response", as it does for every operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateEmailResponse")>  _
        Function UpdateCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateEmailResponse)
        
        ''' <summary>
        ''' Split Action: "...DeleteCollateParamSettingServiceFaultFa" &amp; "ult" joins to
        ''' "...DeleteCollateParamSettingServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest) As SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse
        
        ''' <summary>
        ''' DeleteCollateParamSettingAsync takes a request object. DeleteCollateParamAsync further
        ''' down takes v_iTaskID directly and returns a Task with no value, so code deleting both
        ''' kinds must call them differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamSettingResponse")>  _
        Function DeleteCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.DeleteCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateParamSettingResponse)
        
        ''' <summary>
        ''' This is a Sub, but it is not marked IsOneWay, so it stays request-reply. The caller
        ''' waits for the DeleteCollateParamResponse reply. A ServiceFault still comes back as an
        ''' exception, and the send timeout still applies. The parameter name v_iTaskID is the
        ''' element name sent in the request, so it must not be renamed on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateParamServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteCollateParam(ByVal v_iTaskID As Integer)
        
        ''' <summary>
        ''' The returned Task carries no value. It completes when the empty reply arrives and faults
        ''' when the service sends a fault. If the task is never awaited or checked, a failed delete
        ''' goes unnoticed. The parameter name must match the blocking form's v_iTaskID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateParam", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateParamResponse")>  _
        Function DeleteCollateParamAsync(ByVal v_iTaskID As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' Unlike DeleteCollateParam just above, DeleteCollateEmail is a Function that returns
        ''' DeleteCollateEmailResponse. The caller receives a reply object, not only notice that the
        ''' call completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCollateEmail(ByVal request As SylaNia.RS_RadarReport.DeleteCollateEmailRequest) As SylaNia.RS_RadarReport.DeleteCollateEmailResponse
        
        ''' <summary>
        ''' This member returns Task(Of DeleteCollateEmailResponse), while DeleteCollateParamAsync
        ''' returns a non-generic Task. Awaiting this one yields the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteCollateEmail", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteCollateEmailResponse")>  _
        Function DeleteCollateEmailAsync(ByVal request As SylaNia.RS_RadarReport.DeleteCollateEmailRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteCollateEmailResponse)
        
        ''' <summary>
        ''' Split Action: "...UpdateCollateParamSettingServiceFaultFa" &amp; "ult" joins to
        ''' "...UpdateCollateParamSettingServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCollateParamSetting(ByVal request As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest) As SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse
        
        ''' <summary>
        ''' UpdateCollateParamSetting and CollateParamUpdateInsert below are different operations
        ''' with different Actions. A request sent through this pair never reaches the
        ''' CollateParamUpdateInsert handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/UpdateCollateParamSetting", ReplyAction:="http://tempuri.org/IRadarReportService/UpdateCollateParamSettingResponse")>  _
        Function UpdateCollateParamSettingAsync(ByVal request As SylaNia.RS_RadarReport.UpdateCollateParamSettingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateCollateParamSettingResponse)
        
        ''' <summary>
        ''' Split Action: "...CollateParamUpdateInsertServiceFaultFau" &amp; "lt" joins to
        ''' "...CollateParamUpdateInsertServiceFaultFault". This operation has its own Action,
        ''' separate from InsertCollateParam and UpdateCollateParamSetting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CollateParamUpdateInsert(ByVal request As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest) As SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse
        
        ''' <summary>
        ''' CollateParamUpdateInsert puts the verbs after the noun, unlike its neighbors. This
        ''' method name and its Action keep that order exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsert", ReplyAction:="http://tempuri.org/IRadarReportService/CollateParamUpdateInsertResponse")>  _
        Function CollateParamUpdateInsertAsync(ByVal request As SylaNia.RS_RadarReport.CollateParamUpdateInsertRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.CollateParamUpdateInsertResponse)
        
        ''' <summary>
        ''' GetUserList still takes GetUserListRequest. The request object must be built and sent
        ''' even if it carries no values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetUserListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserList(ByVal request As SylaNia.RS_RadarReport.GetUserListRequest) As SylaNia.RS_RadarReport.GetUserListResponse
        
        ''' <summary>
        ''' The whole user list is read before the task completes. It must fit within the client
        ''' binding's maximum received message size, or the task faults with a communication
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetUserList", ReplyAction:="http://tempuri.org/IRadarReportService/GetUserListResponse")>  _
        Function GetUserListAsync(ByVal request As SylaNia.RS_RadarReport.GetUserListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserListResponse)
        
        ''' <summary>
        ''' Here the attribute's arguments continue on the next line at Name:=. This is only a line
        ''' continuation: the Action string is whole, and the fault name and namespace are the same
        ''' as everywhere else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PortfolioTrnDetails(ByVal request As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest) As SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse
        
        ''' <summary>
        ''' The shortened Trn stays as spelled in PortfolioTrnDetails, in both Action strings and in
        ''' this Async name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/PortfolioTrnDetails", ReplyAction:="http://tempuri.org/IRadarReportService/PortfolioTrnDetailsResponse")>  _
        Function PortfolioTrnDetailsAsync(ByVal request As SylaNia.RS_RadarReport.PortfolioTrnDetailsRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.PortfolioTrnDetailsResponse)
        
        ''' <summary>
        ''' The operation name GetaaAAARptQuerySdfByRepID is mixed case. Actions are compared
        ''' exactly, and the task-based form is paired by this name plus "Async". The casing must
        ''' therefore stay the same in both method names, in Action and ReplyAction, and in the
        ''' fault Action. The fault Action is split: "...GetaaAAARptQuerySdfByRepIDServiceFaultF"
        ''' &amp; "ault" joins to "...GetaaAAARptQuerySdfByRepIDServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetaaAAARptQuerySdfByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetaaAAARptQuerySdfByRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetaaAAARptQuerySdfByRepIDServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaAAARptQuerySdfByRepID(ByVal request As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest) As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse
        
        ''' <summary>
        ''' This form is paired with GetaaAAARptQuerySdfByRepID only because its name is that name
        ''' plus "Async" and its Action is identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetaaAAARptQuerySdfByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetaaAAARptQuerySdfByRepIDResponse")>  _
        Function GetaaAAARptQuerySdfByRepIDAsync(ByVal request As SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetaaAAARptQuerySdfByRepIDResponse)
        
        ''' <summary>
        ''' Split Action: "...InsertReportTableRecordServiceFaultFau" &amp; "lt" joins to
        ''' "...InsertReportTableRecordServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportTableRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecordServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InsertReportTableRecord(ByVal request As SylaNia.RS_RadarReport.InsertReportTableRecordRequest) As SylaNia.RS_RadarReport.InsertReportTableRecordResponse
        
        ''' <summary>
        ''' InsertReportTableRecordAsync is a separate operation from InsertReportWizardRecordAsync
        ''' near the top. Both names start with InsertReport, so check the middle word when choosing
        ''' which one to call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/InsertReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/InsertReportTableRecordResponse")>  _
        Function InsertReportTableRecordAsync(ByVal request As SylaNia.RS_RadarReport.InsertReportTableRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.InsertReportTableRecordResponse)
        
        ''' <summary>
        ''' Split Action: "...DeleteReportTableRecordServiceFaultFau" &amp; "lt" joins to
        ''' "...DeleteReportTableRecordServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteReportTableRecord(ByVal request As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest) As SylaNia.RS_RadarReport.DeleteReportTableRecordResponse
        
        ''' <summary>
        ''' This member pairs with DeleteReportTableRecord. Like DeleteReportWizardRecord, it takes
        ''' and returns its own request and response types rather than a bare identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/DeleteReportTableRecord", ReplyAction:="http://tempuri.org/IRadarReportService/DeleteReportTableRecordResponse")>  _
        Function DeleteReportTableRecordAsync(ByVal request As SylaNia.RS_RadarReport.DeleteReportTableRecordRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DeleteReportTableRecordResponse)
        
        ''' <summary>
        ''' The arguments continue on the next line at Name:=. The fault Action string itself is not
        ''' split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportQueryData", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportQueryDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportQueryDataServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportQueryData(ByVal request As SylaNia.RS_RadarReport.GetReportQueryDataRequest) As SylaNia.RS_RadarReport.GetReportQueryDataResponse
        
        ''' <summary>
        ''' On the client, a long-running GetReportQueryData call is bounded only by the send
        ''' timeout. When that expires, the task faults with TimeoutException, while the service may
        ''' keep working on the query.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportQueryData", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportQueryDataResponse")>  _
        Function GetReportQueryDataAsync(ByVal request As SylaNia.RS_RadarReport.GetReportQueryDataRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportQueryDataResponse)
        
        ''' <summary>
        ''' The same continuation at Name:= as the operation above. The Action strings are whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetReportPathByRepID(ByVal request As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest) As SylaNia.RS_RadarReport.GetReportPathByRepIDResponse
        
        ''' <summary>
        ''' The Rep abbreviation and the capital ID in GetReportPathByRepIDAsync match the blocking
        ''' member and both Action strings exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetReportPathByRepID", ReplyAction:="http://tempuri.org/IRadarReportService/GetReportPathByRepIDResponse")>  _
        Function GetReportPathByRepIDAsync(ByVal request As SylaNia.RS_RadarReport.GetReportPathByRepIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetReportPathByRepIDResponse)
        
        ''' <summary>
        ''' The same continuation at Name:=. GetDxReportTreeList is a different operation from
        ''' GetReportWizardTree and GetReportWizardRecord, each with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeList", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeListServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDxReportTreeList(ByVal request As SylaNia.RS_RadarReport.GetDxReportTreeListRequest) As SylaNia.RS_RadarReport.GetDxReportTreeListResponse
        
        ''' <summary>
        ''' This is the last task-based form. Any operation added to this contract needs the same
        ''' two members: the blocking one with OperationContract, FaultContract and
        ''' XmlSerializerFormat, and the task-based one with OperationContract only, using the same
        ''' Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarReportService/GetDxReportTreeList", ReplyAction:="http://tempuri.org/IRadarReportService/GetDxReportTreeListResponse")>  _
        Function GetDxReportTreeListAsync(ByVal request As SylaNia.RS_RadarReport.GetDxReportTreeListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDxReportTreeListResponse)
    End Interface
    
End Namespace
