Namespace RS_RadarReport
    
    ''' <summary>
    ''' Client for ISDFTranService. Each operation appears in four forms: a member that takes the
    ''' request message and returns the response message, a wrapper that takes plain arguments and
    ''' returns the unwrapped result, and the same two forms for the Task-based asynchronous call.
    ''' Every call goes through MyBase.Channel, which ClientBase opens on first use. If a call
    ''' faults the channel, the instance stays Faulted and every later call on it throws, so create
    ''' a new client instead of retrying on the same one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SDFTranServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.ISDFTranService)
        Implements SylaNia.RS_RadarReport.ISDFTranService
        
        ''' <summary>
        ''' Takes the client endpoint for ISDFTranService from the application configuration.
        ''' ClientBase throws InvalidOperationException when there is no such endpoint or more than
        ''' one; in that case use the overload that names the endpoint.
        ''' </summary>
        Public Sub New()
            ' The base constructor only loads the endpoint from configuration; nothing is sent
            ' until a member below touches MyBase.Channel. The class declares no fields of its
            ' own, so every call draws only on its own arguments and on the shared channel.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name attribute of a client endpoint element in
        ''' configuration, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name goes to ClientBase unchanged. A name that matches no configuration entry
            ' fails here, at construction, so configuration errors show up where the client is
            ' created rather than at the first service call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces only the address of the named configuration entry; binding and
        ''' behaviours still come from configuration. The string must be an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase builds an EndpointAddress from this string, so a string that does not
            ' parse as a URI fails here, before any operation is attempted.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String overload, but the address is given as an EndpointAddress, so identity
        ''' and headers set on it are used as given.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Choose this overload over the String one when the address object is assembled in
            ' code; everything except the address is still read from the named configuration
            ' entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry. Binding settings such as message size quotas come only
        ''' from the binding object passed here, which matters because most wrappers send or receive
        ''' whole DataTables.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' ClientBase rejects a Nothing binding or address with ArgumentNullException. Because
            ' no configuration is read, any quota the DataTable messages need must already be set
            ' on the binding object; DupBndStockSecurityWizard, for one, sends five tables in a
            ' single request.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract member under a prefixed name; the plain name belongs to the
        ''' String overload below. EditorBrowsable Advanced hides it from default completion lists,
        ''' but it stays public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaTaxPayerByControlPerson(ByVal request As GetAmlaTaxPayerByControlPersonRequest) As GetAmlaTaxPayerByControlPersonResponse Implements ISDFTranService.GetAmlaTaxPayerByControlPerson
            ' The caller's request travels exactly as built: this member neither fills, checks nor
            ' defaults any field. The call blocks until the reply arrives, and a service fault or
            ' transport error surfaces as an exception thrown from here, after which the
            ' class-level note about a Faulted channel applies.
            Return MyBase.Channel.GetAmlaTaxPayerByControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Wraps the control person value in the request and returns only the result table. No
        ''' check is made here on v_sControlPerson; Nothing or an empty string is sent as it stands.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            ' Each call gets its own request object, so threads sharing one client never write
            ' into the same message.
            Dim inValue As GetAmlaTaxPayerByControlPersonRequest = New GetAmlaTaxPayerByControlPersonRequest
            inValue.v_sControlPerson = v_sControlPerson
            ' The cast to ISDFTranService routes the call to the interface implementation even
            ' though that member is named
            ' RS_RadarReport_ISDFTranService_GetAmlaTaxPayerByControlPerson. A plain
            ' Me.GetAmlaTaxPayerByControlPerson(inValue) would not compile, because the only
            ' member with that name takes a String.
            Dim retVal As GetAmlaTaxPayerByControlPersonResponse = CType(Me,ISDFTranService).GetAmlaTaxPayerByControlPerson(inValue)
            ' The table is handed back as the response holds it. The wrapper does no filtering,
            ' copying or AcceptChanges, and the rest of the response object goes out of scope
            ' here.
            Return retVal.GetAmlaTaxPayerByControlPersonResult
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the prefixed member above. It returns the channel's task
        ''' directly, without awaiting or wrapping it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaTaxPayerByControlPersonAsync(ByVal request As GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByControlPersonResponse) Implements ISDFTranService.GetAmlaTaxPayerByControlPersonAsync
            ' This member and the synchronous form above use the same MyBase.Channel, so a fault
            ' raised through either one makes both unusable on this client instance.
            Return MyBase.Channel.GetAmlaTaxPayerByControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the task of the whole response message, not
        ''' the table. Read GetAmlaTaxPayerByControlPersonResult from the completed response.
        ''' Nothing is awaited here, so the caller owns the task and must observe it to see a
        ''' failure.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPersonAsync(ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByControlPersonResponse)
            ' A new request per call means several calls started before any of them completes
            ' never share message state.
            Dim inValue As GetAmlaTaxPayerByControlPersonRequest = New GetAmlaTaxPayerByControlPersonRequest
            inValue.v_sControlPerson = v_sControlPerson
            ' The interface cast is needed for the reason given in the synchronous wrapper: the
            ' public member with this name takes a String, so the request can only reach the
            ' prefixed implementation through ISDFTranService.
            Return CType(Me,ISDFTranService).GetAmlaTaxPayerByControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract form of UpdateAddress. The response type exists only to satisfy the message
        ''' contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAddress(ByVal request As UpdateAddressRequest) As UpdateAddressResponse Implements ISDFTranService.UpdateAddress
            ' The caller must have set v_DT on the request before this runs; it is forwarded as
            ' is, and the empty response object is returned rather than dropped as the Sub wrapper
            ' below does.
            Return MyBase.Channel.UpdateAddress(request)
        End Function
        
        ''' <summary>
        ''' UpdateResponse carries no data, so it is dropped. A failed update reaches the caller
        ''' only as an exception from the channel, never as a return value.
        ''' </summary>
        Public Sub UpdateAddress(ByVal v_DT As dsSDFTran.aaAAAAddressSdfDataTable)
            ' Building the request locally keeps two concurrent UpdateAddress calls on one client
            ' from sharing a message.
            Dim inValue As UpdateAddressRequest = New UpdateAddressRequest
            inValue.v_DT = v_DT
            ' To see what the service stored, read it back with GetAddressByFundCode, which
            ' returns the same aaAAAAddressSdfDataTable type; this Sub itself reports nothing but
            ' an exception on failure.
            CType(Me,ISDFTranService).UpdateAddress(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of the UpdateAddress contract member. The channel's task is passed back
        ''' untouched, so the caller has to await or otherwise observe it to learn whether the
        ''' update failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAddressAsync(ByVal request As UpdateAddressRequest) As System.Threading.Tasks.Task(Of UpdateAddressResponse) Implements ISDFTranService.UpdateAddressAsync
            Return MyBase.Channel.UpdateAddressAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with an empty response; its only use is to observe completion or
        ''' failure of the update.
        ''' </summary>
        Public Function UpdateAddressAsync(ByVal v_DT As dsSDFTran.aaAAAAddressSdfDataTable) As System.Threading.Tasks.Task(Of UpdateAddressResponse)
            Dim inValue As UpdateAddressRequest = New UpdateAddressRequest
            inValue.v_DT = v_DT
            ' Because the task is returned without Await, this method returns as soon as the
            ' channel hands the task back; the update may still be in flight when the caller
            ' regains control.
            Return CType(Me,ISDFTranService).UpdateAddressAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the fund-code address lookup. The request's v_Code is the only key
        ''' it carries, and whatever the caller put there is sent without a check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAddressByFundCode(ByVal request As GetAddressByFundCodeRequest) As GetAddressByFundCodeResponse Implements ISDFTranService.GetAddressByFundCode
            Return MyBase.Channel.GetAddressByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that UpdateAddress accepts, so a table read here can be
        ''' edited and passed back to UpdateAddress.
        ''' </summary>
        Public Function GetAddressByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As GetAddressByFundCodeRequest = New GetAddressByFundCodeRequest
            inValue.v_Code = v_Code
            ' The cast runs the prefixed member above, so anything added to that member also
            ' applies to this wrapper and to every caller that goes through it.
            Dim retVal As GetAddressByFundCodeResponse = CType(Me,ISDFTranService).GetAddressByFundCode(inValue)
            ' The table is returned as received; a table read here can be edited and handed
            ' straight to UpdateAddress because both use aaAAAAddressSdfDataTable.
            Return retVal.GetAddressByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAddressByFundCode; the task yields the whole
        ''' GetAddressByFundCodeResponse, not the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAddressByFundCodeAsync(ByVal request As GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAddressByFundCodeResponse) Implements ISDFTranService.GetAddressByFundCodeAsync
            Return MyBase.Channel.GetAddressByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the fund-code address lookup. Unlike the synchronous wrapper it does
        ''' not unwrap the table: after the task completes, read GetAddressByFundCodeResult from the
        ''' response.
        ''' </summary>
        Public Function GetAddressByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of GetAddressByFundCodeResponse)
            Dim inValue As GetAddressByFundCodeRequest = New GetAddressByFundCodeRequest
            inValue.v_Code = v_Code
            ' The prefixed asynchronous member is reached only through the interface, as in the
            ' other wrappers of this operation.
            Return CType(Me,ISDFTranService).GetAddressByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This contract member keeps its plain name because the overload below takes two Strings,
        ''' not the request type. Both forms are public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipal(ByVal request As GetAddressByFundCodeAndPrincipalRequest) As GetAddressByFundCodeAndPrincipalResponse Implements ISDFTranService.GetAddressByFundCodeAndPrincipal
            ' This member is not prefixed, so it is an ordinary public overload:
            ' Me.GetAddressByFundCodeAndPrincipal(request) resolves to it directly, without the
            ' interface cast the wrappers use.
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Same lookup as GetAddressByFundCode, narrowed by v_Principal; the result is the same
        ''' address table type.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As GetAddressByFundCodeAndPrincipalRequest = New GetAddressByFundCodeAndPrincipalRequest
            ' v_Code and v_Principal are set independently; passing Nothing for v_Principal sends
            ' Nothing for that field rather than falling back to the fund-only lookup.
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            ' Here the interface cast is not needed to pick the overload, because the
            ' request-typed member is public under the same name, but it still ends at that member
            ' and therefore at the channel.
            Dim retVal As GetAddressByFundCodeAndPrincipalResponse = CType(Me,ISDFTranService).GetAddressByFundCodeAndPrincipal(inValue)
            ' The address table comes back as received, in the same type UpdateAddress accepts.
            Return retVal.GetAddressByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Message-level task form. Like its synchronous counterpart it keeps the plain name, so it
        ''' and the String-pair overload below are told apart only by their parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAddressByFundCodeAndPrincipalResponse) Implements ISDFTranService.GetAddressByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds a fresh request for every call. The request is never reused across calls, so
        ''' concurrent calls on this client do not share message state.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of GetAddressByFundCodeAndPrincipalResponse)
            Dim inValue As GetAddressByFundCodeAndPrincipalRequest = New GetAddressByFundCodeAndPrincipalRequest
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            ' The cast ends at the request-typed overload above, which returns the channel's task
            ' without awaiting it; read GetAddressByFundCodeAndPrincipalResult once that task
            ' completes.
            Return CType(Me,ISDFTranService).GetAddressByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract form of the cash wizard. It keeps its plain name because the wrapper below has
        ''' a different parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizard(ByVal request As AddCshStockSecurityWizardRequest) As AddCshStockSecurityWizardResponse Implements ISDFTranService.AddCshStockSecurityWizard
            ' The message-level form returns the whole AddCshStockSecurityWizardResponse; the
            ' Boolean outcome sits in its AddCshStockSecurityWizardResult.
            Return MyBase.Channel.AddCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's own Boolean outcome unchanged. A False result is a normal reply,
        ''' not an exception, so callers must check it.
        ''' </summary>
        Public Function AddCshStockSecurityWizard(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            ' A new request per call; DTCsh and DTSec are placed on it side by side and go out
            ' together.
            Dim inValue As AddCshStockSecurityWizardRequest = New AddCshStockSecurityWizardRequest
            inValue.DTCsh = DTCsh
            inValue.DTSec = DTSec
            ' Both tables reach the service in this one call; there is no separate call here for
            ' either table, so either both are sent or, if this throws, neither reply is seen.
            Dim retVal As AddCshStockSecurityWizardResponse = CType(Me,ISDFTranService).AddCshStockSecurityWizard(inValue)
            ' Worked case: if the reply holds AddCshStockSecurityWizardResult = False, this
            ' returns False with no exception, so a call site that ignores the value carries on as
            ' if the add had succeeded.
            Return retVal.AddCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the cash wizard; the caller builds the request and receives
        ''' the channel's task for the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizardAsync(ByVal request As AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddCshStockSecurityWizardResponse) Implements ISDFTranService.AddCshStockSecurityWizardAsync
            Return MyBase.Channel.AddCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Both tables go out in one message. The task yields the response, whose
        ''' AddCshStockSecurityWizardResult holds the Boolean outcome.
        ''' </summary>
        Public Function AddCshStockSecurityWizardAsync(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of AddCshStockSecurityWizardResponse)
            Dim inValue As AddCshStockSecurityWizardRequest = New AddCshStockSecurityWizardRequest
            inValue.DTCsh = DTCsh
            inValue.DTSec = DTSec
            ' Returned without Await. After awaiting, read AddCshStockSecurityWizardResult; a
            ' False outcome arrives as a completed task, not a faulted one.
            Return CType(Me,ISDFTranService).AddCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract form of the bond wizard. The request carries three tables and three scalar
        ''' values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizard(ByVal request As AddBndStockSecurityWizardRequest) As AddBndStockSecurityWizardResponse Implements ISDFTranService.AddBndStockSecurityWizard
            ' The caller's request must already carry all six fields; this member forwards it to
            ' the channel unchanged and returns the full response.
            Return MyBase.Channel.AddBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' All six values travel in one request, and each must be set on inValue before the call,
        ''' because the message is built from inValue at that point. EffectMaturity is a Date value
        ''' type, so a caller passing Nothing sends Date.MinValue rather than omitting the field.
        ''' </summary>
        Public Function AddBndStockSecurityWizard(ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As Boolean
            ' The six assignments that follow fill one request, which is what lets three tables
            ' and three scalars reach the service as a single message.
            Dim inValue As AddBndStockSecurityWizardRequest = New AddBndStockSecurityWizardRequest
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            inValue.DTRating = DTRating
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            ' v_qRadioIndex is an Integer, so it is always present; a value of 2 goes out as 2,
            ' and no range check is made on this side.
            inValue.v_qRadioIndex = v_qRadioIndex
            ' The request-typed member keeps the plain name AddBndStockSecurityWizard, so the cast
            ' is not required for overload resolution here; it still ends at that member.
            Dim retVal As AddBndStockSecurityWizardResponse = CType(Me,ISDFTranService).AddBndStockSecurityWizard(inValue)
            ' The Boolean is the service's own result; False comes back as a normal value, exactly
            ' as in the cash wizard.
            Return retVal.AddBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the bond wizard. Callers using it must fill every field of
        ''' the request themselves, including EffectMaturity and v_qRadioIndex.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizardAsync(ByVal request As AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddBndStockSecurityWizardResponse) Implements ISDFTranService.AddBndStockSecurityWizardAsync
            Return MyBase.Channel.AddBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Same fields as the synchronous bond wizard. EffectMaturity and v_qRadioIndex are value
        ''' types, so both are always present in the message.
        ''' </summary>
        Public Function AddBndStockSecurityWizardAsync(ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As System.Threading.Tasks.Task(Of AddBndStockSecurityWizardResponse)
            Dim inValue As AddBndStockSecurityWizardRequest = New AddBndStockSecurityWizardRequest
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            inValue.DTRating = DTRating
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qRadioIndex = v_qRadioIndex
            ' As with the other wizard task forms, the Boolean outcome is read from
            ' AddBndStockSecurityWizardResult once the task has finished; the wrapper does not
            ' unwrap it.
            Return CType(Me,ISDFTranService).AddBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level equity wizard. The request has the same shape as the cash wizard's: one
        ''' asset-specific table plus the common security table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizard(ByVal request As AddEqtStockSecurityWizardRequest) As AddEqtStockSecurityWizardResponse Implements ISDFTranService.AddEqtStockSecurityWizard
            Return MyBase.Channel.AddEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Equity counterpart of the cash wizard. DTSec has the same security table type used by
        ''' every Add...StockSecurityWizard.
        ''' </summary>
        Public Function AddEqtStockSecurityWizard(ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            ' A fresh request per call, filled with the equity table and the common security
            ' table.
            Dim inValue As AddEqtStockSecurityWizardRequest = New AddEqtStockSecurityWizardRequest
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            ' DTEqt and DTSec reach the service in the same message; the cast is not needed for
            ' overload choice because the request-typed member is public under this name.
            Dim retVal As AddEqtStockSecurityWizardResponse = CType(Me,ISDFTranService).AddEqtStockSecurityWizard(inValue)
            ' The Boolean outcome is returned unchanged; callers must test it, since False does
            ' not throw.
            Return retVal.AddEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the equity wizard; it returns the channel's task for the
        ''' whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizardAsync(ByVal request As AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddEqtStockSecurityWizardResponse) Implements ISDFTranService.AddEqtStockSecurityWizardAsync
            Return MyBase.Channel.AddEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the equity wizard. The Boolean sits inside the response, so an awaited
        ''' False is a normal completion, not a faulted task.
        ''' </summary>
        Public Function AddEqtStockSecurityWizardAsync(ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of AddEqtStockSecurityWizardResponse)
            Dim inValue As AddEqtStockSecurityWizardRequest = New AddEqtStockSecurityWizardRequest
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            Return CType(Me,ISDFTranService).AddEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the wizard whose asset table comes from dsProProFo; it forwards
        ''' the caller's request as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizard(ByVal request As AddProStockSecurityWizardRequest) As AddProStockSecurityWizardResponse Implements ISDFTranService.AddProStockSecurityWizard
            Return MyBase.Channel.AddProStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTPro comes from dsProProFo, not from a dsSDF dataset like the other asset classes.
        ''' </summary>
        Public Function AddProStockSecurityWizard(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            ' The two tables come from different datasets, dsProProFo and dsSDFTran, yet they
            ' travel in the one request built here.
            Dim inValue As AddProStockSecurityWizardRequest = New AddProStockSecurityWizardRequest
            inValue.DTPro = DTPro
            inValue.DTSec = DTSec
            ' The cast lands on the plain-named request overload above, which hands the request to
            ' the channel.
            Dim retVal As AddProStockSecurityWizardResponse = CType(Me,ISDFTranService).AddProStockSecurityWizard(inValue)
            ' The service's Boolean is returned as is; False is a reply, not an error.
            Return retVal.AddProStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of AddProStockSecurityWizard; the task yields the whole
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizardAsync(ByVal request As AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddProStockSecurityWizardResponse) Implements ISDFTranService.AddProStockSecurityWizardAsync
            Return MyBase.Channel.AddProStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper of AddProStockSecurityWizard; read AddProStockSecurityWizardResult from the
        ''' completed response to get the Boolean.
        ''' </summary>
        Public Function AddProStockSecurityWizardAsync(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of AddProStockSecurityWizardResponse)
            Dim inValue As AddProStockSecurityWizardRequest = New AddProStockSecurityWizardRequest
            inValue.DTPro = DTPro
            inValue.DTSec = DTSec
            Return CType(Me,ISDFTranService).AddProStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level derivative wizard; it forwards the caller's request to the channel and
        ''' returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizard(ByVal request As AddDerStockSecurityWizardRequest) As AddDerStockSecurityWizardResponse Implements ISDFTranService.AddDerStockSecurityWizard
            Return MyBase.Channel.AddDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Derivative counterpart of the cash wizard, with the same Boolean contract: False is a
        ''' reply, not a failure.
        ''' </summary>
        Public Function AddDerStockSecurityWizard(ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            ' New request per call, carrying the derivative table and the common security table
            ' together.
            Dim inValue As AddDerStockSecurityWizardRequest = New AddDerStockSecurityWizardRequest
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            ' As in the other Add wizards, the cast reaches the plain-named request overload
            ' above.
            Dim retVal As AddDerStockSecurityWizardResponse = CType(Me,ISDFTranService).AddDerStockSecurityWizard(inValue)
            ' The Boolean is returned unchanged from AddDerStockSecurityWizardResult.
            Return retVal.AddDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the derivative wizard; it returns the channel's task without
        ''' awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizardAsync(ByVal request As AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddDerStockSecurityWizardResponse) Implements ISDFTranService.AddDerStockSecurityWizardAsync
            Return MyBase.Channel.AddDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the derivative wizard; the outcome is AddDerStockSecurityWizardResult
        ''' on the completed response.
        ''' </summary>
        Public Function AddDerStockSecurityWizardAsync(ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of AddDerStockSecurityWizardResponse)
            Dim inValue As AddDerStockSecurityWizardRequest = New AddDerStockSecurityWizardRequest
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            Return CType(Me,ISDFTranService).AddDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the cash duplicate wizard. Its request carries four tables, two
        ''' more than the matching Add form: DTRpt and DTLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizard(ByVal request As DupCshStockSecurityWizardRequest) As DupCshStockSecurityWizardResponse Implements ISDFTranService.DupCshStockSecurityWizard
            Return MyBase.Channel.DupCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Unlike AddCshStockSecurityWizard, DTSec comes first here. The tables are of different
        ''' typed DataTable classes, so a swapped argument shows up as a type mismatch, not as a
        ''' silently wrong table.
        ''' </summary>
        Public Function DupCshStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            ' The four tables are set on one new request and go out in a single call.
            Dim inValue As DupCshStockSecurityWizardRequest = New DupCshStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' The fields are assigned in parameter order, but the message does not depend on that
            ' order; any order of these assignments sends the same request.
            Dim retVal As DupCshStockSecurityWizardResponse = CType(Me,ISDFTranService).DupCshStockSecurityWizard(inValue)
            ' The Boolean result is returned unchanged; False is a normal reply here as in every
            ' Add and Dup wizard.
            Return retVal.DupCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the cash duplicate wizard.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizardAsync(ByVal request As DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupCshStockSecurityWizardResponse) Implements ISDFTranService.DupCshStockSecurityWizardAsync
            Return MyBase.Channel.DupCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the cash duplicate wizard. Its argument order matches the synchronous
        ''' wrapper, with DTSec first and DTLimit last.
        ''' </summary>
        Public Function DupCshStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of DupCshStockSecurityWizardResponse)
            Dim inValue As DupCshStockSecurityWizardRequest = New DupCshStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' The task is returned unawaited; DupCshStockSecurityWizardResult on the completed
            ' response holds the outcome.
            Return CType(Me,ISDFTranService).DupCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level bond duplicate wizard; its request carries five tables, the most of any
        ''' operation on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizard(ByVal request As DupBndStockSecurityWizardRequest) As DupBndStockSecurityWizardResponse Implements ISDFTranService.DupBndStockSecurityWizard
            Return MyBase.Channel.DupBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The bond duplicate adds DTSecRating after the two tables shared by every
        ''' Dup...StockSecurityWizard (DTRpt and DTLimit). It uses the rating table type that
        ''' AddBndStockSecurityWizard takes as DTRating.
        ''' </summary>
        Public Function DupBndStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean
            ' One request holds all five tables, so the bond duplicate is sent as a single
            ' message.
            Dim inValue As DupBndStockSecurityWizardRequest = New DupBndStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            inValue.DTSecRating = DTSecRating
            ' The cast reaches the plain-named request overload above, which forwards to the
            ' channel.
            Dim retVal As DupBndStockSecurityWizardResponse = CType(Me,ISDFTranService).DupBndStockSecurityWizard(inValue)
            ' DupBndStockSecurityWizardResult is returned as received; test it, since False does
            ' not throw.
            Return retVal.DupBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the bond duplicate wizard.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizardAsync(ByVal request As DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupBndStockSecurityWizardResponse) Implements ISDFTranService.DupBndStockSecurityWizardAsync
            Return MyBase.Channel.DupBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' The five fields are set in the same order as in the synchronous form. The message is
        ''' built only when the call below runs.
        ''' </summary>
        Public Function DupBndStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As System.Threading.Tasks.Task(Of DupBndStockSecurityWizardResponse)
            Dim inValue As DupBndStockSecurityWizardRequest = New DupBndStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            inValue.DTSecRating = DTSecRating
            ' The returned task carries DupBndStockSecurityWizardResult inside the response; a
            ' False there is a completed task, not a fault.
            Return CType(Me,ISDFTranService).DupBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level equity duplicate wizard; it forwards the caller's four-table request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizard(ByVal request As DupEqtStockSecurityWizardRequest) As DupEqtStockSecurityWizardResponse Implements ISDFTranService.DupEqtStockSecurityWizard
            Return MyBase.Channel.DupEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same four-table shape as the cash and derivative duplicates, with DTEqt in the
        ''' asset-specific slot.
        ''' </summary>
        Public Function DupEqtStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            ' New request per call with the four equity-duplicate tables.
            Dim inValue As DupEqtStockSecurityWizardRequest = New DupEqtStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' The request-typed overload keeps the plain name, so the cast only makes the route to
            ' it explicit.
            Dim retVal As DupEqtStockSecurityWizardResponse = CType(Me,ISDFTranService).DupEqtStockSecurityWizard(inValue)
            ' The Boolean outcome is passed back unchanged.
            Return retVal.DupEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the equity duplicate wizard.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizardAsync(ByVal request As DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupEqtStockSecurityWizardResponse) Implements ISDFTranService.DupEqtStockSecurityWizardAsync
            Return MyBase.Channel.DupEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the equity duplicate wizard; the argument order is DTSec, DTEqt, DTRpt,
        ''' DTLimit, as in the synchronous wrapper.
        ''' </summary>
        Public Function DupEqtStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of DupEqtStockSecurityWizardResponse)
            Dim inValue As DupEqtStockSecurityWizardRequest = New DupEqtStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,ISDFTranService).DupEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level derivative duplicate wizard; it forwards the request to the channel as
        ''' built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizard(ByVal request As DupDerStockSecurityWizardRequest) As DupDerStockSecurityWizardResponse Implements ISDFTranService.DupDerStockSecurityWizard
            Return MyBase.Channel.DupDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same four-table shape as the cash duplicate, with DTDer in the asset-specific slot.
        ''' </summary>
        Public Function DupDerStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            ' New request per call holding the four derivative-duplicate tables.
            Dim inValue As DupDerStockSecurityWizardRequest = New DupDerStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' The cast ends at the plain-named request overload, which calls the channel.
            Dim retVal As DupDerStockSecurityWizardResponse = CType(Me,ISDFTranService).DupDerStockSecurityWizard(inValue)
            ' The service's Boolean is returned as is.
            Return retVal.DupDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the derivative duplicate wizard.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizardAsync(ByVal request As DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupDerStockSecurityWizardResponse) Implements ISDFTranService.DupDerStockSecurityWizardAsync
            Return MyBase.Channel.DupDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the derivative duplicate wizard; read DupDerStockSecurityWizardResult
        ''' once the task completes.
        ''' </summary>
        Public Function DupDerStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of DupDerStockSecurityWizardResponse)
            Dim inValue As DupDerStockSecurityWizardRequest = New DupDerStockSecurityWizardRequest
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,ISDFTranService).DupDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the bond lookup contract under a prefixed name; it can be reached by this
        ''' name or through ISDFTranService, while the plain name belongs to the String wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse Implements ISDFTranService.GetBndSecurityByStockCode
            Return MyBase.Channel.GetBndSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the bond-specific table from dsSDFBond. For the common security record, use
        ''' GetSecurityByStockCode.
        ''' </summary>
        Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable
            ' A fresh request carries only the stock code.
            Dim inValue As GetBndSecurityByStockCodeRequest = New GetBndSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            ' The cast is required here, as in GetAmlaTaxPayerByControlPerson, because the only
            ' public member named GetBndSecurityByStockCode takes a String.
            Dim retVal As GetBndSecurityByStockCodeResponse = CType(Me,ISDFTranService).GetBndSecurityByStockCode(inValue)
            ' Returns the dsSDFBond table as received, the same type AddBndStockSecurityWizard
            ' takes as DTBnd.
            Return retVal.GetBndSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the bond lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetBndSecurityByStockCodeAsync(ByVal request As GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetBndSecurityByStockCodeResponse) Implements ISDFTranService.GetBndSecurityByStockCodeAsync
            Return MyBase.Channel.GetBndSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the bond lookup; the table is GetBndSecurityByStockCodeResult on the
        ''' completed response.
        ''' </summary>
        Public Function GetBndSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetBndSecurityByStockCodeResponse)
            Dim inValue As GetBndSecurityByStockCodeRequest = New GetBndSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetBndSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of the cash lookup; the plain name is taken by the String
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetCshSecurityByStockCode(ByVal request As GetCshSecurityByStockCodeRequest) As GetCshSecurityByStockCodeResponse Implements ISDFTranService.GetCshSecurityByStockCode
            Return MyBase.Channel.GetCshSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the cash-specific table from dsSDFCash, the same type AddCshStockSecurityWizard
        ''' takes as DTCsh.
        ''' </summary>
        Public Function GetCshSecurityByStockCode(ByVal StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable
            Dim inValue As GetCshSecurityByStockCodeRequest = New GetCshSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            ' The interface cast is the only route from this wrapper to the prefixed member above.
            Dim retVal As GetCshSecurityByStockCodeResponse = CType(Me,ISDFTranService).GetCshSecurityByStockCode(inValue)
            ' The cash table is returned as received and can be passed to
            ' AddCshStockSecurityWizard as DTCsh.
            Return retVal.GetCshSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the cash lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetCshSecurityByStockCodeAsync(ByVal request As GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetCshSecurityByStockCodeResponse) Implements ISDFTranService.GetCshSecurityByStockCodeAsync
            Return MyBase.Channel.GetCshSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the cash lookup; read GetCshSecurityByStockCodeResult from the
        ''' response.
        ''' </summary>
        Public Function GetCshSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetCshSecurityByStockCodeResponse)
            Dim inValue As GetCshSecurityByStockCodeRequest = New GetCshSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetCshSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of the equity lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetEqtSecurityByStockCode(ByVal request As GetEqtSecurityByStockCodeRequest) As GetEqtSecurityByStockCodeResponse Implements ISDFTranService.GetEqtSecurityByStockCode
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the equity-specific table, the same type AddEqtStockSecurityWizard takes as
        ''' DTEqt.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable
            Dim inValue As GetEqtSecurityByStockCodeRequest = New GetEqtSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            ' Cast required: the plain name GetEqtSecurityByStockCode belongs to the String
            ' wrapper.
            Dim retVal As GetEqtSecurityByStockCodeResponse = CType(Me,ISDFTranService).GetEqtSecurityByStockCode(inValue)
            ' The equity table is returned unchanged.
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the equity lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetEqtSecurityByStockCodeAsync(ByVal request As GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetEqtSecurityByStockCodeResponse) Implements ISDFTranService.GetEqtSecurityByStockCodeAsync
            Return MyBase.Channel.GetEqtSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the equity lookup; the table is GetEqtSecurityByStockCodeResult on the
        ''' completed response.
        ''' </summary>
        Public Function GetEqtSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetEqtSecurityByStockCodeResponse)
            Dim inValue As GetEqtSecurityByStockCodeRequest = New GetEqtSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetEqtSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of the derivative lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetDerSecurityByStockCode(ByVal request As GetDerSecurityByStockCodeRequest) As GetDerSecurityByStockCodeResponse Implements ISDFTranService.GetDerSecurityByStockCode
            Return MyBase.Channel.GetDerSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the derivative-specific table, the same type AddDerStockSecurityWizard takes as
        ''' DTDer.
        ''' </summary>
        Public Function GetDerSecurityByStockCode(ByVal StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable
            Dim inValue As GetDerSecurityByStockCodeRequest = New GetDerSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            ' Cast required to reach the prefixed member; a plain call would bind to the String
            ' wrapper.
            Dim retVal As GetDerSecurityByStockCodeResponse = CType(Me,ISDFTranService).GetDerSecurityByStockCode(inValue)
            ' The derivative table is returned as received.
            Return retVal.GetDerSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the derivative lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetDerSecurityByStockCodeAsync(ByVal request As GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetDerSecurityByStockCodeResponse) Implements ISDFTranService.GetDerSecurityByStockCodeAsync
            Return MyBase.Channel.GetDerSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the derivative lookup; read GetDerSecurityByStockCodeResult after
        ''' completion.
        ''' </summary>
        Public Function GetDerSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetDerSecurityByStockCodeResponse)
            Dim inValue As GetDerSecurityByStockCodeRequest = New GetDerSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetDerSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of the dsProProFo lookup. Its key field is v_sStockCode,
        ''' while the other asset lookups use StockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetaaProSecurityPdfByStockCode(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As GetaaProSecurityPdfByStockCodeResponse Implements ISDFTranService.GetaaProSecurityPdfByStockCode
            Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the dsProProFo table, the same type AddProStockSecurityWizard takes as DTPro.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable
            Dim inValue As GetaaProSecurityPdfByStockCodeRequest = New GetaaProSecurityPdfByStockCodeRequest
            inValue.v_sStockCode = v_sStockCode
            ' Cast required to reach the prefixed implementation above.
            Dim retVal As GetaaProSecurityPdfByStockCodeResponse = CType(Me,ISDFTranService).GetaaProSecurityPdfByStockCode(inValue)
            ' The dsProProFo table is returned as received.
            Return retVal.GetaaProSecurityPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the dsProProFo lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetaaProSecurityPdfByStockCodeAsync(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of GetaaProSecurityPdfByStockCodeResponse) Implements ISDFTranService.GetaaProSecurityPdfByStockCodeAsync
            Return MyBase.Channel.GetaaProSecurityPdfByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the dsProProFo lookup; read GetaaProSecurityPdfByStockCodeResult after
        ''' completion.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetaaProSecurityPdfByStockCodeResponse)
            Dim inValue As GetaaProSecurityPdfByStockCodeRequest = New GetaaProSecurityPdfByStockCodeRequest
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,ISDFTranService).GetaaProSecurityPdfByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateStrategy; it returns the empty response instead of
        ''' dropping it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateStrategy(ByVal request As UpdateStrategyRequest) As UpdateStrategyResponse Implements ISDFTranService.UpdateStrategy
            Return MyBase.Channel.UpdateStrategy(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole strategy table. The table type matches what GetStrategySdf and
        ''' GetStrategyByCode return.
        ''' </summary>
        Public Sub UpdateStrategy(ByVal v_DT As dsSDFTran.aaAAAStrategySdfDataTable)
            ' New request per call carrying the whole strategy table.
            Dim inValue As UpdateStrategyRequest = New UpdateStrategyRequest
            inValue.v_DT = v_DT
            ' The response is discarded, so the Sub returns nothing; a failed update is visible
            ' only as an exception.
            CType(Me,ISDFTranService).UpdateStrategy(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateStrategy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateStrategyAsync(ByVal request As UpdateStrategyRequest) As System.Threading.Tasks.Task(Of UpdateStrategyResponse) Implements ISDFTranService.UpdateStrategyAsync
            Return MyBase.Channel.UpdateStrategyAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for UpdateStrategy; the task completes with an empty response and is useful
        ''' only for completion or failure.
        ''' </summary>
        Public Function UpdateStrategyAsync(ByVal v_DT As dsSDFTran.aaAAAStrategySdfDataTable) As System.Threading.Tasks.Task(Of UpdateStrategyResponse)
            Dim inValue As UpdateStrategyRequest = New UpdateStrategyRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateStrategyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request for this operation has no fields, but the contract still needs a request
        ''' object, so the wrapper below creates an empty one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdf(ByVal request As GetStrategySdfRequest) As GetStrategySdfResponse Implements ISDFTranService.GetStrategySdf
            Return MyBase.Channel.GetStrategySdf(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter; whatever the service returns is passed through without trimming.
        ''' </summary>
        Public Function GetStrategySdf() As dsSDFTran.aaAAAStrategySdfDataTable
            Dim inValue As GetStrategySdfRequest = New GetStrategySdfRequest
            ' GetStrategySdf(request) keeps the plain name, so the cast is not needed for overload
            ' choice; it still ends at that member.
            Dim retVal As GetStrategySdfResponse = CType(Me,ISDFTranService).GetStrategySdf(inValue)
            ' The full strategy table comes back unfiltered and can be edited and sent to
            ' UpdateStrategy.
            Return retVal.GetStrategySdfResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetStrategySdf; the caller supplies the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdfAsync(ByVal request As GetStrategySdfRequest) As System.Threading.Tasks.Task(Of GetStrategySdfResponse) Implements ISDFTranService.GetStrategySdfAsync
            Return MyBase.Channel.GetStrategySdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; the result table is GetStrategySdfResult on the
        ''' completed response.
        ''' </summary>
        Public Function GetStrategySdfAsync() As System.Threading.Tasks.Task(Of GetStrategySdfResponse)
            Dim inValue As GetStrategySdfRequest = New GetStrategySdfRequest
            Return CType(Me,ISDFTranService).GetStrategySdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetStrategyByCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetStrategyByCode(ByVal request As GetStrategyByCodeRequest) As GetStrategyByCodeResponse Implements ISDFTranService.GetStrategyByCode
            Return MyBase.Channel.GetStrategyByCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetStrategySdf, filtered by strategy code on the service side.
        ''' </summary>
        Public Function GetStrategyByCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaAAAStrategySdfDataTable
            Dim inValue As GetStrategyByCodeRequest = New GetStrategyByCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            ' Cast required: the only public member named GetStrategyByCode takes a String.
            Dim retVal As GetStrategyByCodeResponse = CType(Me,ISDFTranService).GetStrategyByCode(inValue)
            ' Returned as received; a code with no match yields whatever table the service sends.
            Return retVal.GetStrategyByCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetStrategyByCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetStrategyByCodeAsync(ByVal request As GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyByCodeResponse) Implements ISDFTranService.GetStrategyByCodeAsync
            Return MyBase.Channel.GetStrategyByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for GetStrategyByCode; read GetStrategyByCodeResult from the completed
        ''' response.
        ''' </summary>
        Public Function GetStrategyByCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of GetStrategyByCodeResponse)
            Dim inValue As GetStrategyByCodeRequest = New GetStrategyByCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,ISDFTranService).GetStrategyByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateStrategyStockSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateStrategyStockSdf(ByVal request As UpdateStrategyStockSdfRequest) As UpdateStrategyStockSdfResponse Implements ISDFTranService.UpdateStrategyStockSdf
            Return MyBase.Channel.UpdateStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' Sends the strategy stock table, the same type that GetStrategyStockSdf,
        ''' GetStrategyStockByStrategyCode and GetStrategyStockByStrategyCodeStockCode return.
        ''' </summary>
        Public Sub UpdateStrategyStockSdf(ByVal DT As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            ' The request carries only DT, the whole strategy stock table.
            Dim inValue As UpdateStrategyStockSdfRequest = New UpdateStrategyStockSdfRequest
            inValue.DT = DT
            ' The response is dropped; success is signalled only by returning without an
            ' exception.
            CType(Me,ISDFTranService).UpdateStrategyStockSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateStrategyStockSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateStrategyStockSdfAsync(ByVal request As UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of UpdateStrategyStockSdfResponse) Implements ISDFTranService.UpdateStrategyStockSdfAsync
            Return MyBase.Channel.UpdateStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; its empty response serves only to observe completion or failure.
        ''' </summary>
        Public Function UpdateStrategyStockSdfAsync(ByVal DT As dsSDFTran.aaAAAStrategyStockSdfDataTable) As System.Threading.Tasks.Task(Of UpdateStrategyStockSdfResponse)
            Dim inValue As UpdateStrategyStockSdfRequest = New UpdateStrategyStockSdfRequest
            inValue.DT = DT
            Return CType(Me,ISDFTranService).UpdateStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetStrategyStockSdf. It keeps the plain name; it and the
        ''' parameterless wrapper are told apart by parameter count.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdf(ByVal request As GetStrategyStockSdfRequest) As GetStrategyStockSdfResponse Implements ISDFTranService.GetStrategyStockSdf
            Return MyBase.Channel.GetStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of every strategy stock row; the empty request is still required by
        ''' the contract.
        ''' </summary>
        Public Function GetStrategyStockSdf() As dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As GetStrategyStockSdfRequest = New GetStrategyStockSdfRequest
            ' The cast is not needed for overload choice here, since the request-typed member is
            ' public under this name.
            Dim retVal As GetStrategyStockSdfResponse = CType(Me,ISDFTranService).GetStrategyStockSdf(inValue)
            ' Every row the service returns is passed through without trimming.
            Return retVal.GetStrategyStockSdfResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetStrategyStockSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdfAsync(ByVal request As GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of GetStrategyStockSdfResponse) Implements ISDFTranService.GetStrategyStockSdfAsync
            Return MyBase.Channel.GetStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; the result is GetStrategyStockSdfResult on the completed
        ''' response.
        ''' </summary>
        Public Function GetStrategyStockSdfAsync() As System.Threading.Tasks.Task(Of GetStrategyStockSdfResponse)
            Dim inValue As GetStrategyStockSdfRequest = New GetStrategyStockSdfRequest
            Return CType(Me,ISDFTranService).GetStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of the single-code strategy stock lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetStrategyStockByStrategyCode(ByVal request As GetStrategyStockByStrategyCodeRequest) As GetStrategyStockByStrategyCodeResponse Implements ISDFTranService.GetStrategyStockByStrategyCode
            Return MyBase.Channel.GetStrategyStockByStrategyCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the strategy stock rows for one strategy code, in the table type
        ''' UpdateStrategyStockSdf accepts, so rows read here can be edited and sent back.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As GetStrategyStockByStrategyCodeRequest = New GetStrategyStockByStrategyCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            ' Cast required: the plain name belongs to this String wrapper.
            Dim retVal As GetStrategyStockByStrategyCodeResponse = CType(Me,ISDFTranService).GetStrategyStockByStrategyCode(inValue)
            Return retVal.GetStrategyStockByStrategyCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of the single-code strategy stock lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetStrategyStockByStrategyCodeAsync(ByVal request As GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeResponse) Implements ISDFTranService.GetStrategyStockByStrategyCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetStrategyStockByStrategyCodeResult after completion.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeResponse)
            Dim inValue As GetStrategyStockByStrategyCodeRequest = New GetStrategyStockByStrategyCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,ISDFTranService).GetStrategyStockByStrategyCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the two-code strategy stock lookup; it keeps the plain name
        ''' because its wrapper takes two Strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal request As GetStrategyStockByStrategyCodeStockCodeRequest) As GetStrategyStockByStrategyCodeStockCodeResponse Implements ISDFTranService.GetStrategyStockByStrategyCodeStockCode
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCode(request)
        End Function
        
        ''' <summary>
        ''' Both codes are sent unchanged, and the reply uses the same table type as the single-code
        ''' lookup.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As GetStrategyStockByStrategyCodeStockCodeRequest = New GetStrategyStockByStrategyCodeStockCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            ' The cast ends at the plain-named request overload above.
            Dim retVal As GetStrategyStockByStrategyCodeStockCodeResponse = CType(Me,ISDFTranService).GetStrategyStockByStrategyCodeStockCode(inValue)
            ' The table comes back as received, with no filtering on this side.
            Return retVal.GetStrategyStockByStrategyCodeStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the two-code lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeStockCodeResponse) Implements ISDFTranService.GetStrategyStockByStrategyCodeStockCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for the two-code lookup; the arguments keep the order strategy code, then
        ''' stock code.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeStockCodeResponse)
            Dim inValue As GetStrategyStockByStrategyCodeStockCodeRequest = New GetStrategyStockByStrategyCodeStockCodeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,ISDFTranService).GetStrategyStockByStrategyCodeStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the strategy and exchange lookup; it returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal request As GetStrategyStockByStrategyCodeExchangeRequest) As GetStrategyStockByStrategyCodeExchangeResponse Implements ISDFTranService.GetStrategyStockByStrategyCodeExchange
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchange(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable, not the plain strategy
        ''' stock table, so the result cannot be passed to UpdateStrategyStockSdf as it stands.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable
            ' New request with strategy code and exchange; the exchange value is sent as given.
            Dim inValue As GetStrategyStockByStrategyCodeExchangeRequest = New GetStrategyStockByStrategyCodeExchangeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sExchange = v_sExchange
            ' The request-typed overload is public under this name, so the cast only makes the
            ' route explicit.
            Dim retVal As GetStrategyStockByStrategyCodeExchangeResponse = CType(Me,ISDFTranService).GetStrategyStockByStrategyCodeExchange(inValue)
            ' The select-by-exchange table type is returned as received.
            Return retVal.GetStrategyStockByStrategyCodeExchangeResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the strategy and exchange lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeExchangeResponse) Implements ISDFTranService.GetStrategyStockByStrategyCodeExchangeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchangeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetStrategyStockByStrategyCodeExchangeResult after completion.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeExchangeResponse)
            Dim inValue As GetStrategyStockByStrategyCodeExchangeRequest = New GetStrategyStockByStrategyCodeExchangeRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sExchange = v_sExchange
            Return CType(Me,ISDFTranService).GetStrategyStockByStrategyCodeExchangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetStrategyPercentage; the Double is inside the returned response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentage(ByVal request As GetStrategyPercentageRequest) As GetStrategyPercentageResponse Implements ISDFTranService.GetStrategyPercentage
            Return MyBase.Channel.GetStrategyPercentage(request)
        End Function
        
        ''' <summary>
        ''' The Double comes straight from the response. No rounding or scaling is applied here.
        ''' </summary>
        Public Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
            ' New request carrying both codes.
            Dim inValue As GetStrategyPercentageRequest = New GetStrategyPercentageRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            ' The cast reaches the plain-named request overload above.
            Dim retVal As GetStrategyPercentageResponse = CType(Me,ISDFTranService).GetStrategyPercentage(inValue)
            ' Worked case: a reply of 12.5 is returned as 12.5, not 0.125; whatever scale the
            ' service uses passes straight through.
            Return retVal.GetStrategyPercentageResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetStrategyPercentage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentageAsync(ByVal request As GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of GetStrategyPercentageResponse) Implements ISDFTranService.GetStrategyPercentageAsync
            Return MyBase.Channel.GetStrategyPercentageAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response; read GetStrategyPercentageResult for the Double.
        ''' </summary>
        Public Function GetStrategyPercentageAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetStrategyPercentageResponse)
            Dim inValue As GetStrategyPercentageRequest = New GetStrategyPercentageRequest
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            ' Returned without Await; the Double is GetStrategyPercentageResult on the completed
            ' response.
            Return CType(Me,ISDFTranService).GetStrategyPercentageAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundByShadowFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByShadowFlag(ByVal request As GetFundByShadowFlagRequest) As GetFundByShadowFlagResponse Implements ISDFTranService.GetFundByShadowFlag
            Return MyBase.Channel.GetFundByShadowFlag(request)
        End Function
        
        ''' <summary>
        ''' iShadowFlag is an Integer value type and is always sent; no value is rejected on this
        ''' side.
        ''' </summary>
        Public Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As dsSDFTran.aaAAAFundSdfDataTable
            ' The Integer argument is copied into the request; a call with 0 sends 0.
            Dim inValue As GetFundByShadowFlagRequest = New GetFundByShadowFlagRequest
            inValue.iShadowFlag = iShadowFlag
            ' Cast required: the only public member named GetFundByShadowFlag takes an Integer.
            Dim retVal As GetFundByShadowFlagResponse = CType(Me,ISDFTranService).GetFundByShadowFlag(inValue)
            ' The fund table is returned as received, in the type UpdateFund accepts.
            Return retVal.GetFundByShadowFlagResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundByShadowFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByShadowFlagAsync(ByVal request As GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of GetFundByShadowFlagResponse) Implements ISDFTranService.GetFundByShadowFlagAsync
            Return MyBase.Channel.GetFundByShadowFlagAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundByShadowFlagResult after completion.
        ''' </summary>
        Public Function GetFundByShadowFlagAsync(ByVal iShadowFlag As Integer) As System.Threading.Tasks.Task(Of GetFundByShadowFlagResponse)
            Dim inValue As GetFundByShadowFlagRequest = New GetFundByShadowFlagRequest
            inValue.iShadowFlag = iShadowFlag
            Return CType(Me,ISDFTranService).GetFundByShadowFlagAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundListLookUp; the caller sets all four filters on the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUp(ByVal request As GetFundListLookUpRequest) As GetFundListLookUpResponse Implements ISDFTranService.GetFundListLookUp
            Return MyBase.Channel.GetFundListLookUp(request)
        End Function
        
        ''' <summary>
        ''' All four filters are value types and are always sent together; none of them is optional
        ''' on this side.
        ''' </summary>
        Public Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As dsSDFTran.aaAAAFundSdfLookUpDataTable
            ' Worked case: GetFundListLookUp(True, False, 2, 3) fills v_bAllActive True,
            ' v_bFundCycle False, v_iUTFlag 2 and v_iFundCycle 3, all in one request.
            Dim inValue As GetFundListLookUpRequest = New GetFundListLookUpRequest
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            ' The cast is not needed for overload choice; the request-typed member is public under
            ' this name.
            Dim retVal As GetFundListLookUpResponse = CType(Me,ISDFTranService).GetFundListLookUp(inValue)
            ' The lookup table is returned unchanged.
            Return retVal.GetFundListLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundListLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUpAsync(ByVal request As GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of GetFundListLookUpResponse) Implements ISDFTranService.GetFundListLookUpAsync
            Return MyBase.Channel.GetFundListLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with the same four filters in the same order as the synchronous wrapper.
        ''' </summary>
        Public Function GetFundListLookUpAsync(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As System.Threading.Tasks.Task(Of GetFundListLookUpResponse)
            Dim inValue As GetFundListLookUpRequest = New GetFundListLookUpRequest
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Return CType(Me,ISDFTranService).GetFundListLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundByCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByCode(ByVal request As GetFundByCodeRequest) As GetFundByCodeResponse Implements ISDFTranService.GetFundByCode
            Return MyBase.Channel.GetFundByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same fund table type that UpdateFund accepts.
        ''' </summary>
        Public Function GetFundByCode(ByVal Code As String) As dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As GetFundByCodeRequest = New GetFundByCodeRequest
            inValue.Code = Code
            ' Cast required: the plain name GetFundByCode belongs to the String wrapper.
            Dim retVal As GetFundByCodeResponse = CType(Me,ISDFTranService).GetFundByCode(inValue)
            ' Returned as received; the table can be edited and sent back through UpdateFund.
            Return retVal.GetFundByCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundByCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByCodeAsync(ByVal request As GetFundByCodeRequest) As System.Threading.Tasks.Task(Of GetFundByCodeResponse) Implements ISDFTranService.GetFundByCodeAsync
            Return MyBase.Channel.GetFundByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundByCodeResult after completion.
        ''' </summary>
        Public Function GetFundByCodeAsync(ByVal Code As String) As System.Threading.Tasks.Task(Of GetFundByCodeResponse)
            Dim inValue As GetFundByCodeRequest = New GetFundByCodeRequest
            inValue.Code = Code
            Return CType(Me,ISDFTranService).GetFundByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundByFundPrefix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByFundPrefix(ByVal request As GetFundByFundPrefixRequest) As GetFundByFundPrefixResponse Implements ISDFTranService.GetFundByFundPrefix
            Return MyBase.Channel.GetFundByFundPrefix(request)
        End Function
        
        ''' <summary>
        ''' FundPrefix is sent as given; any matching rule is applied by the service.
        ''' </summary>
        Public Function GetFundByFundPrefix(ByVal FundPrefix As String) As dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As GetFundByFundPrefixRequest = New GetFundByFundPrefixRequest
            inValue.FundPrefix = FundPrefix
            ' Cast required to reach the prefixed implementation.
            Dim retVal As GetFundByFundPrefixResponse = CType(Me,ISDFTranService).GetFundByFundPrefix(inValue)
            ' The fund table is returned without filtering on this side.
            Return retVal.GetFundByFundPrefixResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundByFundPrefix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByFundPrefixAsync(ByVal request As GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of GetFundByFundPrefixResponse) Implements ISDFTranService.GetFundByFundPrefixAsync
            Return MyBase.Channel.GetFundByFundPrefixAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundByFundPrefixResult after completion.
        ''' </summary>
        Public Function GetFundByFundPrefixAsync(ByVal FundPrefix As String) As System.Threading.Tasks.Task(Of GetFundByFundPrefixResponse)
            Dim inValue As GetFundByFundPrefixRequest = New GetFundByFundPrefixRequest
            inValue.FundPrefix = FundPrefix
            Return CType(Me,ISDFTranService).GetFundByFundPrefixAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateFund; it returns the empty response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateFund(ByVal request As UpdateFundRequest) As UpdateFundResponse Implements ISDFTranService.UpdateFund
            Return MyBase.Channel.UpdateFund(request)
        End Function
        
        ''' <summary>
        ''' The fund table is sent whole. The response is empty, so a successful return is the only
        ''' sign the update went through.
        ''' </summary>
        Public Sub UpdateFund(ByVal DT As dsSDFTran.aaAAAFundSdfDataTable)
            ' The request carries only the fund table.
            Dim inValue As UpdateFundRequest = New UpdateFundRequest
            inValue.DT = DT
            ' The empty response is discarded here.
            CType(Me,ISDFTranService).UpdateFund(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateFundAsync(ByVal request As UpdateFundRequest) As System.Threading.Tasks.Task(Of UpdateFundResponse) Implements ISDFTranService.UpdateFundAsync
            Return MyBase.Channel.UpdateFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for UpdateFund; await it to learn whether the update failed.
        ''' </summary>
        Public Function UpdateFundAsync(ByVal DT As dsSDFTran.aaAAAFundSdfDataTable) As System.Threading.Tasks.Task(Of UpdateFundResponse)
            Dim inValue As UpdateFundRequest = New UpdateFundRequest
            inValue.DT = DT
            Return CType(Me,ISDFTranService).UpdateFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundLookUp; it keeps the plain name because the wrapper takes
        ''' two Strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUp(ByVal request As GetFundLookUpRequest) As GetFundLookUpResponse Implements ISDFTranService.GetFundLookUp
            Return MyBase.Channel.GetFundLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is a String, not a number; it is passed through without parsing or range
        ''' checks.
        ''' </summary>
        Public Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As dsSDFTran.paaAAAFundSdfLookUpDataTable
            Dim inValue As GetFundLookUpRequest = New GetFundLookUpRequest
            inValue.v_sFundCode = v_sFundCode
            ' Worked case: a caller passing "50" sends the text "50"; a value such as "abc" is not
            ' rejected here either.
            inValue.v_sSelectTop = v_sSelectTop
            ' The cast ends at the plain-named request overload above.
            Dim retVal As GetFundLookUpResponse = CType(Me,ISDFTranService).GetFundLookUp(inValue)
            ' Returns the lookup table type, which differs from the fund table that UpdateFund
            ' takes.
            Return retVal.GetFundLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUpAsync(ByVal request As GetFundLookUpRequest) As System.Threading.Tasks.Task(Of GetFundLookUpResponse) Implements ISDFTranService.GetFundLookUpAsync
            Return MyBase.Channel.GetFundLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundLookUpResult after completion.
        ''' </summary>
        Public Function GetFundLookUpAsync(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of GetFundLookUpResponse)
            Dim inValue As GetFundLookUpRequest = New GetFundLookUpRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,ISDFTranService).GetFundLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAllFundList; the request has no fields but must still be
        ''' supplied.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundList(ByVal request As GetAllFundListRequest) As GetAllFundListResponse Implements ISDFTranService.GetAllFundList
            Return MyBase.Channel.GetAllFundList(request)
        End Function
        
        ''' <summary>
        ''' Returns paaAAAFundSdfListDataTable, a type distinct from the fund table that UpdateFund
        ''' takes.
        ''' </summary>
        Public Function GetAllFundList() As dsSDFTran.paaAAAFundSdfListDataTable
            ' An empty request is all this operation sends.
            Dim inValue As GetAllFundListRequest = New GetAllFundListRequest
            Dim retVal As GetAllFundListResponse = CType(Me,ISDFTranService).GetAllFundList(inValue)
            ' The list table is returned unfiltered.
            Return retVal.GetAllFundListResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAllFundList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundListAsync(ByVal request As GetAllFundListRequest) As System.Threading.Tasks.Task(Of GetAllFundListResponse) Implements ISDFTranService.GetAllFundListAsync
            Return MyBase.Channel.GetAllFundListAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetAllFundListResult after completion.
        ''' </summary>
        Public Function GetAllFundListAsync() As System.Threading.Tasks.Task(Of GetAllFundListResponse)
            Dim inValue As GetAllFundListRequest = New GetAllFundListRequest
            Return CType(Me,ISDFTranService).GetAllFundListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of DupFund; the Boolean is inside the returned response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFund(ByVal request As DupFundRequest) As DupFundResponse Implements ISDFTranService.DupFund
            Return MyBase.Channel.DupFund(request)
        End Function
        
        ''' <summary>
        ''' All five strings are sent as given. A False result is a service reply, so callers must
        ''' check it rather than rely on an exception.
        ''' </summary>
        Public Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
            ' Worked case: DupFund("F1", "F2", "P", "Name", "Desc") places each string in its
            ' same-named field on this one request; nothing is trimmed or checked.
            Dim inValue As DupFundRequest = New DupFundRequest
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            ' The cast reaches the plain-named request overload above.
            Dim retVal As DupFundResponse = CType(Me,ISDFTranService).DupFund(inValue)
            ' DupFundResult is returned as is.
            Return retVal.DupFundResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of DupFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFundAsync(ByVal request As DupFundRequest) As System.Threading.Tasks.Task(Of DupFundResponse) Implements ISDFTranService.DupFundAsync
            Return MyBase.Channel.DupFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper for DupFund; a False outcome arrives as a completed task, so read
        ''' DupFundResult.
        ''' </summary>
        Public Function DupFundAsync(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As System.Threading.Tasks.Task(Of DupFundResponse)
            Dim inValue As DupFundRequest = New DupFundRequest
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            Return CType(Me,ISDFTranService).DupFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundRptGrpByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundRptGrpByFundCode(ByVal request As GetFundRptGrpByFundCodeRequest) As GetFundRptGrpByFundCodeResponse Implements ISDFTranService.GetFundRptGrpByFundCode
            Return MyBase.Channel.GetFundRptGrpByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAFundGrpAssignSdfDataTable, the same type that GetFundRptGrp and
        ''' GetFundByFundGroup return and UpdateFundGroup accepts.
        ''' </summary>
        Public Function GetFundRptGrpByFundCode(ByVal FundCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As GetFundRptGrpByFundCodeRequest = New GetFundRptGrpByFundCodeRequest
            inValue.FundCode = FundCode
            ' Cast required: the only public member with the plain name takes a String.
            Dim retVal As GetFundRptGrpByFundCodeResponse = CType(Me,ISDFTranService).GetFundRptGrpByFundCode(inValue)
            ' The assignment table is returned as received.
            Return retVal.GetFundRptGrpByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundRptGrpByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundRptGrpByFundCodeAsync(ByVal request As GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of GetFundRptGrpByFundCodeResponse) Implements ISDFTranService.GetFundRptGrpByFundCodeAsync
            Return MyBase.Channel.GetFundRptGrpByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundRptGrpByFundCodeResult after completion.
        ''' </summary>
        Public Function GetFundRptGrpByFundCodeAsync(ByVal FundCode As String) As System.Threading.Tasks.Task(Of GetFundRptGrpByFundCodeResponse)
            Dim inValue As GetFundRptGrpByFundCodeRequest = New GetFundRptGrpByFundCodeRequest
            inValue.FundCode = FundCode
            Return CType(Me,ISDFTranService).GetFundRptGrpByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundRptGrp; it keeps the plain name because the wrapper takes
        ''' two Strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrp(ByVal request As GetFundRptGrpRequest) As GetFundRptGrpResponse Implements ISDFTranService.GetFundRptGrp
            Return MyBase.Channel.GetFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Narrows GetFundRptGrpByFundCode to one group; the result table type is the same.
        ''' </summary>
        Public Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As GetFundRptGrpRequest = New GetFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' The cast ends at the plain-named request overload above.
            Dim retVal As GetFundRptGrpResponse = CType(Me,ISDFTranService).GetFundRptGrp(inValue)
            ' Returned as received, in the table type UpdateFundGroup accepts.
            Return retVal.GetFundRptGrpResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundRptGrp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrpAsync(ByVal request As GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of GetFundRptGrpResponse) Implements ISDFTranService.GetFundRptGrpAsync
            Return MyBase.Channel.GetFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with the fund code first and the group code second.
        ''' </summary>
        Public Function GetFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of GetFundRptGrpResponse)
            Dim inValue As GetFundRptGrpRequest = New GetFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,ISDFTranService).GetFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of AddFundRptGrp; it returns the empty response to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrp(ByVal request As AddFundRptGrpRequest) As AddFundRptGrpResponse Implements ISDFTranService.AddFundRptGrp
            Return MyBase.Channel.AddFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Sends one fund and group pair. The empty response is dropped, so only an exception
        ''' signals failure.
        ''' </summary>
        Public Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            ' A fresh request with one fund and group pair per call; adding several pairs takes
            ' several calls.
            Dim inValue As AddFundRptGrpRequest = New AddFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' The response is dropped; an exception is the only failure signal.
            CType(Me,ISDFTranService).AddFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level task form of AddFundRptGrp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrpAsync(ByVal request As AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of AddFundRptGrpResponse) Implements ISDFTranService.AddFundRptGrpAsync
            Return MyBase.Channel.AddFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; its empty response serves only to observe completion or failure.
        ''' </summary>
        Public Function AddFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of AddFundRptGrpResponse)
            Dim inValue As AddFundRptGrpRequest = New AddFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,ISDFTranService).AddFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of DelFundRptGrp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrp(ByVal request As DelFundRptGrpRequest) As DelFundRptGrpResponse Implements ISDFTranService.DelFundRptGrp
            Return MyBase.Channel.DelFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Mirror of AddFundRptGrp with the same two keys. No result tells whether a pair existed.
        ''' </summary>
        Public Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            ' A fresh request with the two keys; both are sent as given.
            Dim inValue As DelFundRptGrpRequest = New DelFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' The response is dropped, so a pair that did not exist is not reported here.
            CType(Me,ISDFTranService).DelFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level task form of DelFundRptGrp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrpAsync(ByVal request As DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of DelFundRptGrpResponse) Implements ISDFTranService.DelFundRptGrpAsync
            Return MyBase.Channel.DelFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to see whether the delete raised a fault.
        ''' </summary>
        Public Function DelFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of DelFundRptGrpResponse)
            Dim inValue As DelFundRptGrpRequest = New DelFundRptGrpRequest
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,ISDFTranService).DelFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundByFundGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByFundGroup(ByVal request As GetFundByFundGroupRequest) As GetFundByFundGroupResponse Implements ISDFTranService.GetFundByFundGroup
            Return MyBase.Channel.GetFundByFundGroup(request)
        End Function
        
        ''' <summary>
        ''' The reply shares its table type with the report group lookups, so rows from either can
        ''' be passed to UpdateFundGroup.
        ''' </summary>
        Public Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As GetFundByFundGroupRequest = New GetFundByFundGroupRequest
            inValue.v_strFundGrpCode = v_strFundGrpCode
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetFundByFundGroupResponse = CType(Me,ISDFTranService).GetFundByFundGroup(inValue)
            ' The assignment table is returned unchanged.
            Return retVal.GetFundByFundGroupResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundByFundGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundByFundGroupAsync(ByVal request As GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of GetFundByFundGroupResponse) Implements ISDFTranService.GetFundByFundGroupAsync
            Return MyBase.Channel.GetFundByFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundByFundGroupResult after completion.
        ''' </summary>
        Public Function GetFundByFundGroupAsync(ByVal v_strFundGrpCode As String) As System.Threading.Tasks.Task(Of GetFundByFundGroupResponse)
            Dim inValue As GetFundByFundGroupRequest = New GetFundByFundGroupRequest
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Return CType(Me,ISDFTranService).GetFundByFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateFundGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateFundGroup(ByVal request As UpdateFundGroupRequest) As UpdateFundGroupResponse Implements ISDFTranService.UpdateFundGroup
            Return MyBase.Channel.UpdateFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole assignment table; the response carries nothing back.
        ''' </summary>
        Public Sub UpdateFundGroup(ByVal v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            ' The request carries the whole assignment table.
            Dim inValue As UpdateFundGroupRequest = New UpdateFundGroupRequest
            inValue.v_DT = v_DT
            ' The response is discarded; only an exception shows failure.
            CType(Me,ISDFTranService).UpdateFundGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateFundGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateFundGroupAsync(ByVal request As UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of UpdateFundGroupResponse) Implements ISDFTranService.UpdateFundGroupAsync
            Return MyBase.Channel.UpdateFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome of the update.
        ''' </summary>
        Public Function UpdateFundGroupAsync(ByVal v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable) As System.Threading.Tasks.Task(Of UpdateFundGroupResponse)
            Dim inValue As UpdateFundGroupRequest = New UpdateFundGroupRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of AddGeneralSecurity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_AddGeneralSecurity(ByVal request As AddGeneralSecurityRequest) As AddGeneralSecurityResponse Implements ISDFTranService.AddGeneralSecurity
            Return MyBase.Channel.AddGeneralSecurity(request)
        End Function
        
        ''' <summary>
        ''' Takes the common security table, the same type that GetSecurityByStockCode,
        ''' GetSecuritysByProductType and GetSecurityByInactive99 return.
        ''' </summary>
        Public Sub AddGeneralSecurity(ByVal DT As dsSDFTran.aaAAASecuritySdfDataTable)
            ' The request carries the whole common security table.
            Dim inValue As AddGeneralSecurityRequest = New AddGeneralSecurityRequest
            inValue.DT = DT
            ' The empty response is dropped here.
            CType(Me,ISDFTranService).AddGeneralSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of AddGeneralSecurity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_AddGeneralSecurityAsync(ByVal request As AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of AddGeneralSecurityResponse) Implements ISDFTranService.AddGeneralSecurityAsync
            Return MyBase.Channel.AddGeneralSecurityAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; its empty response serves only to observe completion or failure.
        ''' </summary>
        Public Function AddGeneralSecurityAsync(ByVal DT As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of AddGeneralSecurityResponse)
            Dim inValue As AddGeneralSecurityRequest = New AddGeneralSecurityRequest
            inValue.DT = DT
            Return CType(Me,ISDFTranService).AddGeneralSecurityAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetSecuritysByProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetSecuritysByProductType(ByVal request As GetSecuritysByProductTypeRequest) As GetSecuritysByProductTypeResponse Implements ISDFTranService.GetSecuritysByProductType
            Return MyBase.Channel.GetSecuritysByProductType(request)
        End Function
        
        ''' <summary>
        ''' ProductType is sent as given; the reply is the common security table.
        ''' </summary>
        Public Function GetSecuritysByProductType(ByVal ProductType As String) As dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As GetSecuritysByProductTypeRequest = New GetSecuritysByProductTypeRequest
            inValue.ProductType = ProductType
            ' Cast required to reach the prefixed implementation.
            Dim retVal As GetSecuritysByProductTypeResponse = CType(Me,ISDFTranService).GetSecuritysByProductType(inValue)
            ' The common security table is returned as received.
            Return retVal.GetSecuritysByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetSecuritysByProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetSecuritysByProductTypeAsync(ByVal request As GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of GetSecuritysByProductTypeResponse) Implements ISDFTranService.GetSecuritysByProductTypeAsync
            Return MyBase.Channel.GetSecuritysByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetSecuritysByProductTypeResult after completion.
        ''' </summary>
        Public Function GetSecuritysByProductTypeAsync(ByVal ProductType As String) As System.Threading.Tasks.Task(Of GetSecuritysByProductTypeResponse)
            Dim inValue As GetSecuritysByProductTypeRequest = New GetSecuritysByProductTypeRequest
            inValue.ProductType = ProductType
            Return CType(Me,ISDFTranService).GetSecuritysByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetSecurityByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetSecurityByStockCode(ByVal request As GetSecurityByStockCodeRequest) As GetSecurityByStockCodeResponse Implements ISDFTranService.GetSecurityByStockCode
            Return MyBase.Channel.GetSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the common security record for one stock code. Asset-specific detail comes from
        ''' the Get...SecurityByStockCode members above.
        ''' </summary>
        Public Function GetSecurityByStockCode(ByVal StockCode As String) As dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As GetSecurityByStockCodeRequest = New GetSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            ' Cast required: the only public GetSecurityByStockCode takes a String.
            Dim retVal As GetSecurityByStockCodeResponse = CType(Me,ISDFTranService).GetSecurityByStockCode(inValue)
            ' Returned as received; it can be passed to AddGeneralSecurity or used as DTSec in the
            ' wizards.
            Return retVal.GetSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetSecurityByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetSecurityByStockCodeAsync(ByVal request As GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetSecurityByStockCodeResponse) Implements ISDFTranService.GetSecurityByStockCodeAsync
            Return MyBase.Channel.GetSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetSecurityByStockCodeResult after completion.
        ''' </summary>
        Public Function GetSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetSecurityByStockCodeResponse)
            Dim inValue As GetSecurityByStockCodeRequest = New GetSecurityByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetProductTypeByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetProductTypeByStockCode(ByVal request As GetProductTypeByStockCodeRequest) As GetProductTypeByStockCodeResponse Implements ISDFTranService.GetProductTypeByStockCode
            Return MyBase.Channel.GetProductTypeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a bare String taken from the response with no mapping here.
        ''' </summary>
        Public Function GetProductTypeByStockCode(ByVal StockCode As String) As String
            Dim inValue As GetProductTypeByStockCodeRequest = New GetProductTypeByStockCodeRequest
            inValue.StockCode = StockCode
            ' Cast required to reach the prefixed member.
            Dim retVal As GetProductTypeByStockCodeResponse = CType(Me,ISDFTranService).GetProductTypeByStockCode(inValue)
            ' The String is returned as received; it is the kind of value
            ' GetSecuritysByProductType takes as ProductType.
            Return retVal.GetProductTypeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetProductTypeByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetProductTypeByStockCodeAsync(ByVal request As GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of GetProductTypeByStockCodeResponse) Implements ISDFTranService.GetProductTypeByStockCodeAsync
            Return MyBase.Channel.GetProductTypeByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetProductTypeByStockCodeResult after completion.
        ''' </summary>
        Public Function GetProductTypeByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of GetProductTypeByStockCodeResponse)
            Dim inValue As GetProductTypeByStockCodeRequest = New GetProductTypeByStockCodeRequest
            inValue.StockCode = StockCode
            Return CType(Me,ISDFTranService).GetProductTypeByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetSecurityLookUp; it keeps the plain name because the wrapper
        ''' takes two Strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUp(ByVal request As GetSecurityLookUpRequest) As GetSecurityLookUpResponse Implements ISDFTranService.GetSecurityLookUp
            Return MyBase.Channel.GetSecurityLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_strTop is text passed through unchanged, like v_sSelectTop in the other lookups.
        ''' </summary>
        Public Function GetSecurityLookUp(ByVal v_strStockCode As String, ByVal v_strTop As String) As dsSDFTran.paaAAASecuritySdfLookUpDataTable
            Dim inValue As GetSecurityLookUpRequest = New GetSecurityLookUpRequest
            inValue.v_strStockCode = v_strStockCode
            ' Worked case: v_strTop "20" goes out as the text "20", with no parse on this side.
            inValue.v_strTop = v_strTop
            ' The cast ends at the plain-named request overload above.
            Dim retVal As GetSecurityLookUpResponse = CType(Me,ISDFTranService).GetSecurityLookUp(inValue)
            ' The lookup table is returned unchanged.
            Return retVal.GetSecurityLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetSecurityLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpAsync(ByVal request As GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of GetSecurityLookUpResponse) Implements ISDFTranService.GetSecurityLookUpAsync
            Return MyBase.Channel.GetSecurityLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetSecurityLookUpResult after completion.
        ''' </summary>
        Public Function GetSecurityLookUpAsync(ByVal v_strStockCode As String, ByVal v_strTop As String) As System.Threading.Tasks.Task(Of GetSecurityLookUpResponse)
            Dim inValue As GetSecurityLookUpRequest = New GetSecurityLookUpRequest
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTop = v_strTop
            Return CType(Me,ISDFTranService).GetSecurityLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetSecurityLookUpByProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductType(ByVal request As GetSecurityLookUpByProductTypeRequest) As GetSecurityLookUpByProductTypeResponse Implements ISDFTranService.GetSecurityLookUpByProductType
            Return MyBase.Channel.GetSecurityLookUpByProductType(request)
        End Function
        
        ''' <summary>
        ''' Adds a product type filter to GetSecurityLookUp; the result is the same lookup table
        ''' type.
        ''' </summary>
        Public Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As dsSDFTran.paaAAASecuritySdfLookUpDataTable
            Dim inValue As GetSecurityLookUpByProductTypeRequest = New GetSecurityLookUpByProductTypeRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            ' v_sSelectTop is passed as text, as in GetFundLookUp.
            inValue.v_sSelectTop = v_sSelectTop
            ' The request-typed member is public under this name, so the cast only makes the route
            ' explicit.
            Dim retVal As GetSecurityLookUpByProductTypeResponse = CType(Me,ISDFTranService).GetSecurityLookUpByProductType(inValue)
            ' The lookup table is returned as received.
            Return retVal.GetSecurityLookUpByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetSecurityLookUpByProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal request As GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of GetSecurityLookUpByProductTypeResponse) Implements ISDFTranService.GetSecurityLookUpByProductTypeAsync
            Return MyBase.Channel.GetSecurityLookUpByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; arguments keep the order stock code, product type, top value.
        ''' </summary>
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of GetSecurityLookUpByProductTypeResponse)
            Dim inValue As GetSecurityLookUpByProductTypeRequest = New GetSecurityLookUpByProductTypeRequest
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,ISDFTranService).GetSecurityLookUpByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetSecurityByInactive99; the empty request must still be supplied.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99(ByVal request As GetSecurityByInactive99Request) As GetSecurityByInactive99Response Implements ISDFTranService.GetSecurityByInactive99
            Return MyBase.Channel.GetSecurityByInactive99(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the common security table.
        ''' </summary>
        Public Function GetSecurityByInactive99() As dsSDFTran.aaAAASecuritySdfDataTable
            ' The request carries no fields.
            Dim inValue As GetSecurityByInactive99Request = New GetSecurityByInactive99Request
            Dim retVal As GetSecurityByInactive99Response = CType(Me,ISDFTranService).GetSecurityByInactive99(inValue)
            ' The common security table is returned unfiltered.
            Return retVal.GetSecurityByInactive99Result
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetSecurityByInactive99.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99Async(ByVal request As GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of GetSecurityByInactive99Response) Implements ISDFTranService.GetSecurityByInactive99Async
            Return MyBase.Channel.GetSecurityByInactive99Async(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetSecurityByInactive99Result after completion.
        ''' </summary>
        Public Function GetSecurityByInactive99Async() As System.Threading.Tasks.Task(Of GetSecurityByInactive99Response)
            Dim inValue As GetSecurityByInactive99Request = New GetSecurityByInactive99Request
            Return CType(Me,ISDFTranService).GetSecurityByInactive99Async(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetValuationMethod.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethod(ByVal request As GetValuationMethodRequest) As GetValuationMethodResponse Implements ISDFTranService.GetValuationMethod
            Return MyBase.Channel.GetValuationMethod(request)
        End Function
        
        ''' <summary>
        ''' Both inputs are sent together and the String result is returned unchanged.
        ''' </summary>
        Public Function GetValuationMethod(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As String
            Dim inValue As GetValuationMethodRequest = New GetValuationMethodRequest
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            ' The cast reaches the plain-named request overload above.
            Dim retVal As GetValuationMethodResponse = CType(Me,ISDFTranService).GetValuationMethod(inValue)
            ' The String result is returned as is; no mapping is applied.
            Return retVal.GetValuationMethodResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetValuationMethod.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethodAsync(ByVal request As GetValuationMethodRequest) As System.Threading.Tasks.Task(Of GetValuationMethodResponse) Implements ISDFTranService.GetValuationMethodAsync
            Return MyBase.Channel.GetValuationMethodAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetValuationMethodResult after completion.
        ''' </summary>
        Public Function GetValuationMethodAsync(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As System.Threading.Tasks.Task(Of GetValuationMethodResponse)
            Dim inValue As GetValuationMethodRequest = New GetValuationMethodRequest
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Return CType(Me,ISDFTranService).GetValuationMethodAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetBoAAAUPricingField; it sends an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingField(ByVal request As GetBoAAAUPricingFieldRequest) As GetBoAAAUPricingFieldResponse Implements ISDFTranService.GetBoAAAUPricingField
            Return MyBase.Channel.GetBoAAAUPricingField(request)
        End Function
        
        ''' <summary>
        ''' Returns dsClSetting.BoAAAUPricingFieldDataTable, from the settings dataset rather than
        ''' dsSDFTran.
        ''' </summary>
        Public Function GetBoAAAUPricingField() As dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As GetBoAAAUPricingFieldRequest = New GetBoAAAUPricingFieldRequest
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetBoAAAUPricingFieldResponse = CType(Me,ISDFTranService).GetBoAAAUPricingField(inValue)
            ' The dsClSetting table is returned as received.
            Return retVal.GetBoAAAUPricingFieldResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetBoAAAUPricingField.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingFieldAsync(ByVal request As GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldResponse) Implements ISDFTranService.GetBoAAAUPricingFieldAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetBoAAAUPricingFieldResult after completion.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldAsync() As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldResponse)
            Dim inValue As GetBoAAAUPricingFieldRequest = New GetBoAAAUPricingFieldRequest
            Return CType(Me,ISDFTranService).GetBoAAAUPricingFieldAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetBoAAAUPricingFieldByGroupID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetBoAAAUPricingFieldByGroupID(ByVal request As GetBoAAAUPricingFieldByGroupIDRequest) As GetBoAAAUPricingFieldByGroupIDResponse Implements ISDFTranService.GetBoAAAUPricingFieldByGroupID
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupID(request)
        End Function
        
        ''' <summary>
        ''' v_sGroupID is a String even though the name ends in ID; it is not parsed here.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As GetBoAAAUPricingFieldByGroupIDRequest = New GetBoAAAUPricingFieldByGroupIDRequest
            inValue.v_sGroupID = v_sGroupID
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetBoAAAUPricingFieldByGroupIDResponse = CType(Me,ISDFTranService).GetBoAAAUPricingFieldByGroupID(inValue)
            ' Returns the same dsClSetting table type as GetBoAAAUPricingField.
            Return retVal.GetBoAAAUPricingFieldByGroupIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetBoAAAUPricingFieldByGroupID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldByGroupIDResponse) Implements ISDFTranService.GetBoAAAUPricingFieldByGroupIDAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetBoAAAUPricingFieldByGroupIDResult after completion.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal v_sGroupID As String) As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldByGroupIDResponse)
            Dim inValue As GetBoAAAUPricingFieldByGroupIDRequest = New GetBoAAAUPricingFieldByGroupIDRequest
            inValue.v_sGroupID = v_sGroupID
            Return CType(Me,ISDFTranService).GetBoAAAUPricingFieldByGroupIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundType(ByVal request As GetFundTypeRequest) As GetFundTypeResponse Implements ISDFTranService.GetFundType
            Return MyBase.Channel.GetFundType(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read; the empty request is required by the contract.
        ''' </summary>
        Public Function GetFundType() As dsSDFTran.aaAAAFundTypeSdfDataTable
            Dim inValue As GetFundTypeRequest = New GetFundTypeRequest
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetFundTypeResponse = CType(Me,ISDFTranService).GetFundType(inValue)
            ' The fund type table is returned unfiltered.
            Return retVal.GetFundTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTypeAsync(ByVal request As GetFundTypeRequest) As System.Threading.Tasks.Task(Of GetFundTypeResponse) Implements ISDFTranService.GetFundTypeAsync
            Return MyBase.Channel.GetFundTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetFundTypeResult after completion.
        ''' </summary>
        Public Function GetFundTypeAsync() As System.Threading.Tasks.Task(Of GetFundTypeResponse)
            Dim inValue As GetFundTypeRequest = New GetFundTypeRequest
            Return CType(Me,ISDFTranService).GetFundTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundGroup; it sends an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroup(ByVal request As GetFundGroupRequest) As GetFundGroupResponse Implements ISDFTranService.GetFundGroup
            Return MyBase.Channel.GetFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAFundGrpSdfDataTable, the group table that UpdateaaAAAFundGrpSdf accepts. It
        ''' is not the assignment table used by UpdateFundGroup.
        ''' </summary>
        Public Function GetFundGroup() As dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As GetFundGroupRequest = New GetFundGroupRequest
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetFundGroupResponse = CType(Me,ISDFTranService).GetFundGroup(inValue)
            ' Returned as received; edit and pass it to UpdateaaAAAFundGrpSdf, not
            ' UpdateFundGroup.
            Return retVal.GetFundGroupResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupAsync(ByVal request As GetFundGroupRequest) As System.Threading.Tasks.Task(Of GetFundGroupResponse) Implements ISDFTranService.GetFundGroupAsync
            Return MyBase.Channel.GetFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetFundGroupResult after completion.
        ''' </summary>
        Public Function GetFundGroupAsync() As System.Threading.Tasks.Task(Of GetFundGroupResponse)
            Dim inValue As GetFundGroupRequest = New GetFundGroupRequest
            Return CType(Me,ISDFTranService).GetFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFundGroupLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUp(ByVal request As GetFundGroupLookUpRequest) As GetFundGroupLookUpResponse Implements ISDFTranService.GetFundGroupLookUp
            Return MyBase.Channel.GetFundGroupLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is text passed through unchanged.
        ''' </summary>
        Public Function GetFundGroupLookUp(ByVal v_sFundGrp As String, ByVal v_sTop As String) As dsSDFTran.paaAAAFundGrpSdfLookUpDataTable
            Dim inValue As GetFundGroupLookUpRequest = New GetFundGroupLookUpRequest
            inValue.v_sFundGrp = v_sFundGrp
            ' v_sTop goes out as text; "10" is sent as "10".
            inValue.v_sTop = v_sTop
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetFundGroupLookUpResponse = CType(Me,ISDFTranService).GetFundGroupLookUp(inValue)
            ' The group lookup table is returned unchanged.
            Return retVal.GetFundGroupLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetFundGroupLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUpAsync(ByVal request As GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of GetFundGroupLookUpResponse) Implements ISDFTranService.GetFundGroupLookUpAsync
            Return MyBase.Channel.GetFundGroupLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundGroupLookUpResult after completion.
        ''' </summary>
        Public Function GetFundGroupLookUpAsync(ByVal v_sFundGrp As String, ByVal v_sTop As String) As System.Threading.Tasks.Task(Of GetFundGroupLookUpResponse)
            Dim inValue As GetFundGroupLookUpRequest = New GetFundGroupLookUpRequest
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sTop = v_sTop
            Return CType(Me,ISDFTranService).GetFundGroupLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundGroupByFundGrpType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundGroupByFundGrpType(ByVal request As GetFundGroupByFundGrpTypeRequest) As GetFundGroupByFundGrpTypeResponse Implements ISDFTranService.GetFundGroupByFundGrpType
            Return MyBase.Channel.GetFundGroupByFundGrpType(request)
        End Function
        
        ''' <summary>
        ''' Same group table type as GetFundGroup, filtered by group type on the service side.
        ''' </summary>
        Public Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As GetFundGroupByFundGrpTypeRequest = New GetFundGroupByFundGrpTypeRequest
            inValue.v_sFundGrpType = v_sFundGrpType
            ' Cast required to reach the prefixed member.
            Dim retVal As GetFundGroupByFundGrpTypeResponse = CType(Me,ISDFTranService).GetFundGroupByFundGrpType(inValue)
            ' The group table is returned as received.
            Return retVal.GetFundGroupByFundGrpTypeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundGroupByFundGrpType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundGroupByFundGrpTypeAsync(ByVal request As GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of GetFundGroupByFundGrpTypeResponse) Implements ISDFTranService.GetFundGroupByFundGrpTypeAsync
            Return MyBase.Channel.GetFundGroupByFundGrpTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundGroupByFundGrpTypeResult after completion.
        ''' </summary>
        Public Function GetFundGroupByFundGrpTypeAsync(ByVal v_sFundGrpType As String) As System.Threading.Tasks.Task(Of GetFundGroupByFundGrpTypeResponse)
            Dim inValue As GetFundGroupByFundGrpTypeRequest = New GetFundGroupByFundGrpTypeRequest
            inValue.v_sFundGrpType = v_sFundGrpType
            Return CType(Me,ISDFTranService).GetFundGroupByFundGrpTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetFundGroupByDARUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundGroupByDARUserID(ByVal request As GetFundGroupByDARUserIDRequest) As GetFundGroupByDARUserIDResponse Implements ISDFTranService.GetFundGroupByDARUserID
            Return MyBase.Channel.GetFundGroupByDARUserID(request)
        End Function
        
        ''' <summary>
        ''' Same group table type as GetFundGroup, filtered by v_sUserID.
        ''' </summary>
        Public Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As GetFundGroupByDARUserIDRequest = New GetFundGroupByDARUserIDRequest
            inValue.v_sUserID = v_sUserID
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetFundGroupByDARUserIDResponse = CType(Me,ISDFTranService).GetFundGroupByDARUserID(inValue)
            ' The group table is returned unchanged.
            Return retVal.GetFundGroupByDARUserIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetFundGroupByDARUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetFundGroupByDARUserIDAsync(ByVal request As GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of GetFundGroupByDARUserIDResponse) Implements ISDFTranService.GetFundGroupByDARUserIDAsync
            Return MyBase.Channel.GetFundGroupByDARUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetFundGroupByDARUserIDResult after completion.
        ''' </summary>
        Public Function GetFundGroupByDARUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of GetFundGroupByDARUserIDResponse)
            Dim inValue As GetFundGroupByDARUserIDRequest = New GetFundGroupByDARUserIDRequest
            inValue.v_sUserID = v_sUserID
            Return CType(Me,ISDFTranService).GetFundGroupByDARUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateaaAAAFundGrpSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateaaAAAFundGrpSdf(ByVal request As UpdateaaAAAFundGrpSdfRequest) As UpdateaaAAAFundGrpSdfResponse Implements ISDFTranService.UpdateaaAAAFundGrpSdf
            Return MyBase.Channel.UpdateaaAAAFundGrpSdf(request)
        End Function
        
        ''' <summary>
        ''' Takes the group table, not the assignment table. Passing the wrong one is a type
        ''' mismatch.
        ''' </summary>
        Public Sub UpdateaaAAAFundGrpSdf(ByVal v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable)
            ' The request carries the whole group table.
            Dim inValue As UpdateaaAAAFundGrpSdfRequest = New UpdateaaAAAFundGrpSdfRequest
            inValue.v_DT = v_DT
            ' The response is discarded; an exception is the only failure signal.
            CType(Me,ISDFTranService).UpdateaaAAAFundGrpSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateaaAAAFundGrpSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateaaAAAFundGrpSdfAsync(ByVal request As UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of UpdateaaAAAFundGrpSdfResponse) Implements ISDFTranService.UpdateaaAAAFundGrpSdfAsync
            Return MyBase.Channel.UpdateaaAAAFundGrpSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome.
        ''' </summary>
        Public Function UpdateaaAAAFundGrpSdfAsync(ByVal v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable) As System.Threading.Tasks.Task(Of UpdateaaAAAFundGrpSdfResponse)
            Dim inValue As UpdateaaAAAFundGrpSdfRequest = New UpdateaaAAAFundGrpSdfRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateaaAAAFundGrpSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetTbl_aaAAAFundSDF; the request has no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDF(ByVal request As GetTbl_aaAAAFundSDFRequest) As GetTbl_aaAAAFundSDFResponse Implements ISDFTranService.GetTbl_aaAAAFundSDF
            Return MyBase.Channel.GetTbl_aaAAAFundSDF(request)
        End Function
        
        ''' <summary>
        ''' Returns tbl_aaAAAFundSDFAllDataTable, a type distinct from aaAAAFundSdfDataTable, so the
        ''' result cannot be passed to UpdateFund as it stands.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDF() As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            Dim inValue As GetTbl_aaAAAFundSDFRequest = New GetTbl_aaAAAFundSDFRequest
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetTbl_aaAAAFundSDFResponse = CType(Me,ISDFTranService).GetTbl_aaAAAFundSDF(inValue)
            ' The All table is returned unfiltered.
            Return retVal.GetTbl_aaAAAFundSDFResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetTbl_aaAAAFundSDF.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDFAsync(ByVal request As GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFResponse) Implements ISDFTranService.GetTbl_aaAAAFundSDFAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetTbl_aaAAAFundSDFResult after completion.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFAsync() As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFResponse)
            Dim inValue As GetTbl_aaAAAFundSDFRequest = New GetTbl_aaAAAFundSDFRequest
            Return CType(Me,ISDFTranService).GetTbl_aaAAAFundSDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetTbl_aaAAAFundSDFByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTbl_aaAAAFundSDFByFundCode(ByVal request As GetTbl_aaAAAFundSDFByFundCodeRequest) As GetTbl_aaAAAFundSDFByFundCodeResponse Implements ISDFTranService.GetTbl_aaAAAFundSDFByFundCode
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Same All table type as GetTbl_aaAAAFundSDF, limited to one fund code.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCode(ByVal v_sFundCode As String) As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            Dim inValue As GetTbl_aaAAAFundSDFByFundCodeRequest = New GetTbl_aaAAAFundSDFByFundCodeRequest
            inValue.v_sFundCode = v_sFundCode
            ' Cast required to reach the prefixed member.
            Dim retVal As GetTbl_aaAAAFundSDFByFundCodeResponse = CType(Me,ISDFTranService).GetTbl_aaAAAFundSDFByFundCode(inValue)
            ' Returned as received.
            Return retVal.GetTbl_aaAAAFundSDFByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetTbl_aaAAAFundSDFByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFByFundCodeResponse) Implements ISDFTranService.GetTbl_aaAAAFundSDFByFundCodeAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetTbl_aaAAAFundSDFByFundCodeResult after completion.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFByFundCodeResponse)
            Dim inValue As GetTbl_aaAAAFundSDFByFundCodeRequest = New GetTbl_aaAAAFundSDFByFundCodeRequest
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,ISDFTranService).GetTbl_aaAAAFundSDFByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetTbl_aaAAASecuritySDF; it sends an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDF(ByVal request As GetTbl_aaAAASecuritySDFRequest) As GetTbl_aaAAASecuritySDFResponse Implements ISDFTranService.GetTbl_aaAAASecuritySDF
            Return MyBase.Channel.GetTbl_aaAAASecuritySDF(request)
        End Function
        
        ''' <summary>
        ''' Returns tbl_aaAAASecuritySDFAllDataTable, distinct from the common security table that
        ''' AddGeneralSecurity takes.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDF() As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            Dim inValue As GetTbl_aaAAASecuritySDFRequest = New GetTbl_aaAAASecuritySDFRequest
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetTbl_aaAAASecuritySDFResponse = CType(Me,ISDFTranService).GetTbl_aaAAASecuritySDF(inValue)
            ' The All security table is returned unfiltered.
            Return retVal.GetTbl_aaAAASecuritySDFResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetTbl_aaAAASecuritySDF.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDFAsync(ByVal request As GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFResponse) Implements ISDFTranService.GetTbl_aaAAASecuritySDFAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetTbl_aaAAASecuritySDFResult after completion.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFAsync() As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFResponse)
            Dim inValue As GetTbl_aaAAASecuritySDFRequest = New GetTbl_aaAAASecuritySDFRequest
            Return CType(Me,ISDFTranService).GetTbl_aaAAASecuritySDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetTbl_aaAAASecuritySDFByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCode(ByVal request As GetTbl_aaAAASecuritySDFByStockCodeRequest) As GetTbl_aaAAASecuritySDFByStockCodeResponse Implements ISDFTranService.GetTbl_aaAAASecuritySDFByStockCode
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same All table type as GetTbl_aaAAASecuritySDF, limited to one stock code.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCode(ByVal v_sStockCode As String) As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            Dim inValue As GetTbl_aaAAASecuritySDFByStockCodeRequest = New GetTbl_aaAAASecuritySDFByStockCodeRequest
            inValue.v_sStockCode = v_sStockCode
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetTbl_aaAAASecuritySDFByStockCodeResponse = CType(Me,ISDFTranService).GetTbl_aaAAASecuritySDFByStockCode(inValue)
            ' Returned as received.
            Return retVal.GetTbl_aaAAASecuritySDFByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetTbl_aaAAASecuritySDFByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFByStockCodeResponse) Implements ISDFTranService.GetTbl_aaAAASecuritySDFByStockCodeAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetTbl_aaAAASecuritySDFByStockCodeResult after completion.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFByStockCodeResponse)
            Dim inValue As GetTbl_aaAAASecuritySDFByStockCodeRequest = New GetTbl_aaAAASecuritySDFByStockCodeRequest
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,ISDFTranService).GetTbl_aaAAASecuritySDFByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetImpRatioByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetImpRatioByFund(ByVal request As GetImpRatioByFundRequest) As GetImpRatioByFundResponse Implements ISDFTranService.GetImpRatioByFund
            Return MyBase.Channel.GetImpRatioByFund(request)
        End Function
        
        ''' <summary>
        ''' The result table comes from dsSDFEquity, not dsSDFTran.
        ''' </summary>
        Public Function GetImpRatioByFund(ByVal v_sFundCode As String) As dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As GetImpRatioByFundRequest = New GetImpRatioByFundRequest
            inValue.v_sFundCode = v_sFundCode
            ' Cast required to reach the prefixed member.
            Dim retVal As GetImpRatioByFundResponse = CType(Me,ISDFTranService).GetImpRatioByFund(inValue)
            ' The dsSDFEquity table is returned unchanged.
            Return retVal.GetImpRatioByFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetImpRatioByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetImpRatioByFundAsync(ByVal request As GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of GetImpRatioByFundResponse) Implements ISDFTranService.GetImpRatioByFundAsync
            Return MyBase.Channel.GetImpRatioByFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetImpRatioByFundResult after completion.
        ''' </summary>
        Public Function GetImpRatioByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of GetImpRatioByFundResponse)
            Dim inValue As GetImpRatioByFundRequest = New GetImpRatioByFundRequest
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,ISDFTranService).GetImpRatioByFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetImpRatioByFundStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStock(ByVal request As GetImpRatioByFundStockRequest) As GetImpRatioByFundStockResponse Implements ISDFTranService.GetImpRatioByFundStock
            Return MyBase.Channel.GetImpRatioByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetImpRatioByFund, narrowed to one stock.
        ''' </summary>
        Public Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As GetImpRatioByFundStockRequest = New GetImpRatioByFundStockRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetImpRatioByFundStockResponse = CType(Me,ISDFTranService).GetImpRatioByFundStock(inValue)
            ' Returned as received.
            Return retVal.GetImpRatioByFundStockResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetImpRatioByFundStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStockAsync(ByVal request As GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of GetImpRatioByFundStockResponse) Implements ISDFTranService.GetImpRatioByFundStockAsync
            Return MyBase.Channel.GetImpRatioByFundStockAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with fund code first and stock code second.
        ''' </summary>
        Public Function GetImpRatioByFundStockAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of GetImpRatioByFundStockResponse)
            Dim inValue As GetImpRatioByFundStockRequest = New GetImpRatioByFundStockRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,ISDFTranService).GetImpRatioByFundStockAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of UpdImpRatio; the Boolean is inside the returned response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatio(ByVal request As UpdImpRatioRequest) As UpdImpRatioResponse Implements ISDFTranService.UpdImpRatio
            Return MyBase.Channel.UpdImpRatio(request)
        End Function
        
        ''' <summary>
        ''' v_dImpRatio is a Double and is sent without range checks. The Boolean outcome is the
        ''' service's reply, and False is not an exception.
        ''' </summary>
        Public Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean
            Dim inValue As UpdImpRatioRequest = New UpdImpRatioRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' Worked case: v_dImpRatio 0.35 is sent as 0.35; a negative or very large Double goes
            ' through unchecked.
            inValue.v_dImpRatio = v_dImpRatio
            ' The cast reaches the plain-named request overload.
            Dim retVal As UpdImpRatioResponse = CType(Me,ISDFTranService).UpdImpRatio(inValue)
            ' UpdImpRatioResult is returned as is.
            Return retVal.UpdImpRatioResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of UpdImpRatio.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatioAsync(ByVal request As UpdImpRatioRequest) As System.Threading.Tasks.Task(Of UpdImpRatioResponse) Implements ISDFTranService.UpdImpRatioAsync
            Return MyBase.Channel.UpdImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; a False outcome arrives as a completed task, so read UpdImpRatioResult.
        ''' </summary>
        Public Function UpdImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As System.Threading.Tasks.Task(Of UpdImpRatioResponse)
            Dim inValue As UpdImpRatioRequest = New UpdImpRatioRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dImpRatio = v_dImpRatio
            Return CType(Me,ISDFTranService).UpdImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of DeleteImpRatio.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatio(ByVal request As DeleteImpRatioRequest) As DeleteImpRatioResponse Implements ISDFTranService.DeleteImpRatio
            Return MyBase.Channel.DeleteImpRatio(request)
        End Function
        
        ''' <summary>
        ''' Keyed by the same fund and stock pair as UpdImpRatio. False is returned as a reply, not
        ''' thrown.
        ''' </summary>
        Public Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As DeleteImpRatioRequest = New DeleteImpRatioRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' The cast ends at the plain-named request overload.
            Dim retVal As DeleteImpRatioResponse = CType(Me,ISDFTranService).DeleteImpRatio(inValue)
            ' DeleteImpRatioResult is returned unchanged.
            Return retVal.DeleteImpRatioResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of DeleteImpRatio.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatioAsync(ByVal request As DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of DeleteImpRatioResponse) Implements ISDFTranService.DeleteImpRatioAsync
            Return MyBase.Channel.DeleteImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read DeleteImpRatioResult from the completed response.
        ''' </summary>
        Public Function DeleteImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of DeleteImpRatioResponse)
            Dim inValue As DeleteImpRatioRequest = New DeleteImpRatioRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,ISDFTranService).DeleteImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateAmla.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmla(ByVal request As UpdateAmlaRequest) As UpdateAmlaResponse Implements ISDFTranService.UpdateAmla
            Return MyBase.Channel.UpdateAmla(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole AMLA table; the response carries nothing back.
        ''' </summary>
        Public Sub UpdateAmla(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable)
            ' The request carries the whole AMLA table.
            Dim inValue As UpdateAmlaRequest = New UpdateAmlaRequest
            inValue.v_DT = v_DT
            ' The response is discarded; only an exception reports failure.
            CType(Me,ISDFTranService).UpdateAmla(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateAmla.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaAsync(ByVal request As UpdateAmlaRequest) As System.Threading.Tasks.Task(Of UpdateAmlaResponse) Implements ISDFTranService.UpdateAmlaAsync
            Return MyBase.Channel.UpdateAmlaAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome.
        ''' </summary>
        Public Function UpdateAmlaAsync(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable) As System.Threading.Tasks.Task(Of UpdateAmlaResponse)
            Dim inValue As UpdateAmlaRequest = New UpdateAmlaRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateAmlaAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetAmlaByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaByFundCode(ByVal request As GetAmlaByFundCodeRequest) As GetAmlaByFundCodeResponse Implements ISDFTranService.GetAmlaByFundCode
            Return MyBase.Channel.GetAmlaByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that UpdateAmla accepts.
        ''' </summary>
        Public Function GetAmlaByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAMLAsdfDataTable
            Dim inValue As GetAmlaByFundCodeRequest = New GetAmlaByFundCodeRequest
            inValue.v_Code = v_Code
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetAmlaByFundCodeResponse = CType(Me,ISDFTranService).GetAmlaByFundCode(inValue)
            ' Returned as received, ready to edit and pass to UpdateAmla.
            Return retVal.GetAmlaByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetAmlaByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaByFundCodeAsync(ByVal request As GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaByFundCodeResponse) Implements ISDFTranService.GetAmlaByFundCodeAsync
            Return MyBase.Channel.GetAmlaByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetAmlaByFundCodeResult after completion.
        ''' </summary>
        Public Function GetAmlaByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of GetAmlaByFundCodeResponse)
            Dim inValue As GetAmlaByFundCodeRequest = New GetAmlaByFundCodeRequest
            inValue.v_Code = v_Code
            Return CType(Me,ISDFTranService).GetAmlaByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateTaxPayer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateTaxPayer(ByVal request As UpdateTaxPayerRequest) As UpdateTaxPayerResponse Implements ISDFTranService.UpdateTaxPayer
            Return MyBase.Channel.UpdateTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole tax payer table. It uses aaAAATaxPayerSdfDataTable, not the AMLA tax
        ''' payer table that UpdateAmlaTaxPayer takes.
        ''' </summary>
        Public Sub UpdateTaxPayer(ByVal v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable)
            ' The request carries the whole tax payer table.
            Dim inValue As UpdateTaxPayerRequest = New UpdateTaxPayerRequest
            inValue.v_DT = v_DT
            ' The empty response is dropped here.
            CType(Me,ISDFTranService).UpdateTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateTaxPayer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateTaxPayerAsync(ByVal request As UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of UpdateTaxPayerResponse) Implements ISDFTranService.UpdateTaxPayerAsync
            Return MyBase.Channel.UpdateTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to see whether the update failed.
        ''' </summary>
        Public Function UpdateTaxPayerAsync(ByVal v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of UpdateTaxPayerResponse)
            Dim inValue As UpdateTaxPayerRequest = New UpdateTaxPayerRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetTaxPayerByClientCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTaxPayerByClientCode(ByVal request As GetTaxPayerByClientCodeRequest) As GetTaxPayerByClientCodeResponse Implements ISDFTranService.GetTaxPayerByClientCode
            Return MyBase.Channel.GetTaxPayerByClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that UpdateTaxPayer accepts.
        ''' </summary>
        Public Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As dsSDFTran.aaAAATaxPayerSdfDataTable
            Dim inValue As GetTaxPayerByClientCodeRequest = New GetTaxPayerByClientCodeRequest
            inValue.v_ClientCode = v_ClientCode
            ' Cast required to reach the prefixed member.
            Dim retVal As GetTaxPayerByClientCodeResponse = CType(Me,ISDFTranService).GetTaxPayerByClientCode(inValue)
            ' Returned as received.
            Return retVal.GetTaxPayerByClientCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetTaxPayerByClientCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetTaxPayerByClientCodeAsync(ByVal request As GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of GetTaxPayerByClientCodeResponse) Implements ISDFTranService.GetTaxPayerByClientCodeAsync
            Return MyBase.Channel.GetTaxPayerByClientCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetTaxPayerByClientCodeResult after completion.
        ''' </summary>
        Public Function GetTaxPayerByClientCodeAsync(ByVal v_ClientCode As String) As System.Threading.Tasks.Task(Of GetTaxPayerByClientCodeResponse)
            Dim inValue As GetTaxPayerByClientCodeRequest = New GetTaxPayerByClientCodeRequest
            inValue.v_ClientCode = v_ClientCode
            Return CType(Me,ISDFTranService).GetTaxPayerByClientCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateAmlaPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaPrincipal(ByVal request As UpdateAmlaPrincipalRequest) As UpdateAmlaPrincipalResponse Implements ISDFTranService.UpdateAmlaPrincipal
            Return MyBase.Channel.UpdateAmlaPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole principal table; the response carries nothing back.
        ''' </summary>
        Public Sub UpdateAmlaPrincipal(ByVal v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            ' The request carries the whole principal table.
            Dim inValue As UpdateAmlaPrincipalRequest = New UpdateAmlaPrincipalRequest
            inValue.v_DT = v_DT
            ' The response is discarded.
            CType(Me,ISDFTranService).UpdateAmlaPrincipal(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateAmlaPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaPrincipalAsync(ByVal request As UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of UpdateAmlaPrincipalResponse) Implements ISDFTranService.UpdateAmlaPrincipalAsync
            Return MyBase.Channel.UpdateAmlaPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome.
        ''' </summary>
        Public Function UpdateAmlaPrincipalAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable) As System.Threading.Tasks.Task(Of UpdateAmlaPrincipalResponse)
            Dim inValue As UpdateAmlaPrincipalRequest = New UpdateAmlaPrincipalRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateAmlaPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetAmlaPrincipalByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaPrincipalByFundCode(ByVal request As GetAmlaPrincipalByFundCodeRequest) As GetAmlaPrincipalByFundCodeResponse Implements ISDFTranService.GetAmlaPrincipalByFundCode
            Return MyBase.Channel.GetAmlaPrincipalByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same principal table type that UpdateAmlaPrincipal accepts.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As GetAmlaPrincipalByFundCodeRequest = New GetAmlaPrincipalByFundCodeRequest
            inValue.v_Code = v_Code
            ' Cast required: the plain name belongs to the String wrapper.
            Dim retVal As GetAmlaPrincipalByFundCodeResponse = CType(Me,ISDFTranService).GetAmlaPrincipalByFundCode(inValue)
            ' Returned as received.
            Return retVal.GetAmlaPrincipalByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetAmlaPrincipalByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaPrincipalByFundCodeAsync(ByVal request As GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeResponse) Implements ISDFTranService.GetAmlaPrincipalByFundCodeAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetAmlaPrincipalByFundCodeResult after completion.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeResponse)
            Dim inValue As GetAmlaPrincipalByFundCodeRequest = New GetAmlaPrincipalByFundCodeRequest
            inValue.v_Code = v_Code
            Return CType(Me,ISDFTranService).GetAmlaPrincipalByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAmlaPrincipalByFundCodeAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As GetAmlaPrincipalByFundCodeAndPrincipalRequest) As GetAmlaPrincipalByFundCodeAndPrincipalResponse Implements ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Narrows GetAmlaPrincipalByFundCode to one principal; the result table type is the same.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As GetAmlaPrincipalByFundCodeAndPrincipalRequest = New GetAmlaPrincipalByFundCodeAndPrincipalRequest
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetAmlaPrincipalByFundCodeAndPrincipalResponse = CType(Me,ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipal(inValue)
            ' Returned unchanged.
            Return retVal.GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAmlaPrincipalByFundCodeAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeAndPrincipalResponse) Implements ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with fund code first and principal second.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeAndPrincipalResponse)
            Dim inValue As GetAmlaPrincipalByFundCodeAndPrincipalRequest = New GetAmlaPrincipalByFundCodeAndPrincipalRequest
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Return CType(Me,ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAmlaPrincipalSdf; it sends an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdf(ByVal request As GetAmlaPrincipalSdfRequest) As GetAmlaPrincipalSdfResponse Implements ISDFTranService.GetAmlaPrincipalSdf
            Return MyBase.Channel.GetAmlaPrincipalSdf(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of every principal row; the empty request is still required.
        ''' </summary>
        Public Function GetAmlaPrincipalSdf() As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As GetAmlaPrincipalSdfRequest = New GetAmlaPrincipalSdfRequest
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetAmlaPrincipalSdfResponse = CType(Me,ISDFTranService).GetAmlaPrincipalSdf(inValue)
            ' The principal table is returned unfiltered.
            Return retVal.GetAmlaPrincipalSdfResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAmlaPrincipalSdf.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdfAsync(ByVal request As GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalSdfResponse) Implements ISDFTranService.GetAmlaPrincipalSdfAsync
            Return MyBase.Channel.GetAmlaPrincipalSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with no arguments; read GetAmlaPrincipalSdfResult after completion.
        ''' </summary>
        Public Function GetAmlaPrincipalSdfAsync() As System.Threading.Tasks.Task(Of GetAmlaPrincipalSdfResponse)
            Dim inValue As GetAmlaPrincipalSdfRequest = New GetAmlaPrincipalSdfRequest
            Return CType(Me,ISDFTranService).GetAmlaPrincipalSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateAmlaTagging.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaTagging(ByVal request As UpdateAmlaTaggingRequest) As UpdateAmlaTaggingResponse Implements ISDFTranService.UpdateAmlaTagging
            Return MyBase.Channel.UpdateAmlaTagging(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole tagging table; the response carries nothing back.
        ''' </summary>
        Public Sub UpdateAmlaTagging(ByVal v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            ' The request carries the whole tagging table.
            Dim inValue As UpdateAmlaTaggingRequest = New UpdateAmlaTaggingRequest
            inValue.v_DT = v_DT
            ' The response is discarded.
            CType(Me,ISDFTranService).UpdateAmlaTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateAmlaTagging.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaTaggingAsync(ByVal request As UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of UpdateAmlaTaggingResponse) Implements ISDFTranService.UpdateAmlaTaggingAsync
            Return MyBase.Channel.UpdateAmlaTaggingAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome.
        ''' </summary>
        Public Function UpdateAmlaTaggingAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable) As System.Threading.Tasks.Task(Of UpdateAmlaTaggingResponse)
            Dim inValue As UpdateAmlaTaggingRequest = New UpdateAmlaTaggingRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateAmlaTaggingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of GetAmlaTaggingByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaTaggingByFundCode(ByVal request As GetAmlaTaggingByFundCodeRequest) As GetAmlaTaggingByFundCodeResponse Implements ISDFTranService.GetAmlaTaggingByFundCode
            Return MyBase.Channel.GetAmlaTaggingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same tagging table type that UpdateAmlaTagging accepts.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As GetAmlaTaggingByFundCodeRequest = New GetAmlaTaggingByFundCodeRequest
            inValue.v_Code = v_Code
            ' Cast required to reach the prefixed member.
            Dim retVal As GetAmlaTaggingByFundCodeResponse = CType(Me,ISDFTranService).GetAmlaTaggingByFundCode(inValue)
            ' Returned as received.
            Return retVal.GetAmlaTaggingByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed task form of GetAmlaTaggingByFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_GetAmlaTaggingByFundCodeAsync(ByVal request As GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeResponse) Implements ISDFTranService.GetAmlaTaggingByFundCodeAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetAmlaTaggingByFundCodeResult after completion.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeResponse)
            Dim inValue As GetAmlaTaggingByFundCodeRequest = New GetAmlaTaggingByFundCodeRequest
            inValue.v_Code = v_Code
            Return CType(Me,ISDFTranService).GetAmlaTaggingByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the three-key tagging lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse Implements ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' All three keys are sent together, and the result is the same tagging table type as the
        ''' fund-only lookup.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse = CType(Me,ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(inValue)
            ' Returned unchanged.
            Return retVal.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the three-key tagging lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse) Implements ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; arguments keep the order fund code, principal, control person.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
            Dim inValue As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateAmlaControlPerson.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaControlPerson(ByVal request As UpdateAmlaControlPersonRequest) As UpdateAmlaControlPersonResponse Implements ISDFTranService.UpdateAmlaControlPerson
            Return MyBase.Channel.UpdateAmlaControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole control person table; the response carries nothing back.
        ''' </summary>
        Public Sub UpdateAmlaControlPerson(ByVal v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            ' The request carries the whole control person table.
            Dim inValue As UpdateAmlaControlPersonRequest = New UpdateAmlaControlPersonRequest
            inValue.v_DT = v_DT
            ' The response is discarded.
            CType(Me,ISDFTranService).UpdateAmlaControlPerson(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateAmlaControlPerson.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaControlPersonAsync(ByVal request As UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of UpdateAmlaControlPersonResponse) Implements ISDFTranService.UpdateAmlaControlPersonAsync
            Return MyBase.Channel.UpdateAmlaControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to observe the outcome.
        ''' </summary>
        Public Function UpdateAmlaControlPersonAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable) As System.Threading.Tasks.Task(Of UpdateAmlaControlPersonResponse)
            Dim inValue As UpdateAmlaControlPersonRequest = New UpdateAmlaControlPersonRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateAmlaControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAmlaControlPersonByFundAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As GetAmlaControlPersonByFundAndPrincipalRequest) As GetAmlaControlPersonByFundAndPrincipalResponse Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipal
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Uses v_sFundCode where the principal and tagging lookups use v_Code; both are sent as
        ''' the fund key field of their own request.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As GetAmlaControlPersonByFundAndPrincipalRequest = New GetAmlaControlPersonByFundAndPrincipalRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetAmlaControlPersonByFundAndPrincipalResponse = CType(Me,ISDFTranService).GetAmlaControlPersonByFundAndPrincipal(inValue)
            ' Returned as received, ready for UpdateAmlaControlPerson.
            Return retVal.GetAmlaControlPersonByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAmlaControlPersonByFundAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalResponse) Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetAmlaControlPersonByFundAndPrincipalResult after completion.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalResponse)
            Dim inValue As GetAmlaControlPersonByFundAndPrincipalRequest = New GetAmlaControlPersonByFundAndPrincipalRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of the three-key control person lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Adds the control person key to the fund and principal lookup; the result table type is
        ''' the same.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse = CType(Me,ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPerson(inValue)
            ' Returned unchanged.
            Return retVal.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the three-key control person lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse) Implements ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; arguments keep the order fund code, principal, control person.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
            Dim inValue As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level form of UpdateAmlaTaxPayer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaTaxPayer(ByVal request As UpdateAmlaTaxPayerRequest) As UpdateAmlaTaxPayerResponse Implements ISDFTranService.UpdateAmlaTaxPayer
            Return MyBase.Channel.UpdateAmlaTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Takes the AMLA tax payer table, the type that GetAmlaTaxPayerByControlPerson,
        ''' GetAmlaTaxPayerByFundAndPrincipal and GetAmlaTaxPayerByFundAndControlPerson return.
        ''' </summary>
        Public Sub UpdateAmlaTaxPayer(ByVal v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            ' The request carries the whole AMLA tax payer table.
            Dim inValue As UpdateAmlaTaxPayerRequest = New UpdateAmlaTaxPayerRequest
            inValue.v_DT = v_DT
            ' The response is discarded; an exception is the only failure signal.
            CType(Me,ISDFTranService).UpdateAmlaTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed task form of UpdateAmlaTaxPayer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarReport_ISDFTranService_UpdateAmlaTaxPayerAsync(ByVal request As UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of UpdateAmlaTaxPayerResponse) Implements ISDFTranService.UpdateAmlaTaxPayerAsync
            Return MyBase.Channel.UpdateAmlaTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; await it to see whether the update failed.
        ''' </summary>
        Public Function UpdateAmlaTaxPayerAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of UpdateAmlaTaxPayerResponse)
            Dim inValue As UpdateAmlaTaxPayerRequest = New UpdateAmlaTaxPayerRequest
            inValue.v_DT = v_DT
            Return CType(Me,ISDFTranService).UpdateAmlaTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAmlaTaxPayerByFundAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As GetAmlaTaxPayerByFundAndPrincipalRequest) As GetAmlaTaxPayerByFundAndPrincipalResponse Implements ISDFTranService.GetAmlaTaxPayerByFundAndPrincipal
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Same table type as the other AMLA tax payer lookups, keyed by fund and principal.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As GetAmlaTaxPayerByFundAndPrincipalRequest = New GetAmlaTaxPayerByFundAndPrincipalRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            ' The cast reaches the plain-named request overload.
            Dim retVal As GetAmlaTaxPayerByFundAndPrincipalResponse = CType(Me,ISDFTranService).GetAmlaTaxPayerByFundAndPrincipal(inValue)
            ' Returned as received.
            Return retVal.GetAmlaTaxPayerByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAmlaTaxPayerByFundAndPrincipal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndPrincipalResponse) Implements ISDFTranService.GetAmlaTaxPayerByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper; read GetAmlaTaxPayerByFundAndPrincipalResult after completion.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndPrincipalResponse)
            Dim inValue As GetAmlaTaxPayerByFundAndPrincipalRequest = New GetAmlaTaxPayerByFundAndPrincipalRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,ISDFTranService).GetAmlaTaxPayerByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAmlaTaxPayerByFundAndControlPerson.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As GetAmlaTaxPayerByFundAndControlPersonRequest) As GetAmlaTaxPayerByFundAndControlPersonResponse Implements ISDFTranService.GetAmlaTaxPayerByFundAndControlPerson
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Same table type as the other AMLA tax payer lookups, keyed by fund and control person.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As GetAmlaTaxPayerByFundAndControlPersonRequest = New GetAmlaTaxPayerByFundAndControlPersonRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            ' The cast ends at the plain-named request overload.
            Dim retVal As GetAmlaTaxPayerByFundAndControlPersonResponse = CType(Me,ISDFTranService).GetAmlaTaxPayerByFundAndControlPerson(inValue)
            ' Returned unchanged.
            Return retVal.GetAmlaTaxPayerByFundAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of GetAmlaTaxPayerByFundAndControlPerson.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndControlPersonResponse) Implements ISDFTranService.GetAmlaTaxPayerByFundAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Task wrapper with fund code first and control person second; read
        ''' GetAmlaTaxPayerByFundAndControlPersonResult after completion.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndControlPersonResponse)
            Dim inValue As GetAmlaTaxPayerByFundAndControlPersonRequest = New GetAmlaTaxPayerByFundAndControlPersonRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,ISDFTranService).GetAmlaTaxPayerByFundAndControlPersonAsync(inValue)
        End Function
    End Class
End Namespace
