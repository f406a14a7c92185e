Option Strict On
Option Explicit On


Namespace RS_Security
    
    ''' <summary>
    ''' Client for ISDFTranService, built on ClientBase. Each operation has two members. One takes
    ''' the request message, implements the interface and forwards to MyBase.Channel. The other is a
    ''' public overload that builds that request from plain arguments. No member adds logic of its
    ''' own. The debugger steps over members of this class rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SDFTranServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Security.ISDFTranService)
        Implements SylaNia.RS_Security.ISDFTranService
        
        ''' <summary>
        ''' This takes the endpoint for this contract from the configuration file. ClientBase throws
        ''' if the file has no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            ' Constructors only choose where and how to connect. No request goes out until one of
            ' the operation members below is called.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This picks the configured endpoint by its name attribute. It is needed when several
        ''' endpoints in the file serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name has to exist in the configuration file of the program that runs this
            ' client, not just in a configuration file of the project that declares it.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This keeps the named endpoint's binding and behaviours but sends to remoteAddress
        ''' instead of the configured address. The string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the address changes. If its scheme does not suit the configured binding, such
            ' as an https address on a binding that expects http, WCF rejects it.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Taking an EndpointAddress instead of a string lets the caller pass endpoint identity and
        ''' address headers along with the URI. A bare string cannot carry either.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This reads no configuration file; the binding and address are used exactly as given.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' ClientBase rejects Nothing for the binding or for the address with an
            ' ArgumentNullException, so both have to be built before the client is.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The interface member gets this prefixed name because the convenience overload below also
        ''' takes a single argument. If both shared one name, a call passing Nothing could bind to
        ''' either, since both parameters are reference types. Dispatch goes through the Implements
        ''' clause, so the public name does not affect which channel operation runs. Advanced
        ''' browsability hides the request-based member from IntelliSense under default settings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaTaxPayerByControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByControlPerson
            ' ClientBase opens the channel on first use. After a communication fault, calls
            ' through it throw CommunicationObjectFaultedException, so a faulted instance has to
            ' be aborted and replaced by a new client.
            Return MyBase.Channel.GetAmlaTaxPayerByControlPerson(request)
        End Function
        
        ''' <summary>
        ''' The synchronous form blocks the calling thread until the reply arrives or the binding's
        ''' send timeout elapses.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            ' A fresh request object is built on every call, so nothing from an earlier call
            ' carries over. Apart from the channel that ClientBase manages, the client keeps no
            ' state between calls.
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest()
            ' The string goes into the request exactly as given. Nothing here trims it, changes
            ' its case, or checks it for Nothing or for being empty.
            inValue.v_sControlPerson = v_sControlPerson
            ' The cast routes the call through the interface, so it lands on the request-based
            ' member above and not back on this overload. That holds whether or not the two
            ' members share a name.
            Dim retVal As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByControlPerson(inValue)
            ' Only the table leaves this method; the response wrapper is dropped. If the response
            ' holds no table, the caller gets Nothing rather than an empty table.
            ' UpdateAmlaTaxPayer accepts this table type, and the two GetAmlaTaxPayerByFund
            ' overloads return it too.
            Return retVal.GetAmlaTaxPayerByControlPersonResult
        End Function
        
        ''' <summary>
        ''' The prefixed name is needed here as well, because the public
        ''' GetAmlaTaxPayerByControlPersonAsync below also takes a single argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaTaxPayerByControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByControlPersonAsync
            ' The channel's task is passed back unchanged. No continuation runs in this client, so
            ' nothing here marshals the completion back to a captured context.
            Return MyBase.Channel.GetAmlaTaxPayerByControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' This returns the response wrapper, not the table: after awaiting, read
        ''' GetAmlaTaxPayerByControlPersonResult from it. The same holds for every Async overload in
        ''' this class. Service faults surface when the task is awaited.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPersonAsync(ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse)
            ' The request is built synchronously on the caller's thread, before the channel is
            ' asked for a task.
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest()
            inValue.v_sControlPerson = v_sControlPerson
            ' No Async or Await wraps this return. An exception the channel raises before it hands
            ' back a task therefore leaves this method directly, not inside the task.
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public UpdateAddress Sub also takes one argument. A caller that has
        ''' built its own UpdateAddressRequest reaches this member through the interface or by this
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAddress(ByVal request As SylaNia.RS_Security.UpdateAddressRequest) As SylaNia.RS_Security.UpdateAddressResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAddress
            ' The request goes to the channel exactly as the caller built it. No field is filled
            ' in or checked on the way.
            Return MyBase.Channel.UpdateAddress(request)
        End Function
        
        ''' <summary>
        ''' Nothing from the response reaches the caller. A failure on the service side is seen only
        ''' as an exception thrown from this call. The same applies to every Update, Add and Del
        ''' member declared as a Sub.
        ''' </summary>
        Public Sub UpdateAddress(ByVal v_DT As dsSDFTran.aaAAAAddressSdfDataTable)
            ' The table passed as v_DT goes on the request unchanged. No rows are filtered by
            ' RowState here, so the service decides which rows it acts on.
            Dim inValue As SylaNia.RS_Security.UpdateAddressRequest = New SylaNia.RS_Security.UpdateAddressRequest()
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAddressResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAddress(inValue)
        End Sub
        
        ''' <summary>
        ''' Its async overload also takes one argument, v_DT, so this interface member carries the
        ''' prefix too.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAddressAsync(ByVal request As SylaNia.RS_Security.UpdateAddressRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAddressResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAddressAsync
            Return MyBase.Channel.UpdateAddressAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the Sub, the async form hands back the response task. A caller can await it to
        ''' learn whether the update finished without an exception.
        ''' </summary>
        Public Function UpdateAddressAsync(ByVal v_DT As dsSDFTran.aaAAAAddressSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAddressResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAddressRequest = New SylaNia.RS_Security.UpdateAddressRequest()
            inValue.v_DT = v_DT
            ' If a caller starts this task and never awaits it, a failed update goes unobserved,
            ' because the failure stays inside the task.
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAddressAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public overload takes one String, v_Code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAddressByFundCode(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeRequest) As SylaNia.RS_Security.GetAddressByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetAddressByFundCode
            ' The response comes back from the channel as it is; the table inside it is read only
            ' by the overload that takes v_Code.
            Return MyBase.Channel.GetAddressByFundCode(request)
        End Function
        
        ''' <summary>
        ''' The returned table has the type UpdateAddress accepts. A caller can edit its rows and
        ''' pass the same table back through that Sub without any conversion.
        ''' </summary>
        Public Function GetAddressByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAddressByFundCodeRequest = New SylaNia.RS_Security.GetAddressByFundCodeRequest()
            ' v_Code is sent as given. An empty string and Nothing are both passed on, and the
            ' service decides what either one matches.
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Security.GetAddressByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAddressByFundCode(inValue)
            ' The table comes straight from GetAddressByFundCodeResult, with no check that it
            ' holds rows. An empty table and Nothing both reach the caller as they arrived.
            Return retVal.GetAddressByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed like its synchronous partner, since GetAddressByFundCodeAsync below takes a
        ''' single v_Code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAddressByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAddressByFundCodeAsync
            Return MyBase.Channel.GetAddressByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task yields a GetAddressByFundCodeResponse. Its GetAddressByFundCodeResult
        ''' holds the table the synchronous form would have returned.
        ''' </summary>
        Public Function GetAddressByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetAddressByFundCodeRequest = New SylaNia.RS_Security.GetAddressByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAddressByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This member keeps the plain operation name because its overload below takes two
        ''' arguments, so a one-argument call cannot be ambiguous between them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest) As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse Implements SylaNia.RS_Security.ISDFTranService.GetAddressByFundCodeAndPrincipal
            ' When this member is called directly, the caller fills both v_Code and v_Principal on
            ' the request. Nothing here supplies a default for a field left unset.
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetAddressByFundCode, so code written for one result also
        ''' works for the other.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest()
            ' Both arguments are String, so swapping them at the call site still compiles and
            ' sends the code as the principal. Each argument is paired with the request field of
            ' the same name.
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Dim retVal As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAddressByFundCodeAndPrincipal(inValue)
            ' Only GetAddressByFundCodeAndPrincipalResult is returned. If the service sent no
            ' table, the caller receives Nothing.
            Return retVal.GetAddressByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Keeps the plain name for the same reason as the synchronous member: the convenience
        ''' async overload below takes two arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAddressByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Both strings are stored on the request before the task is requested. Reassigning the
        ''' caller's variables afterwards cannot change what is sent.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAddressByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the plain name because its public overload takes two tables. A one-argument call
        ''' can only mean this request-based member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddCshStockSecurityWizardRequest) As SylaNia.RS_Security.AddCshStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.AddCshStockSecurityWizard
            ' A hand-built request is passed through unchanged, so DTCsh or DTSec left as Nothing
            ' on it goes out as Nothing.
            Return MyBase.Channel.AddCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The Boolean comes straight from the service; this client gives it no meaning of its own.
        ''' The same goes for the other wizard, DupFund, UpdImpRatio and DeleteImpRatio results.
        ''' </summary>
        Public Function AddCshStockSecurityWizard(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            ' DTCsh and DTSec come from two different typed datasets, dsSDFCash and dsSDFTran. The
            ' request keeps them as two separate fields.
            Dim inValue As SylaNia.RS_Security.AddCshStockSecurityWizardRequest = New SylaNia.RS_Security.AddCshStockSecurityWizardRequest()
            inValue.DTCsh = DTCsh
            ' DTSec has the type dsSDFTran.aaAAASecuritySdfDataTable in all five Add wizards. Only
            ' the first table's type differs from one wizard to the next.
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Security.AddCshStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddCshStockSecurityWizard(inValue)
            ' The Boolean is read from AddCshStockSecurityWizardResult. A False here is a normal
            ' return; a communication or service fault throws instead of producing False.
            Return retVal.AddCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' The async request member also keeps its plain name, because its convenience overload
        ''' takes two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddCshStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.AddCshStockSecurityWizardAsync
            Return MyBase.Channel.AddCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' The task carries the whole AddCshStockSecurityWizardResponse, not a Boolean. Read
        ''' AddCshStockSecurityWizardResult from the awaited response.
        ''' </summary>
        Public Function AddCshStockSecurityWizardAsync(ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddCshStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.AddCshStockSecurityWizardRequest = New SylaNia.RS_Security.AddCshStockSecurityWizardRequest()
            inValue.DTCsh = DTCsh
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name: the public overload takes six arguments, so it cannot be confused with this
        ''' single-parameter member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddBndStockSecurityWizardRequest) As SylaNia.RS_Security.AddBndStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.AddBndStockSecurityWizard
            ' When this is called directly, the caller sets all six request fields, including
            ' EffectMaturity and v_qRadioIndex. Nothing here fills them in.
            Return MyBase.Channel.AddBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' EffectMaturity is a Date and v_qRadioIndex an Integer, both value types. Passing Nothing
        ''' for them sends Date.MinValue and 0, not an empty value. v_qStockCode travels beside the
        ''' tables and is not read from DTSec here.
        ''' </summary>
        Public Function AddBndStockSecurityWizard(ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As Boolean
            ' Six values go into one request: three tables, a Date, a String and an Integer.
            Dim inValue As SylaNia.RS_Security.AddBndStockSecurityWizardRequest = New SylaNia.RS_Security.AddBndStockSecurityWizardRequest()
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            ' DTRating is a separate rating table from dsSDFBond. The request carries it beside
            ' DTBnd, not inside it.
            inValue.DTRating = DTRating
            ' EffectMaturity is assigned as the caller built it. Its Kind and its time of day are
            ' not adjusted here.
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            ' For example, passing 2 sends 2, while passing Nothing sends 0. On the wire the
            ' second cannot be told apart from an explicit 0.
            inValue.v_qRadioIndex = v_qRadioIndex
            Dim retVal As SylaNia.RS_Security.AddBndStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddBndStockSecurityWizard(inValue)
            ' The Boolean comes from the same response that completes the call. None of the tables
            ' sent in are read back from it.
            Return retVal.AddBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, because the six-argument async overload cannot be mistaken for this
        ''' one-parameter member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddBndStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.AddBndStockSecurityWizardAsync
            Return MyBase.Channel.AddBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same six fields as the synchronous form, so the two overloads send identical
        ''' requests for identical arguments.
        ''' </summary>
        Public Function AddBndStockSecurityWizardAsync(ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddBndStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.AddBndStockSecurityWizardRequest = New SylaNia.RS_Security.AddBndStockSecurityWizardRequest()
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            inValue.DTRating = DTRating
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qRadioIndex = v_qRadioIndex
            ' The returned task yields AddBndStockSecurityWizardResponse.
            ' AddBndStockSecurityWizardResult inside it holds the Boolean once the task is
            ' awaited.
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, since the convenience overload takes two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest) As SylaNia.RS_Security.AddEqtStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.AddEqtStockSecurityWizard
            ' The channel receives whatever DTEqt and DTSec the caller put on the request. The
            ' table types are fixed by the request class, not checked here.
            Return MyBase.Channel.AddEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The first table is dsSDFEquity.aaEqtSecurityPdfDataTable, the type
        ''' GetEqtSecurityByStockCode returns. DTSec has the type shared by all five Add wizards.
        ''' </summary>
        Public Function AddEqtStockSecurityWizard(ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Security.AddEqtStockSecurityWizardRequest()
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Security.AddEqtStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddEqtStockSecurityWizard(inValue)
            ' Whatever AddEqtStockSecurityWizardResult holds is returned. This overload does not
            ' combine it with any check of its own.
            Return retVal.AddEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, matching the two-table async overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddEqtStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.AddEqtStockSecurityWizardAsync
            Return MyBase.Channel.AddEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Await the task and read AddEqtStockSecurityWizardResult to get the Boolean.
        ''' </summary>
        Public Function AddEqtStockSecurityWizardAsync(ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddEqtStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Security.AddEqtStockSecurityWizardRequest()
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; the public overload takes two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddProStockSecurityWizardRequest) As SylaNia.RS_Security.AddProStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.AddProStockSecurityWizard
            ' Passes the request to the channel as it is, with no check that DTPro or DTSec has
            ' been set.
            Return MyBase.Channel.AddProStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The first table comes from dsProProFo, not from a dsSDF dataset.
        ''' GetaaProSecurityPdfByStockCode returns this same type.
        ''' </summary>
        Public Function AddProStockSecurityWizard(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Security.AddProStockSecurityWizardRequest = New SylaNia.RS_Security.AddProStockSecurityWizardRequest()
            inValue.DTPro = DTPro
            ' DTSec travels in the same request as DTPro, so the service receives both in a single
            ' call.
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Security.AddProStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddProStockSecurityWizard(inValue)
            ' Returns the Boolean from AddProStockSecurityWizardResult unchanged.
            Return retVal.AddProStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name for the same two-table reason.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddProStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.AddProStockSecurityWizardAsync
            Return MyBase.Channel.AddProStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task. Once it is awaited, AddProStockSecurityWizardResult inside it
        ''' holds the Boolean.
        ''' </summary>
        Public Function AddProStockSecurityWizardAsync(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddProStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.AddProStockSecurityWizardRequest = New SylaNia.RS_Security.AddProStockSecurityWizardRequest()
            inValue.DTPro = DTPro
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddProStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; the convenience overload takes DTDer and DTSec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddDerStockSecurityWizardRequest) As SylaNia.RS_Security.AddDerStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.AddDerStockSecurityWizard
            ' The request reaches the channel untouched. Any table the caller left unset travels
            ' as Nothing.
            Return MyBase.Channel.AddDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTDer has the type dsSDFDer.aaDerSecurityPdfDataTable, which GetDerSecurityByStockCode
        ''' returns. Like the other Add wizards, the product table comes first and DTSec second.
        ''' </summary>
        Public Function AddDerStockSecurityWizard(ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Security.AddDerStockSecurityWizardRequest = New SylaNia.RS_Security.AddDerStockSecurityWizardRequest()
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Security.AddDerStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddDerStockSecurityWizard(inValue)
            ' Returns AddDerStockSecurityWizardResult. A thrown exception, not False, signals that
            ' the call itself failed.
            Return retVal.AddDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload also takes two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddDerStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.AddDerStockSecurityWizardAsync
            Return MyBase.Channel.AddDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited response carries the Boolean in AddDerStockSecurityWizardResult.
        ''' </summary>
        Public Function AddDerStockSecurityWizardAsync(ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddDerStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.AddDerStockSecurityWizardRequest = New SylaNia.RS_Security.AddDerStockSecurityWizardRequest()
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; its public overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupCshStockSecurityWizardRequest) As SylaNia.RS_Security.DupCshStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.DupCshStockSecurityWizard
            ' A hand-built request must carry all four tables itself. Nothing here fills a missing
            ' one.
            Return MyBase.Channel.DupCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' All four tables ride in the one request message, so the service receives them in a
        ''' single call, not in separate round trips.
        ''' </summary>
        Public Function DupCshStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            ' The Dup wizards put DTSec first, while the Add wizards put the product table first.
            ' Arguments must follow each method's own order.
            Dim inValue As SylaNia.RS_Security.DupCshStockSecurityWizardRequest = New SylaNia.RS_Security.DupCshStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            ' DTRpt and DTLimit come from dsClReportWizard and dsSDFCompliance. No Add wizard
            ' sends either of these tables.
            inValue.DTRpt = DTRpt
            ' DTRpt and DTLimit have the same two types in all four Dup wizards, so the same pair
            ' of table types serves each of them.
            inValue.DTLimit = DTLimit
            Dim retVal As SylaNia.RS_Security.DupCshStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DupCshStockSecurityWizard(inValue)
            ' Returns DupCshStockSecurityWizardResult. None of the four tables sent are handed
            ' back.
            Return retVal.DupCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, because the async overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupCshStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.DupCshStockSecurityWizardAsync
            Return MyBase.Channel.DupCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Uses the same four-table order as the synchronous form: DTSec, DTCsh, DTRpt, DTLimit.
        ''' </summary>
        Public Function DupCshStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupCshStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.DupCshStockSecurityWizardRequest = New SylaNia.RS_Security.DupCshStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DupCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; the public overload takes five tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupBndStockSecurityWizardRequest) As SylaNia.RS_Security.DupBndStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.DupBndStockSecurityWizard
            ' Forwards the five-table request unchanged. The caller sets DTSecRating like the
            ' other fields.
            Return MyBase.Channel.DupBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' This is the bond form of the duplicate call. It sends DTSecRating as a fifth table in
        ''' the same request.
        ''' </summary>
        Public Function DupBndStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean
            ' DTSec comes first here, whereas AddBndStockSecurityWizard takes DTBnd first.
            ' Positional arguments copied from one call to the other would land in the wrong
            ' places.
            Dim inValue As SylaNia.RS_Security.DupBndStockSecurityWizardRequest = New SylaNia.RS_Security.DupBndStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' The rating field is DTSecRating here but DTRating in AddBndStockSecurityWizard,
            ' though both have the type aaBNDSecurityRatingPDFDataTable.
            inValue.DTSecRating = DTSecRating
            Dim retVal As SylaNia.RS_Security.DupBndStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DupBndStockSecurityWizard(inValue)
            ' The Boolean comes from DupBndStockSecurityWizardResult, unchanged.
            Return retVal.DupBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes five tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupBndStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.DupBndStockSecurityWizardAsync
            Return MyBase.Channel.DupBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the Add form, this takes no Date, String or Integer. Everything it sends is a
        ''' table.
        ''' </summary>
        Public Function DupBndStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsSDFBond.aaBNDSecurityRatingPDFDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupBndStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.DupBndStockSecurityWizardRequest = New SylaNia.RS_Security.DupBndStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            inValue.DTSecRating = DTSecRating
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DupBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; the public overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest) As SylaNia.RS_Security.DupEqtStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.DupEqtStockSecurityWizard
            ' Forwards the request as it is. DTEqt and the three other tables are whatever the
            ' caller set.
            Return MyBase.Channel.DupEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The order is DTSec, DTEqt, DTRpt, DTLimit, the same pattern as the Csh and Der duplicate
        ''' calls.
        ''' </summary>
        Public Function DupEqtStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Security.DupEqtStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As SylaNia.RS_Security.DupEqtStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DupEqtStockSecurityWizard(inValue)
            ' Returns DupEqtStockSecurityWizardResult without further checks.
            Return retVal.DupEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, because the async overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupEqtStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.DupEqtStockSecurityWizardAsync
            Return MyBase.Channel.DupEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited DupEqtStockSecurityWizardResponse holds the Boolean in
        ''' DupEqtStockSecurityWizardResult.
        ''' </summary>
        Public Function DupEqtStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupEqtStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Security.DupEqtStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DupEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name; the convenience overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupDerStockSecurityWizardRequest) As SylaNia.RS_Security.DupDerStockSecurityWizardResponse Implements SylaNia.RS_Security.ISDFTranService.DupDerStockSecurityWizard
            ' The request goes to the channel as built; nothing here adds DTRpt or DTLimit if they
            ' are missing.
            Return MyBase.Channel.DupDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTDer comes second, after DTSec. AddDerStockSecurityWizard takes it first.
        ''' </summary>
        Public Function DupDerStockSecurityWizard(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As SylaNia.RS_Security.DupDerStockSecurityWizardRequest = New SylaNia.RS_Security.DupDerStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As SylaNia.RS_Security.DupDerStockSecurityWizardResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DupDerStockSecurityWizard(inValue)
            ' Returns DupDerStockSecurityWizardResult unchanged.
            Return retVal.DupDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupDerStockSecurityWizardResponse) Implements SylaNia.RS_Security.ISDFTranService.DupDerStockSecurityWizardAsync
            Return MyBase.Channel.DupDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Same four fields, in the same order, as the synchronous form. Read
        ''' DupDerStockSecurityWizardResult after awaiting.
        ''' </summary>
        Public Function DupDerStockSecurityWizardAsync(ByVal DTSec As dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupDerStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Security.DupDerStockSecurityWizardRequest = New SylaNia.RS_Security.DupDerStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DupDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed because the public overload takes a single String, StockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetBndSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest) As SylaNia.RS_Security.GetBndSecurityByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetBndSecurityByStockCode
            ' The channel call returns the response wrapper whole; only the overload below unwraps
            ' it.
            Return MyBase.Channel.GetBndSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type that AddBndStockSecurityWizard and DupBndStockSecurityWizard send
        ''' as DTBnd.
        ''' </summary>
        Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As dsSDFBond.aaBndSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Security.GetBndSecurityByStockCodeRequest()
            ' StockCode is sent exactly as passed, with no trimming and no upper-casing.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetBndSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetBndSecurityByStockCode(inValue)
            ' If the response carries no table, Nothing is returned rather than an empty table.
            Return retVal.GetBndSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, because GetBndSecurityByStockCodeAsync below also takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetBndSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBndSecurityByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetBndSecurityByStockCodeAsync
            Return MyBase.Channel.GetBndSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table arrives in GetBndSecurityByStockCodeResult of the awaited response.
        ''' </summary>
        Public Function GetBndSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBndSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Security.GetBndSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetBndSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, since the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetCshSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest) As SylaNia.RS_Security.GetCshSecurityByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetCshSecurityByStockCode
            ' Hands the caller's request to the channel unchanged.
            Return MyBase.Channel.GetCshSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns dsSDFCash.aaCshSecurityPdfDataTable, the type sent as DTCsh by
        ''' AddCshStockSecurityWizard and DupCshStockSecurityWizard.
        ''' </summary>
        Public Function GetCshSecurityByStockCode(ByVal StockCode As String) As dsSDFCash.aaCshSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Security.GetCshSecurityByStockCodeRequest()
            ' StockCode is passed through as given; Nothing and an empty string are not told apart
            ' here.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetCshSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetCshSecurityByStockCode(inValue)
            ' Only the table is returned; the response wrapper is not kept.
            Return retVal.GetCshSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, because the async overload also takes a single StockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetCshSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetCshSecurityByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetCshSecurityByStockCodeAsync
            Return MyBase.Channel.GetCshSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting gives GetCshSecurityByStockCodeResponse. The table is in
        ''' GetCshSecurityByStockCodeResult.
        ''' </summary>
        Public Function GetCshSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetCshSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Security.GetCshSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetCshSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetEqtSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest) As SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetEqtSecurityByStockCode
            ' Passes the request straight to the channel and returns its response wrapper.
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns dsSDFEquity.aaEqtSecurityPdfDataTable, the type sent as DTEqt by the Eqt Add and
        ''' Dup wizards.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As dsSDFEquity.aaEqtSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest()
            ' StockCode is copied onto the request as is.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetEqtSecurityByStockCode(inValue)
            ' Returns GetEqtSecurityByStockCodeResult, or Nothing if the response holds no table.
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since its async overload takes a single String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetEqtSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetEqtSecurityByStockCodeAsync
            Return MyBase.Channel.GetEqtSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetEqtSecurityByStockCodeResult from the awaited response to get the table.
        ''' </summary>
        Public Function GetEqtSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetEqtSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one StockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetDerSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest) As SylaNia.RS_Security.GetDerSecurityByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetDerSecurityByStockCode
            ' The response wrapper goes back unchanged; the overload below extracts the table.
            Return MyBase.Channel.GetDerSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns dsSDFDer.aaDerSecurityPdfDataTable, the type the Der Add and Dup wizards send as
        ''' DTDer.
        ''' </summary>
        Public Function GetDerSecurityByStockCode(ByVal StockCode As String) As dsSDFDer.aaDerSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Security.GetDerSecurityByStockCodeRequest()
            ' StockCode goes out unchanged.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetDerSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetDerSecurityByStockCode(inValue)
            ' Returns only the table from GetDerSecurityByStockCodeResult.
            Return retVal.GetDerSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetDerSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetDerSecurityByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetDerSecurityByStockCodeAsync
            Return MyBase.Channel.GetDerSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited response's GetDerSecurityByStockCodeResult holds the table.
        ''' </summary>
        Public Function GetDerSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetDerSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Security.GetDerSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetDerSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, since the public overload takes one String, v_sStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetaaProSecurityPdfByStockCode(ByVal request As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest) As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetaaProSecurityPdfByStockCode
            ' The channel receives the caller's request as built.
            Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_sStockCode here, not StockCode as in the other by-stock-code lookups.
        ''' Returns the dsProProFo table that AddProStockSecurityWizard sends as DTPro.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As dsProProFo.aaProSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest()
            ' The stock code is set on the request unchanged.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetaaProSecurityPdfByStockCode(inValue)
            ' Returns GetaaProSecurityPdfByStockCodeResult; Nothing passes through if no table
            ' came back.
            Return retVal.GetaaProSecurityPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, because the async overload takes a single argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetaaProSecurityPdfByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetaaProSecurityPdfByStockCodeAsync
            Return MyBase.Channel.GetaaProSecurityPdfByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Await the task and read GetaaProSecurityPdfByStockCodeResult for the table.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetaaProSecurityPdfByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateStrategy Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateStrategy(ByVal request As SylaNia.RS_Security.UpdateStrategyRequest) As SylaNia.RS_Security.UpdateStrategyResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateStrategy
            ' Returns the channel's response wrapper. Only this member, not the Sub, gives the
            ' caller access to it.
            Return MyBase.Channel.UpdateStrategy(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAStrategySdfDataTable, the type GetStrategySdf and GetStrategyByCode return,
        ''' so a fetched table can be edited and sent back.
        ''' </summary>
        Public Sub UpdateStrategy(ByVal v_DT As dsSDFTran.aaAAAStrategySdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateStrategyRequest = New SylaNia.RS_Security.UpdateStrategyRequest()
            ' The table goes onto the request as it stands, including any rows the caller added,
            ' changed or deleted.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateStrategyResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateStrategy(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since UpdateStrategyAsync below takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateStrategyAsync(ByVal request As SylaNia.RS_Security.UpdateStrategyRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateStrategyAsync
            Return MyBase.Channel.UpdateStrategyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task instead of discarding the response, so awaiting it confirms
        ''' the update completed without an exception.
        ''' </summary>
        Public Function UpdateStrategyAsync(ByVal v_DT As dsSDFTran.aaAAAStrategySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyResponse)
            Dim inValue As SylaNia.RS_Security.UpdateStrategyRequest = New SylaNia.RS_Security.UpdateStrategyRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateStrategyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Keeps the plain name because its overload takes no arguments, so the two are told apart
        ''' by argument count alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdf(ByVal request As SylaNia.RS_Security.GetStrategySdfRequest) As SylaNia.RS_Security.GetStrategySdfResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategySdf
            ' Sends whatever request the caller passes, even though it has no values to carry.
            Return MyBase.Channel.GetStrategySdf(request)
        End Function
        
        ''' <summary>
        ''' The request carries no fields. Each call still goes to the service, because this client
        ''' keeps no cache.
        ''' </summary>
        Public Function GetStrategySdf() As dsSDFTran.aaAAAStrategySdfDataTable
            ' A request object is still built, because the interface defines each operation in
            ' terms of request and response messages.
            Dim inValue As SylaNia.RS_Security.GetStrategySdfRequest = New SylaNia.RS_Security.GetStrategySdfRequest()
            Dim retVal As SylaNia.RS_Security.GetStrategySdfResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategySdf(inValue)
            ' Returns the table from GetStrategySdfResult, or Nothing if the response holds none.
            Return retVal.GetStrategySdfResult
        End Function
        
        ''' <summary>
        ''' Plain name, as GetStrategySdfAsync below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdfAsync(ByVal request As SylaNia.RS_Security.GetStrategySdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategySdfResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategySdfAsync
            Return MyBase.Channel.GetStrategySdfAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited response carries the table in GetStrategySdfResult.
        ''' </summary>
        Public Function GetStrategySdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategySdfResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategySdfRequest = New SylaNia.RS_Security.GetStrategySdfRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategySdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetStrategyByCode(ByVal request As SylaNia.RS_Security.GetStrategyByCodeRequest) As SylaNia.RS_Security.GetStrategyByCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyByCode
            ' The channel's response is returned whole; the table is unwrapped only in the
            ' overload below.
            Return MyBase.Channel.GetStrategyByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetStrategySdf, so code that handles the full list also
        ''' handles this result.
        ''' </summary>
        Public Function GetStrategyByCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaAAAStrategySdfDataTable
            Dim inValue As SylaNia.RS_Security.GetStrategyByCodeRequest = New SylaNia.RS_Security.GetStrategyByCodeRequest()
            ' v_sStrategyCode is sent as given, with no normalisation.
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As SylaNia.RS_Security.GetStrategyByCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyByCode(inValue)
            ' Returns GetStrategyByCodeResult. A code that matches nothing yields whatever table,
            ' possibly empty, the service returns.
            Return retVal.GetStrategyByCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes a single String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetStrategyByCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyByCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyByCodeAsync
            Return MyBase.Channel.GetStrategyByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetStrategyByCodeResult after awaiting the task.
        ''' </summary>
        Public Function GetStrategyByCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyByCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyByCodeRequest = New SylaNia.RS_Security.GetStrategyByCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateStrategyStockSdf Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateStrategyStockSdf(ByVal request As SylaNia.RS_Security.UpdateStrategyStockSdfRequest) As SylaNia.RS_Security.UpdateStrategyStockSdfResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateStrategyStockSdf
            ' Forwards the request unchanged and returns the response wrapper.
            Return MyBase.Channel.UpdateStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named DT here, not v_DT as in UpdateStrategy. It takes the table type
        ''' returned by GetStrategyStockSdf, GetStrategyStockByStrategyCode and
        ''' GetStrategyStockByStrategyCodeStockCode.
        ''' </summary>
        Public Sub UpdateStrategyStockSdf(ByVal DT As dsSDFTran.aaAAAStrategyStockSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateStrategyStockSdfRequest = New SylaNia.RS_Security.UpdateStrategyStockSdfRequest()
            ' The table is set on the request field named DT as passed.
            inValue.DT = DT
            Dim retVal As SylaNia.RS_Security.UpdateStrategyStockSdfResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateStrategyStockSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, as the async overload also takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateStrategyStockSdfAsync(ByVal request As SylaNia.RS_Security.UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyStockSdfResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateStrategyStockSdfAsync
            Return MyBase.Channel.UpdateStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the returned task is where a failed update to the strategy stock table shows
        ''' up.
        ''' </summary>
        Public Function UpdateStrategyStockSdfAsync(ByVal DT As dsSDFTran.aaAAAStrategyStockSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyStockSdfResponse)
            Dim inValue As SylaNia.RS_Security.UpdateStrategyStockSdfRequest = New SylaNia.RS_Security.UpdateStrategyStockSdfRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdf(ByVal request As SylaNia.RS_Security.GetStrategyStockSdfRequest) As SylaNia.RS_Security.GetStrategyStockSdfResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockSdf
            ' The request passed in is handed to the channel without change.
            Return MyBase.Channel.GetStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAStrategyStockSdfDataTable, the type UpdateStrategyStockSdf accepts.
        ''' </summary>
        Public Function GetStrategyStockSdf() As dsSDFTran.aaAAAStrategyStockSdfDataTable
            ' The request is built even though no field is set on it.
            Dim inValue As SylaNia.RS_Security.GetStrategyStockSdfRequest = New SylaNia.RS_Security.GetStrategyStockSdfRequest()
            Dim retVal As SylaNia.RS_Security.GetStrategyStockSdfResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockSdf(inValue)
            ' Returns GetStrategyStockSdfResult unchanged.
            Return retVal.GetStrategyStockSdfResult
        End Function
        
        ''' <summary>
        ''' Plain name, since GetStrategyStockSdfAsync below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdfAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockSdfResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockSdfAsync
            Return MyBase.Channel.GetStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetStrategyStockSdfResult once the task is awaited.
        ''' </summary>
        Public Function GetStrategyStockSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockSdfResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyStockSdfRequest = New SylaNia.RS_Security.GetStrategyStockSdfRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetStrategyStockByStrategyCode(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCode
            ' Returns the channel's response wrapper as it is.
            Return MyBase.Channel.GetStrategyStockByStrategyCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetStrategyStockSdf.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest()
            ' v_sStrategyCode goes onto the request as passed.
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCode(inValue)
            ' Only the table from GetStrategyStockByStrategyCodeResult is handed back.
            Return retVal.GetStrategyStockByStrategyCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes a single String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetStrategyStockByStrategyCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Await and read GetStrategyStockByStrategyCodeResult for the table.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCodeStockCode
            ' The caller fills both v_sStrategyCode and v_sStockCode on a hand-built request.
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same strategy stock table type as the other strategy stock queries, which
        ''' UpdateStrategyStockSdf accepts.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest()
            ' Both arguments are String, so swapping them compiles but sends the stock code as the
            ' strategy code.
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCodeStockCode(inValue)
            ' Returns GetStrategyStockByStrategyCodeStockCodeResult, or Nothing if the response
            ' holds no table.
            Return retVal.GetStrategyStockByStrategyCodeStockCodeResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCodeStockCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Both strings are set before the task is requested. The table comes back in
        ''' GetStrategyStockByStrategyCodeStockCodeResult.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCodeStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCodeExchange
            ' Forwards the request untouched.
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchange(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable, a different type from
        ''' the other strategy stock queries. UpdateStrategyStockSdf does not accept it.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            ' v_sExchange is sent as text without checks.
            inValue.v_sExchange = v_sExchange
            Dim retVal As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCodeExchange(inValue)
            ' Returns only GetStrategyStockByStrategyCodeExchangeResult.
            Return retVal.GetStrategyStockByStrategyCodeExchangeResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyStockByStrategyCodeExchangeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchangeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetStrategyStockByStrategyCodeExchangeResult from the awaited response. Its type
        ''' differs from the other strategy stock results.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sExchange = v_sExchange
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyStockByStrategyCodeExchangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentage(ByVal request As SylaNia.RS_Security.GetStrategyPercentageRequest) As SylaNia.RS_Security.GetStrategyPercentageResponse Implements SylaNia.RS_Security.ISDFTranService.GetStrategyPercentage
            ' The Double stays inside the response wrapper when this member is used.
            Return MyBase.Channel.GetStrategyPercentage(request)
        End Function
        
        ''' <summary>
        ''' The Double from the service is returned as is, with no rounding here.
        ''' </summary>
        Public Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
            ' A Double cannot be Nothing, so this overload either returns a number or throws. It
            ' has no separate not-found value.
            Dim inValue As SylaNia.RS_Security.GetStrategyPercentageRequest = New SylaNia.RS_Security.GetStrategyPercentageRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            ' The two strings map by name to v_sStrategyCode and v_sStockCode. Swapped arguments
            ' still compile.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.GetStrategyPercentageResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyPercentage(inValue)
            ' For example, a reply of 12.5 is returned as 12.5; nothing here scales it to 0.125 or
            ' turns it into a percentage.
            Return retVal.GetStrategyPercentageResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentageAsync(ByVal request As SylaNia.RS_Security.GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyPercentageResponse) Implements SylaNia.RS_Security.ISDFTranService.GetStrategyPercentageAsync
            Return MyBase.Channel.GetStrategyPercentageAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited response holds the Double in GetStrategyPercentageResult.
        ''' </summary>
        Public Function GetStrategyPercentageAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyPercentageResponse)
            Dim inValue As SylaNia.RS_Security.GetStrategyPercentageRequest = New SylaNia.RS_Security.GetStrategyPercentageRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetStrategyPercentageAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one argument, the Integer iShadowFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByShadowFlag(ByVal request As SylaNia.RS_Security.GetFundByShadowFlagRequest) As SylaNia.RS_Security.GetFundByShadowFlagResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundByShadowFlag
            ' The request goes to the channel as given.
            Return MyBase.Channel.GetFundByShadowFlag(request)
        End Function
        
        ''' <summary>
        ''' iShadowFlag is an Integer, so Nothing goes out as 0.
        ''' </summary>
        Public Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As dsSDFTran.aaAAAFundSdfDataTable
            ' Returns aaAAAFundSdfDataTable, the same type as GetFundByCode and
            ' GetFundByFundPrefix, which UpdateFund accepts.
            Dim inValue As SylaNia.RS_Security.GetFundByShadowFlagRequest = New SylaNia.RS_Security.GetFundByShadowFlagRequest()
            ' The Integer is copied as is; any value, negative ones included, is sent without a
            ' range check.
            inValue.iShadowFlag = iShadowFlag
            Dim retVal As SylaNia.RS_Security.GetFundByShadowFlagResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByShadowFlag(inValue)
            ' Returns GetFundByShadowFlagResult unchanged.
            Return retVal.GetFundByShadowFlagResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByShadowFlagAsync(ByVal request As SylaNia.RS_Security.GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByShadowFlagResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundByShadowFlagAsync
            Return MyBase.Channel.GetFundByShadowFlagAsync(request)
        End Function
        
        ''' <summary>
        ''' iShadowFlag is an Integer here too, so Nothing becomes 0. The table is in
        ''' GetFundByShadowFlagResult after awaiting.
        ''' </summary>
        Public Function GetFundByShadowFlagAsync(ByVal iShadowFlag As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByShadowFlagResponse)
            Dim inValue As SylaNia.RS_Security.GetFundByShadowFlagRequest = New SylaNia.RS_Security.GetFundByShadowFlagRequest()
            inValue.iShadowFlag = iShadowFlag
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByShadowFlagAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes four arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUp(ByVal request As SylaNia.RS_Security.GetFundListLookUpRequest) As SylaNia.RS_Security.GetFundListLookUpResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundListLookUp
            ' A hand-built request sends whatever values its four fields hold.
            Return MyBase.Channel.GetFundListLookUp(request)
        End Function
        
        ''' <summary>
        ''' All four parameters are value types, so Nothing sends False or 0. v_bFundCycle and
        ''' v_iFundCycle travel as separate fields, and this client does not tie one to the other.
        ''' </summary>
        Public Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As dsSDFTran.aaAAAFundSdfLookUpDataTable
            ' Returns aaAAAFundSdfLookUpDataTable. That is a different type from the
            ' paaAAAFundSdfLookUpDataTable GetFundLookUp returns.
            Dim inValue As SylaNia.RS_Security.GetFundListLookUpRequest = New SylaNia.RS_Security.GetFundListLookUpRequest()
            ' For example, passing (True, False, 0, 0) sends v_bAllActive as True, v_bFundCycle as
            ' False and both Integers as 0.
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            ' v_iUTFlag is sent with no range check.
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Dim retVal As SylaNia.RS_Security.GetFundListLookUpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundListLookUp(inValue)
            ' Returns GetFundListLookUpResult.
            Return retVal.GetFundListLookUpResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes four arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundListLookUpResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundListLookUpAsync
            Return MyBase.Channel.GetFundListLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same four fields as the synchronous form. Read GetFundListLookUpResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetFundListLookUpAsync(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundListLookUpResponse)
            Dim inValue As SylaNia.RS_Security.GetFundListLookUpRequest = New SylaNia.RS_Security.GetFundListLookUpRequest()
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundListLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String, Code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByCode(ByVal request As SylaNia.RS_Security.GetFundByCodeRequest) As SylaNia.RS_Security.GetFundByCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundByCode
            ' The caller's request is passed to the channel untouched.
            Return MyBase.Channel.GetFundByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the fund table type UpdateFund accepts, so a fetched fund can be edited and sent
        ''' back.
        ''' </summary>
        Public Function GetFundByCode(ByVal Code As String) As dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundByCodeRequest = New SylaNia.RS_Security.GetFundByCodeRequest()
            ' Code goes onto the request field named Code unchanged.
            inValue.Code = Code
            Dim retVal As SylaNia.RS_Security.GetFundByCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByCode(inValue)
            ' Returns GetFundByCodeResult, or Nothing if no table came back.
            Return retVal.GetFundByCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByCodeAsync(ByVal request As SylaNia.RS_Security.GetFundByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundByCodeAsync
            Return MyBase.Channel.GetFundByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table arrives in GetFundByCodeResult of the awaited response.
        ''' </summary>
        Public Function GetFundByCodeAsync(ByVal Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetFundByCodeRequest = New SylaNia.RS_Security.GetFundByCodeRequest()
            inValue.Code = Code
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByFundPrefix(ByVal request As SylaNia.RS_Security.GetFundByFundPrefixRequest) As SylaNia.RS_Security.GetFundByFundPrefixResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundByFundPrefix
            ' Forwards the request and returns the wrapper whole.
            Return MyBase.Channel.GetFundByFundPrefix(request)
        End Function
        
        ''' <summary>
        ''' Returns the same fund table type as GetFundByCode.
        ''' </summary>
        Public Function GetFundByFundPrefix(ByVal FundPrefix As String) As dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundByFundPrefixRequest = New SylaNia.RS_Security.GetFundByFundPrefixRequest()
            ' FundPrefix is sent exactly as given; no wildcard is added here.
            inValue.FundPrefix = FundPrefix
            Dim retVal As SylaNia.RS_Security.GetFundByFundPrefixResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByFundPrefix(inValue)
            ' Only GetFundByFundPrefixResult is returned.
            Return retVal.GetFundByFundPrefixResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes a single String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByFundPrefixAsync(ByVal request As SylaNia.RS_Security.GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundPrefixResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundByFundPrefixAsync
            Return MyBase.Channel.GetFundByFundPrefixAsync(request)
        End Function
        
        ''' <summary>
        ''' Await the task and read GetFundByFundPrefixResult.
        ''' </summary>
        Public Function GetFundByFundPrefixAsync(ByVal FundPrefix As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundPrefixResponse)
            Dim inValue As SylaNia.RS_Security.GetFundByFundPrefixRequest = New SylaNia.RS_Security.GetFundByFundPrefixRequest()
            inValue.FundPrefix = FundPrefix
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByFundPrefixAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateFund Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateFund(ByVal request As SylaNia.RS_Security.UpdateFundRequest) As SylaNia.RS_Security.UpdateFundResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateFund
            ' Returns the response wrapper the Sub form does not pass on.
            Return MyBase.Channel.UpdateFund(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAFundSdfDataTable, the type returned by GetFundByCode, GetFundByFundPrefix and
        ''' GetFundByShadowFlag. A tbl_aaAAAFundSDFAllDataTable from GetTbl_aaAAAFundSDF has a
        ''' different type and is not accepted.
        ''' </summary>
        Public Sub UpdateFund(ByVal DT As dsSDFTran.aaAAAFundSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateFundRequest = New SylaNia.RS_Security.UpdateFundRequest()
            ' The table is set on the DT field as passed.
            inValue.DT = DT
            Dim retVal As SylaNia.RS_Security.UpdateFundResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateFund(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, as UpdateFundAsync takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateFundAsync(ByVal request As SylaNia.RS_Security.UpdateFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateFundAsync
            Return MyBase.Channel.UpdateFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task, so awaiting it shows whether the fund update completed
        ''' without an exception.
        ''' </summary>
        Public Function UpdateFundAsync(ByVal DT As dsSDFTran.aaAAAFundSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundResponse)
            Dim inValue As SylaNia.RS_Security.UpdateFundRequest = New SylaNia.RS_Security.UpdateFundRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUp(ByVal request As SylaNia.RS_Security.GetFundLookUpRequest) As SylaNia.RS_Security.GetFundLookUpResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundLookUp
            ' Passes the request through unchanged.
            Return MyBase.Channel.GetFundLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is sent as text. This client neither parses nor bounds it.
        ''' </summary>
        Public Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As dsSDFTran.paaAAAFundSdfLookUpDataTable
            ' Returns paaAAAFundSdfLookUpDataTable, a different type from GetFundListLookUp's
            ' result.
            Dim inValue As SylaNia.RS_Security.GetFundLookUpRequest = New SylaNia.RS_Security.GetFundLookUpRequest()
            ' Both arguments are String, so passing the select-top text first compiles but sends
            ' it as the fund code.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As SylaNia.RS_Security.GetFundLookUpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundLookUp(inValue)
            ' Returns GetFundLookUpResult.
            Return retVal.GetFundLookUpResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundLookUpResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundLookUpAsync
            Return MyBase.Channel.GetFundLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop travels as text here too. Read GetFundLookUpResult after awaiting.
        ''' </summary>
        Public Function GetFundLookUpAsync(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundLookUpResponse)
            Dim inValue As SylaNia.RS_Security.GetFundLookUpRequest = New SylaNia.RS_Security.GetFundLookUpRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundList(ByVal request As SylaNia.RS_Security.GetAllFundListRequest) As SylaNia.RS_Security.GetAllFundListResponse Implements SylaNia.RS_Security.ISDFTranService.GetAllFundList
            ' Forwards the request to the channel as it is.
            Return MyBase.Channel.GetAllFundList(request)
        End Function
        
        ''' <summary>
        ''' Returns paaAAAFundSdfListDataTable. No other member in this class returns this type.
        ''' </summary>
        Public Function GetAllFundList() As dsSDFTran.paaAAAFundSdfListDataTable
            ' A request object is built even though no field is set on it.
            Dim inValue As SylaNia.RS_Security.GetAllFundListRequest = New SylaNia.RS_Security.GetAllFundListRequest()
            Dim retVal As SylaNia.RS_Security.GetAllFundListResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAllFundList(inValue)
            ' Returns GetAllFundListResult.
            Return retVal.GetAllFundListResult
        End Function
        
        ''' <summary>
        ''' Plain name, as GetAllFundListAsync takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundListAsync(ByVal request As SylaNia.RS_Security.GetAllFundListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAllFundListResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAllFundListAsync
            Return MyBase.Channel.GetAllFundListAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited response carries the table in GetAllFundListResult.
        ''' </summary>
        Public Function GetAllFundListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAllFundListResponse)
            Dim inValue As SylaNia.RS_Security.GetAllFundListRequest = New SylaNia.RS_Security.GetAllFundListRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAllFundListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes five strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFund(ByVal request As SylaNia.RS_Security.DupFundRequest) As SylaNia.RS_Security.DupFundResponse Implements SylaNia.RS_Security.ISDFTranService.DupFund
            ' A hand-built request must carry all five strings itself.
            Return MyBase.Channel.DupFund(request)
        End Function
        
        ''' <summary>
        ''' Five strings go out in one request, each set to the request field of the same name. Two
        ''' arguments swapped at the call site still compile and are sent in their swapped places,
        ''' so source and target codes must be passed in this order.
        ''' </summary>
        Public Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
            ' Five String fields are filled from five String parameters. The compiler cannot catch
            ' a transposed pair, so named arguments make calls safer to read.
            Dim inValue As SylaNia.RS_Security.DupFundRequest = New SylaNia.RS_Security.DupFundRequest()
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            ' Passing Nothing for any of the five sends Nothing in that field, since no defaults
            ' are applied here.
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            Dim retVal As SylaNia.RS_Security.DupFundResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DupFund(inValue)
            ' Returns DupFundResult unchanged.
            Return retVal.DupFundResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes five strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFundAsync(ByVal request As SylaNia.RS_Security.DupFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupFundResponse) Implements SylaNia.RS_Security.ISDFTranService.DupFundAsync
            Return MyBase.Channel.DupFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same five fields in the same order as the synchronous form. Read DupFundResult
        ''' after awaiting.
        ''' </summary>
        Public Function DupFundAsync(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupFundResponse)
            Dim inValue As SylaNia.RS_Security.DupFundRequest = New SylaNia.RS_Security.DupFundRequest()
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DupFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String, FundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundRptGrpByFundCode(ByVal request As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest) As SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundRptGrpByFundCode
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetFundRptGrpByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAFundGrpAssignSdfDataTable, the type UpdateFundGroup accepts.
        ''' </summary>
        Public Function GetFundRptGrpByFundCode(ByVal FundCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest()
            ' FundCode is sent as given.
            inValue.FundCode = FundCode
            Dim retVal As SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundRptGrpByFundCode(inValue)
            ' Returns GetFundRptGrpByFundCodeResult, or Nothing if no table came back.
            Return retVal.GetFundRptGrpByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundRptGrpByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundRptGrpByFundCodeAsync
            Return MyBase.Channel.GetFundRptGrpByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetFundRptGrpByFundCodeResult of the awaited response.
        ''' </summary>
        Public Function GetFundRptGrpByFundCodeAsync(ByVal FundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest()
            inValue.FundCode = FundCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundRptGrpByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrp(ByVal request As SylaNia.RS_Security.GetFundRptGrpRequest) As SylaNia.RS_Security.GetFundRptGrpResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundRptGrp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetFundRptGrpByFundCode.
        ''' </summary>
        Public Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundRptGrpRequest = New SylaNia.RS_Security.GetFundRptGrpRequest()
            ' FundCode and GrpCode map to fields of the same names. Swapped arguments still
            ' compile.
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Dim retVal As SylaNia.RS_Security.GetFundRptGrpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundRptGrp(inValue)
            ' Returns GetFundRptGrpResult.
            Return retVal.GetFundRptGrpResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrpAsync(ByVal request As SylaNia.RS_Security.GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundRptGrpAsync
            Return MyBase.Channel.GetFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetFundRptGrpResult from the awaited response.
        ''' </summary>
        Public Function GetFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Security.GetFundRptGrpRequest = New SylaNia.RS_Security.GetFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public AddFundRptGrp Sub takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrp(ByVal request As SylaNia.RS_Security.AddFundRptGrpRequest) As SylaNia.RS_Security.AddFundRptGrpResponse Implements SylaNia.RS_Security.ISDFTranService.AddFundRptGrp
            ' Returns the response wrapper, which the Sub form does not hand back.
            Return MyBase.Channel.AddFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Whether adding a pair that already exists fails is decided by the service. This Sub
        ''' returns nothing in either case.
        ''' </summary>
        Public Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            ' The pair is sent as two separate strings, not as a table.
            Dim inValue As SylaNia.RS_Security.AddFundRptGrpRequest = New SylaNia.RS_Security.AddFundRptGrpRequest()
            inValue.FundCode = FundCode
            ' GrpCode is set after FundCode; each goes to the field of the same name.
            inValue.GrpCode = GrpCode
            Dim retVal As SylaNia.RS_Security.AddFundRptGrpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrpAsync(ByVal request As SylaNia.RS_Security.AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddFundRptGrpResponse) Implements SylaNia.RS_Security.ISDFTranService.AddFundRptGrpAsync
            Return MyBase.Channel.AddFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting this task is the way to learn whether the add completed without an exception.
        ''' </summary>
        Public Function AddFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Security.AddFundRptGrpRequest = New SylaNia.RS_Security.AddFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public DelFundRptGrp Sub takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrp(ByVal request As SylaNia.RS_Security.DelFundRptGrpRequest) As SylaNia.RS_Security.DelFundRptGrpResponse Implements SylaNia.RS_Security.ISDFTranService.DelFundRptGrp
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.DelFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Whether deleting a pair that does not exist fails is decided by the service. This Sub
        ''' reports nothing back.
        ''' </summary>
        Public Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            ' Uses the same two fields as AddFundRptGrp, FundCode and GrpCode, but a different
            ' request type, so the two operations cannot be mixed up at the channel.
            Dim inValue As SylaNia.RS_Security.DelFundRptGrpRequest = New SylaNia.RS_Security.DelFundRptGrpRequest()
            inValue.FundCode = FundCode
            ' GrpCode is sent as given.
            inValue.GrpCode = GrpCode
            Dim retVal As SylaNia.RS_Security.DelFundRptGrpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DelFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Plain name, as the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrpAsync(ByVal request As SylaNia.RS_Security.DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DelFundRptGrpResponse) Implements SylaNia.RS_Security.ISDFTranService.DelFundRptGrpAsync
            Return MyBase.Channel.DelFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the returned task is where a failed delete becomes visible.
        ''' </summary>
        Public Function DelFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DelFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Security.DelFundRptGrpRequest = New SylaNia.RS_Security.DelFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DelFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByFundGroup(ByVal request As SylaNia.RS_Security.GetFundByFundGroupRequest) As SylaNia.RS_Security.GetFundByFundGroupResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundByFundGroup
            ' The request passes to the channel as built.
            Return MyBase.Channel.GetFundByFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Despite the name, this returns the assignment table aaAAAFundGrpAssignSdfDataTable, not
        ''' the fund table that GetFundByCode returns.
        ''' </summary>
        Public Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundByFundGroupRequest = New SylaNia.RS_Security.GetFundByFundGroupRequest()
            ' v_strFundGrpCode is sent as given.
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As SylaNia.RS_Security.GetFundByFundGroupResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByFundGroup(inValue)
            ' Returns GetFundByFundGroupResult.
            Return retVal.GetFundByFundGroupResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundByFundGroupAsync(ByVal request As SylaNia.RS_Security.GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundGroupResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundByFundGroupAsync
            Return MyBase.Channel.GetFundByFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The assignment table is in GetFundByFundGroupResult once the task is awaited.
        ''' </summary>
        Public Function GetFundByFundGroupAsync(ByVal v_strFundGrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundGroupResponse)
            Dim inValue As SylaNia.RS_Security.GetFundByFundGroupRequest = New SylaNia.RS_Security.GetFundByFundGroupRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundByFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateFundGroup Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateFundGroup(ByVal request As SylaNia.RS_Security.UpdateFundGroupRequest) As SylaNia.RS_Security.UpdateFundGroupResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateFundGroup
            ' Returns the response wrapper unchanged.
            Return MyBase.Channel.UpdateFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAFundGrpAssignSdfDataTable. UpdateaaAAAFundGrpSdf takes
        ''' aaAAAFundGrpSdfDataTable instead, so the two updates work on different table types.
        ''' </summary>
        Public Sub UpdateFundGroup(ByVal v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateFundGroupRequest = New SylaNia.RS_Security.UpdateFundGroupRequest()
            ' The table is set on the request as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateFundGroupResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateFundGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateFundGroupAsync(ByVal request As SylaNia.RS_Security.UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundGroupResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateFundGroupAsync
            Return MyBase.Channel.UpdateFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task; await it to see whether the update threw.
        ''' </summary>
        Public Function UpdateFundGroupAsync(ByVal v_DT As dsSDFTran.aaAAAFundGrpAssignSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundGroupResponse)
            Dim inValue As SylaNia.RS_Security.UpdateFundGroupRequest = New SylaNia.RS_Security.UpdateFundGroupRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public AddGeneralSecurity Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_AddGeneralSecurity(ByVal request As SylaNia.RS_Security.AddGeneralSecurityRequest) As SylaNia.RS_Security.AddGeneralSecurityResponse Implements SylaNia.RS_Security.ISDFTranService.AddGeneralSecurity
            ' Forwards the request and returns the wrapper.
            Return MyBase.Channel.AddGeneralSecurity(request)
        End Function
        
        ''' <summary>
        ''' DT has the type the wizards send as DTSec. Here it is sent alone, without a product
        ''' table.
        ''' </summary>
        Public Sub AddGeneralSecurity(ByVal DT As dsSDFTran.aaAAASecuritySdfDataTable)
            Dim inValue As SylaNia.RS_Security.AddGeneralSecurityRequest = New SylaNia.RS_Security.AddGeneralSecurityRequest()
            ' The table goes onto the field named DT unchanged.
            inValue.DT = DT
            Dim retVal As SylaNia.RS_Security.AddGeneralSecurityResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).AddGeneralSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_AddGeneralSecurityAsync(ByVal request As SylaNia.RS_Security.AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddGeneralSecurityResponse) Implements SylaNia.RS_Security.ISDFTranService.AddGeneralSecurityAsync
            Return MyBase.Channel.AddGeneralSecurityAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task is where a failed add surfaces.
        ''' </summary>
        Public Function AddGeneralSecurityAsync(ByVal DT As dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddGeneralSecurityResponse)
            Dim inValue As SylaNia.RS_Security.AddGeneralSecurityRequest = New SylaNia.RS_Security.AddGeneralSecurityRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).AddGeneralSecurityAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetSecuritysByProductType(ByVal request As SylaNia.RS_Security.GetSecuritysByProductTypeRequest) As SylaNia.RS_Security.GetSecuritysByProductTypeResponse Implements SylaNia.RS_Security.ISDFTranService.GetSecuritysByProductType
            ' Passes the request through unchanged.
            Return MyBase.Channel.GetSecuritysByProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAASecuritySdfDataTable, the same type as GetSecurityByStockCode,
        ''' GetSecurityByInactive99 and the wizards' DTSec.
        ''' </summary>
        Public Function GetSecuritysByProductType(ByVal ProductType As String) As dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As SylaNia.RS_Security.GetSecuritysByProductTypeRequest = New SylaNia.RS_Security.GetSecuritysByProductTypeRequest()
            ' ProductType is sent as given. GetProductTypeByStockCode returns a String that fits
            ' here by type, but this client does not check that the value is one the service
            ' accepts.
            inValue.ProductType = ProductType
            Dim retVal As SylaNia.RS_Security.GetSecuritysByProductTypeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecuritysByProductType(inValue)
            ' Returns GetSecuritysByProductTypeResult.
            Return retVal.GetSecuritysByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetSecuritysByProductTypeAsync(ByVal request As SylaNia.RS_Security.GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecuritysByProductTypeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetSecuritysByProductTypeAsync
            Return MyBase.Channel.GetSecuritysByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetSecuritysByProductTypeResult after awaiting.
        ''' </summary>
        Public Function GetSecuritysByProductTypeAsync(ByVal ProductType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecuritysByProductTypeResponse)
            Dim inValue As SylaNia.RS_Security.GetSecuritysByProductTypeRequest = New SylaNia.RS_Security.GetSecuritysByProductTypeRequest()
            inValue.ProductType = ProductType
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecuritysByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetSecurityByStockCodeRequest) As SylaNia.RS_Security.GetSecurityByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetSecurityByStockCode
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same security table type as GetSecuritysByProductType.
        ''' </summary>
        Public Function GetSecurityByStockCode(ByVal StockCode As String) As dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As SylaNia.RS_Security.GetSecurityByStockCodeRequest = New SylaNia.RS_Security.GetSecurityByStockCodeRequest()
            ' StockCode is sent as given.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityByStockCode(inValue)
            ' Returns GetSecurityByStockCodeResult, or Nothing if no table came back.
            Return retVal.GetSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetSecurityByStockCodeAsync
            Return MyBase.Channel.GetSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetSecurityByStockCodeResult of the awaited response.
        ''' </summary>
        Public Function GetSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetSecurityByStockCodeRequest = New SylaNia.RS_Security.GetSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetProductTypeByStockCode(ByVal request As SylaNia.RS_Security.GetProductTypeByStockCodeRequest) As SylaNia.RS_Security.GetProductTypeByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetProductTypeByStockCode
            ' Forwards the request untouched.
            Return MyBase.Channel.GetProductTypeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, not a table.
        ''' </summary>
        Public Function GetProductTypeByStockCode(ByVal StockCode As String) As String
            Dim inValue As SylaNia.RS_Security.GetProductTypeByStockCodeRequest = New SylaNia.RS_Security.GetProductTypeByStockCodeRequest()
            ' StockCode is set on the request unchanged.
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Security.GetProductTypeByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetProductTypeByStockCode(inValue)
            ' Whatever string the response holds is returned. If it holds Nothing, Nothing is
            ' returned, so callers that compare it should allow for that.
            Return retVal.GetProductTypeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetProductTypeByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetProductTypeByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetProductTypeByStockCodeAsync
            Return MyBase.Channel.GetProductTypeByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The String is in GetProductTypeByStockCodeResult after awaiting.
        ''' </summary>
        Public Function GetProductTypeByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetProductTypeByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetProductTypeByStockCodeRequest = New SylaNia.RS_Security.GetProductTypeByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetProductTypeByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUp(ByVal request As SylaNia.RS_Security.GetSecurityLookUpRequest) As SylaNia.RS_Security.GetSecurityLookUpResponse Implements SylaNia.RS_Security.ISDFTranService.GetSecurityLookUp
            ' Passes the request to the channel as it is.
            Return MyBase.Channel.GetSecurityLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_strTop is passed through as text, unchecked, just like the select-top argument of the
        ''' fund lookup.
        ''' </summary>
        Public Function GetSecurityLookUp(ByVal v_strStockCode As String, ByVal v_strTop As String) As dsSDFTran.paaAAASecuritySdfLookUpDataTable
            ' Returns paaAAASecuritySdfLookUpDataTable, the same type as
            ' GetSecurityLookUpByProductType, so one handler can serve both results.
            Dim inValue As SylaNia.RS_Security.GetSecurityLookUpRequest = New SylaNia.RS_Security.GetSecurityLookUpRequest()
            inValue.v_strStockCode = v_strStockCode
            ' Both arguments are String, so reversing them compiles but sends the top value as the
            ' stock code.
            inValue.v_strTop = v_strTop
            Dim retVal As SylaNia.RS_Security.GetSecurityLookUpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityLookUp(inValue)
            ' Returns GetSecurityLookUpResult.
            Return retVal.GetSecurityLookUpResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpAsync(ByVal request As SylaNia.RS_Security.GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpResponse) Implements SylaNia.RS_Security.ISDFTranService.GetSecurityLookUpAsync
            Return MyBase.Channel.GetSecurityLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' v_strTop is sent as text here too. Read GetSecurityLookUpResult after awaiting.
        ''' </summary>
        Public Function GetSecurityLookUpAsync(ByVal v_strStockCode As String, ByVal v_strTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpResponse)
            Dim inValue As SylaNia.RS_Security.GetSecurityLookUpRequest = New SylaNia.RS_Security.GetSecurityLookUpRequest()
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTop = v_strTop
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductType(ByVal request As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest) As SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse Implements SylaNia.RS_Security.ISDFTranService.GetSecurityLookUpByProductType
            ' A hand-built request sends all three fields as the caller set them.
            Return MyBase.Channel.GetSecurityLookUpByProductType(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is sent as text without parsing or range checks here.
        ''' </summary>
        Public Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As dsSDFTran.paaAAASecuritySdfLookUpDataTable
            ' Returns the same lookup table type as GetSecurityLookUp.
            Dim inValue As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest()
            inValue.v_sStockCode = v_sStockCode
            ' v_sProductType sits between the stock code and the top value. All three are String,
            ' so their order matters at the call site.
            inValue.v_sProductType = v_sProductType
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityLookUpByProductType(inValue)
            ' Returns GetSecurityLookUpByProductTypeResult.
            Return retVal.GetSecurityLookUpByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal request As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetSecurityLookUpByProductTypeAsync
            Return MyBase.Channel.GetSecurityLookUpByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same three fields as the synchronous form. Read
        ''' GetSecurityLookUpByProductTypeResult after awaiting.
        ''' </summary>
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse)
            Dim inValue As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityLookUpByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99(ByVal request As SylaNia.RS_Security.GetSecurityByInactive99Request) As SylaNia.RS_Security.GetSecurityByInactive99Response Implements SylaNia.RS_Security.ISDFTranService.GetSecurityByInactive99
            ' Forwards the request as built.
            Return MyBase.Channel.GetSecurityByInactive99(request)
        End Function
        
        ''' <summary>
        ''' Returns the same security table type as GetSecurityByStockCode. The request carries no
        ''' argument that selects rows.
        ''' </summary>
        Public Function GetSecurityByInactive99() As dsSDFTran.aaAAASecuritySdfDataTable
            ' A request object is created even though no field is set.
            Dim inValue As SylaNia.RS_Security.GetSecurityByInactive99Request = New SylaNia.RS_Security.GetSecurityByInactive99Request()
            Dim retVal As SylaNia.RS_Security.GetSecurityByInactive99Response = CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityByInactive99(inValue)
            ' Returns GetSecurityByInactive99Result.
            Return retVal.GetSecurityByInactive99Result
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99Async(ByVal request As SylaNia.RS_Security.GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByInactive99Response) Implements SylaNia.RS_Security.ISDFTranService.GetSecurityByInactive99Async
            Return MyBase.Channel.GetSecurityByInactive99Async(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetSecurityByInactive99Result once the task is awaited.
        ''' </summary>
        Public Function GetSecurityByInactive99Async() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByInactive99Response)
            Dim inValue As SylaNia.RS_Security.GetSecurityByInactive99Request = New SylaNia.RS_Security.GetSecurityByInactive99Request()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetSecurityByInactive99Async(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethod(ByVal request As SylaNia.RS_Security.GetValuationMethodRequest) As SylaNia.RS_Security.GetValuationMethodResponse Implements SylaNia.RS_Security.ISDFTranService.GetValuationMethod
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetValuationMethod(request)
        End Function
        
        ''' <summary>
        ''' Returns a String. Nothing here maps or validates it.
        ''' </summary>
        Public Function GetValuationMethod(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As String
            Dim inValue As SylaNia.RS_Security.GetValuationMethodRequest = New SylaNia.RS_Security.GetValuationMethodRequest()
            ' Product type and security type are both String, so their order must match the
            ' parameter list.
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Dim retVal As SylaNia.RS_Security.GetValuationMethodResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetValuationMethod(inValue)
            ' Returns GetValuationMethodResult. If it is Nothing, the caller receives Nothing.
            Return retVal.GetValuationMethodResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethodAsync(ByVal request As SylaNia.RS_Security.GetValuationMethodRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetValuationMethodResponse) Implements SylaNia.RS_Security.ISDFTranService.GetValuationMethodAsync
            Return MyBase.Channel.GetValuationMethodAsync(request)
        End Function
        
        ''' <summary>
        ''' The String is in GetValuationMethodResult after awaiting.
        ''' </summary>
        Public Function GetValuationMethodAsync(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetValuationMethodResponse)
            Dim inValue As SylaNia.RS_Security.GetValuationMethodRequest = New SylaNia.RS_Security.GetValuationMethodRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetValuationMethodAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingField(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest) As SylaNia.RS_Security.GetBoAAAUPricingFieldResponse Implements SylaNia.RS_Security.ISDFTranService.GetBoAAAUPricingField
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetBoAAAUPricingField(request)
        End Function
        
        ''' <summary>
        ''' Returns dsClSetting.BoAAAUPricingFieldDataTable, the only type here from dsClSetting,
        ''' shared with GetBoAAAUPricingFieldByGroupID.
        ''' </summary>
        Public Function GetBoAAAUPricingField() As dsClSetting.BoAAAUPricingFieldDataTable
            ' A request is built even though no field is set.
            Dim inValue As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Security.GetBoAAAUPricingFieldRequest()
            Dim retVal As SylaNia.RS_Security.GetBoAAAUPricingFieldResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetBoAAAUPricingField(inValue)
            ' Returns GetBoAAAUPricingFieldResult.
            Return retVal.GetBoAAAUPricingFieldResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingFieldAsync(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldResponse) Implements SylaNia.RS_Security.ISDFTranService.GetBoAAAUPricingFieldAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetBoAAAUPricingFieldResult from the awaited response.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldResponse)
            Dim inValue As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Security.GetBoAAAUPricingFieldRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetBoAAAUPricingFieldAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetBoAAAUPricingFieldByGroupID(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest) As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse Implements SylaNia.RS_Security.ISDFTranService.GetBoAAAUPricingFieldByGroupID
            ' Returns the response wrapper as it is.
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetBoAAAUPricingField.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest()
            ' v_sGroupID is sent as text; no numeric parsing happens here.
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetBoAAAUPricingFieldByGroupID(inValue)
            ' Returns GetBoAAAUPricingFieldByGroupIDResult.
            Return retVal.GetBoAAAUPricingFieldByGroupIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse) Implements SylaNia.RS_Security.ISDFTranService.GetBoAAAUPricingFieldByGroupIDAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetBoAAAUPricingFieldByGroupIDResult after awaiting.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal v_sGroupID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse)
            Dim inValue As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest()
            inValue.v_sGroupID = v_sGroupID
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetBoAAAUPricingFieldByGroupIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundType(ByVal request As SylaNia.RS_Security.GetFundTypeRequest) As SylaNia.RS_Security.GetFundTypeResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundType
            ' Passes the request to the channel unchanged.
            Return MyBase.Channel.GetFundType(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAFundTypeSdfDataTable. No member in this class sends that type back to the
        ''' service.
        ''' </summary>
        Public Function GetFundType() As dsSDFTran.aaAAAFundTypeSdfDataTable
            ' The request is created with no field set.
            Dim inValue As SylaNia.RS_Security.GetFundTypeRequest = New SylaNia.RS_Security.GetFundTypeRequest()
            Dim retVal As SylaNia.RS_Security.GetFundTypeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundType(inValue)
            ' Returns GetFundTypeResult.
            Return retVal.GetFundTypeResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTypeAsync(ByVal request As SylaNia.RS_Security.GetFundTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundTypeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundTypeAsync
            Return MyBase.Channel.GetFundTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table arrives in GetFundTypeResult of the awaited response.
        ''' </summary>
        Public Function GetFundTypeAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundTypeResponse)
            Dim inValue As SylaNia.RS_Security.GetFundTypeRequest = New SylaNia.RS_Security.GetFundTypeRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroup(ByVal request As SylaNia.RS_Security.GetFundGroupRequest) As SylaNia.RS_Security.GetFundGroupResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundGroup
            ' Forwards the request untouched.
            Return MyBase.Channel.GetFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAFundGrpSdfDataTable, the type UpdateaaAAAFundGrpSdf accepts. It is not the
        ''' assignment table that UpdateFundGroup takes.
        ''' </summary>
        Public Function GetFundGroup() As dsSDFTran.aaAAAFundGrpSdfDataTable
            ' No field is set on this request before it is sent.
            Dim inValue As SylaNia.RS_Security.GetFundGroupRequest = New SylaNia.RS_Security.GetFundGroupRequest()
            Dim retVal As SylaNia.RS_Security.GetFundGroupResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroup(inValue)
            ' Returns GetFundGroupResult.
            Return retVal.GetFundGroupResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupAsync(ByVal request As SylaNia.RS_Security.GetFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupAsync
            Return MyBase.Channel.GetFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetFundGroupResult after awaiting the task.
        ''' </summary>
        Public Function GetFundGroupAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupResponse)
            Dim inValue As SylaNia.RS_Security.GetFundGroupRequest = New SylaNia.RS_Security.GetFundGroupRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUp(ByVal request As SylaNia.RS_Security.GetFundGroupLookUpRequest) As SylaNia.RS_Security.GetFundGroupLookUpResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupLookUp
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetFundGroupLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop travels as text and is not validated by this client.
        ''' </summary>
        Public Function GetFundGroupLookUp(ByVal v_sFundGrp As String, ByVal v_sTop As String) As dsSDFTran.paaAAAFundGrpSdfLookUpDataTable
            ' Returns paaAAAFundGrpSdfLookUpDataTable, a lookup type distinct from the fund group
            ' table itself.
            Dim inValue As SylaNia.RS_Security.GetFundGroupLookUpRequest = New SylaNia.RS_Security.GetFundGroupLookUpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            ' v_sTop is set after v_sFundGrp; both are String, so argument order matters.
            inValue.v_sTop = v_sTop
            Dim retVal As SylaNia.RS_Security.GetFundGroupLookUpResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupLookUp(inValue)
            ' Returns GetFundGroupLookUpResult.
            Return retVal.GetFundGroupLookUpResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupLookUpResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupLookUpAsync
            Return MyBase.Channel.GetFundGroupLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' v_sTop travels as text here too. Read GetFundGroupLookUpResult after awaiting.
        ''' </summary>
        Public Function GetFundGroupLookUpAsync(ByVal v_sFundGrp As String, ByVal v_sTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupLookUpResponse)
            Dim inValue As SylaNia.RS_Security.GetFundGroupLookUpRequest = New SylaNia.RS_Security.GetFundGroupLookUpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sTop = v_sTop
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundGroupByFundGrpType(ByVal request As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest) As SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupByFundGrpType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundGroupByFundGrpType(request)
        End Function
        
        ''' <summary>
        ''' Returns the same fund group table type as GetFundGroup.
        ''' </summary>
        Public Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest()
            ' v_sFundGrpType is sent as given.
            inValue.v_sFundGrpType = v_sFundGrpType
            Dim retVal As SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupByFundGrpType(inValue)
            ' Returns GetFundGroupByFundGrpTypeResult.
            Return retVal.GetFundGroupByFundGrpTypeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundGroupByFundGrpTypeAsync(ByVal request As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupByFundGrpTypeAsync
            Return MyBase.Channel.GetFundGroupByFundGrpTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetFundGroupByFundGrpTypeResult once awaited.
        ''' </summary>
        Public Function GetFundGroupByFundGrpTypeAsync(ByVal v_sFundGrpType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse)
            Dim inValue As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest()
            inValue.v_sFundGrpType = v_sFundGrpType
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupByFundGrpTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundGroupByDARUserID(ByVal request As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest) As SylaNia.RS_Security.GetFundGroupByDARUserIDResponse Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupByDARUserID
            ' Passes the request to the channel as built.
            Return MyBase.Channel.GetFundGroupByDARUserID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same fund group table type as GetFundGroup, filtered by a user ID string.
        ''' </summary>
        Public Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Security.GetFundGroupByDARUserIDRequest()
            ' v_sUserID is sent as given; this client does not attach the caller's own identity.
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_Security.GetFundGroupByDARUserIDResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupByDARUserID(inValue)
            ' Returns GetFundGroupByDARUserIDResult.
            Return retVal.GetFundGroupByDARUserIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetFundGroupByDARUserIDAsync(ByVal request As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByDARUserIDResponse) Implements SylaNia.RS_Security.ISDFTranService.GetFundGroupByDARUserIDAsync
            Return MyBase.Channel.GetFundGroupByDARUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetFundGroupByDARUserIDResult from the awaited response.
        ''' </summary>
        Public Function GetFundGroupByDARUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByDARUserIDResponse)
            Dim inValue As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Security.GetFundGroupByDARUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetFundGroupByDARUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateaaAAAFundGrpSdf Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateaaAAAFundGrpSdf(ByVal request As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest) As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateaaAAAFundGrpSdf
            ' Returns the response wrapper that the Sub does not pass on.
            Return MyBase.Channel.UpdateaaAAAFundGrpSdf(request)
        End Function
        
        ''' <summary>
        ''' Takes the table type GetFundGroup, GetFundGroupByFundGrpType and GetFundGroupByDARUserID
        ''' return, so their results can be edited and sent back here.
        ''' </summary>
        Public Sub UpdateaaAAAFundGrpSdf(ByVal v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest()
            ' The table is set on v_DT as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateaaAAAFundGrpSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateaaAAAFundGrpSdfAsync(ByVal request As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateaaAAAFundGrpSdfAsync
            Return MyBase.Channel.UpdateaaAAAFundGrpSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task reveals whether this update threw.
        ''' </summary>
        Public Function UpdateaaAAAFundGrpSdfAsync(ByVal v_DT As dsSDFTran.aaAAAFundGrpSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse)
            Dim inValue As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateaaAAAFundGrpSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDF(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest) As SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAAFundSDF
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTbl_aaAAAFundSDF(request)
        End Function
        
        ''' <summary>
        ''' Returns tbl_aaAAAFundSDFAllDataTable. This is a different type from
        ''' aaAAAFundSdfDataTable, so UpdateFund does not accept it as it is.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDF() As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            ' A request object is built with no field set.
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest()
            Dim retVal As SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAAFundSDF(inValue)
            ' Returns GetTbl_aaAAAFundSDFResult.
            Return retVal.GetTbl_aaAAAFundSDFResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDFAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse) Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAAFundSDFAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetTbl_aaAAAFundSDFResult after awaiting.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse)
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAAFundSDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTbl_aaAAAFundSDFByFundCode(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest) As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAAFundSDFByFundCode
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same tbl_ fund table type as GetTbl_aaAAAFundSDF.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCode(ByVal v_sFundCode As String) As dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest()
            ' v_sFundCode is sent as given.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAAFundSDFByFundCode(inValue)
            ' Returns GetTbl_aaAAAFundSDFByFundCodeResult.
            Return retVal.GetTbl_aaAAAFundSDFByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAAFundSDFByFundCodeAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetTbl_aaAAAFundSDFByFundCodeResult after awaiting.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAAFundSDFByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDF(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest) As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAASecuritySDF
            ' Forwards the request as given.
            Return MyBase.Channel.GetTbl_aaAAASecuritySDF(request)
        End Function
        
        ''' <summary>
        ''' Returns tbl_aaAAASecuritySDFAllDataTable, a different type from
        ''' aaAAASecuritySdfDataTable. AddGeneralSecurity and the wizards do not accept it as it is.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDF() As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            ' No field is set on this request.
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest()
            Dim retVal As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAASecuritySDF(inValue)
            ' Returns GetTbl_aaAAASecuritySDFResult.
            Return retVal.GetTbl_aaAAASecuritySDFResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDFAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse) Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAASecuritySDFAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetTbl_aaAAASecuritySDFResult of the awaited response.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse)
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAASecuritySDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCode(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest) As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCode
            ' Passes the request through unchanged.
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same tbl_ security table type as GetTbl_aaAAASecuritySDF.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCode(ByVal v_sStockCode As String) As dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest()
            ' v_sStockCode is sent as given.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCode(inValue)
            ' Returns GetTbl_aaAAASecuritySDFByStockCodeResult.
            Return retVal.GetTbl_aaAAASecuritySDFByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCodeAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetTbl_aaAAASecuritySDFByStockCodeResult after awaiting.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetImpRatioByFund(ByVal request As SylaNia.RS_Security.GetImpRatioByFundRequest) As SylaNia.RS_Security.GetImpRatioByFundResponse Implements SylaNia.RS_Security.ISDFTranService.GetImpRatioByFund
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetImpRatioByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns dsSDFEquity.aaAAAImpureRatioPdfDataTable. Changes go back through UpdImpRatio
        ''' and DeleteImpRatio, which take scalar keys instead of a table.
        ''' </summary>
        Public Function GetImpRatioByFund(ByVal v_sFundCode As String) As dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetImpRatioByFundRequest = New SylaNia.RS_Security.GetImpRatioByFundRequest()
            ' v_sFundCode is sent as given.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As SylaNia.RS_Security.GetImpRatioByFundResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetImpRatioByFund(inValue)
            ' Returns GetImpRatioByFundResult.
            Return retVal.GetImpRatioByFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetImpRatioByFundAsync(ByVal request As SylaNia.RS_Security.GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundResponse) Implements SylaNia.RS_Security.ISDFTranService.GetImpRatioByFundAsync
            Return MyBase.Channel.GetImpRatioByFundAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetImpRatioByFundResult once awaited.
        ''' </summary>
        Public Function GetImpRatioByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundResponse)
            Dim inValue As SylaNia.RS_Security.GetImpRatioByFundRequest = New SylaNia.RS_Security.GetImpRatioByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetImpRatioByFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStock(ByVal request As SylaNia.RS_Security.GetImpRatioByFundStockRequest) As SylaNia.RS_Security.GetImpRatioByFundStockResponse Implements SylaNia.RS_Security.ISDFTranService.GetImpRatioByFundStock
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetImpRatioByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Returns the same ratio table type as GetImpRatioByFund, keyed by both fund and stock
        ''' code.
        ''' </summary>
        Public Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As SylaNia.RS_Security.GetImpRatioByFundStockRequest = New SylaNia.RS_Security.GetImpRatioByFundStockRequest()
            ' Fund code first, stock code second. Both are String, so swapped arguments still
            ' compile.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.GetImpRatioByFundStockResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetImpRatioByFundStock(inValue)
            ' Returns GetImpRatioByFundStockResult.
            Return retVal.GetImpRatioByFundStockResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStockAsync(ByVal request As SylaNia.RS_Security.GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundStockResponse) Implements SylaNia.RS_Security.ISDFTranService.GetImpRatioByFundStockAsync
            Return MyBase.Channel.GetImpRatioByFundStockAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetImpRatioByFundStockResult after awaiting.
        ''' </summary>
        Public Function GetImpRatioByFundStockAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundStockResponse)
            Dim inValue As SylaNia.RS_Security.GetImpRatioByFundStockRequest = New SylaNia.RS_Security.GetImpRatioByFundStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetImpRatioByFundStockAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes three arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatio(ByVal request As SylaNia.RS_Security.UpdImpRatioRequest) As SylaNia.RS_Security.UpdImpRatioResponse Implements SylaNia.RS_Security.ISDFTranService.UpdImpRatio
            ' A hand-built request sends v_dImpRatio exactly as the caller set it.
            Return MyBase.Channel.UpdImpRatio(request)
        End Function
        
        ''' <summary>
        ''' v_dImpRatio is a Double. Values with no exact binary form, such as 0.1, are sent as the
        ''' nearest double.
        ''' </summary>
        Public Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean
            ' The fund and stock codes act as the key and v_dImpRatio as the value. No row or
            ' table is sent.
            Dim inValue As SylaNia.RS_Security.UpdImpRatioRequest = New SylaNia.RS_Security.UpdImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' The Double is assigned unchanged. It is not rounded or range-checked here, so
            ' negative values or values above 1 go out as given.
            inValue.v_dImpRatio = v_dImpRatio
            Dim retVal As SylaNia.RS_Security.UpdImpRatioResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdImpRatio(inValue)
            ' Returns UpdImpRatioResult.
            Return retVal.UpdImpRatioResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes three arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatioAsync(ByVal request As SylaNia.RS_Security.UpdImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdImpRatioResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdImpRatioAsync
            Return MyBase.Channel.UpdImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same three fields as the synchronous form. Read UpdImpRatioResult after
        ''' awaiting.
        ''' </summary>
        Public Function UpdImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdImpRatioResponse)
            Dim inValue As SylaNia.RS_Security.UpdImpRatioRequest = New SylaNia.RS_Security.UpdImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dImpRatio = v_dImpRatio
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatio(ByVal request As SylaNia.RS_Security.DeleteImpRatioRequest) As SylaNia.RS_Security.DeleteImpRatioResponse Implements SylaNia.RS_Security.ISDFTranService.DeleteImpRatio
            ' Returns the response wrapper whole.
            Return MyBase.Channel.DeleteImpRatio(request)
        End Function
        
        ''' <summary>
        ''' Uses the same two keys as UpdImpRatio, with no ratio value. Returns a Boolean rather
        ''' than nothing.
        ''' </summary>
        Public Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As SylaNia.RS_Security.DeleteImpRatioRequest = New SylaNia.RS_Security.DeleteImpRatioRequest()
            ' v_sFundCode and v_sStockCode are both String; keep their order.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Security.DeleteImpRatioResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).DeleteImpRatio(inValue)
            ' Returns DeleteImpRatioResult.
            Return retVal.DeleteImpRatioResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatioAsync(ByVal request As SylaNia.RS_Security.DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DeleteImpRatioResponse) Implements SylaNia.RS_Security.ISDFTranService.DeleteImpRatioAsync
            Return MyBase.Channel.DeleteImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Read DeleteImpRatioResult from the awaited response.
        ''' </summary>
        Public Function DeleteImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DeleteImpRatioResponse)
            Dim inValue As SylaNia.RS_Security.DeleteImpRatioRequest = New SylaNia.RS_Security.DeleteImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).DeleteImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateAmla Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmla(ByVal request As SylaNia.RS_Security.UpdateAmlaRequest) As SylaNia.RS_Security.UpdateAmlaResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAmla
            ' Forwards the request and returns the wrapper.
            Return MyBase.Channel.UpdateAmla(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAAMLAsdfDataTable, the type GetAmlaByFundCode returns.
        ''' </summary>
        Public Sub UpdateAmla(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaRequest = New SylaNia.RS_Security.UpdateAmlaRequest()
            ' v_DT is set on the request as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAmlaResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmla(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaAsync
            Return MyBase.Channel.UpdateAmlaAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task is where a failed update shows.
        ''' </summary>
        Public Function UpdateAmlaAsync(ByVal v_DT As dsSDFTran.aaAAAAMLAsdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaRequest = New SylaNia.RS_Security.UpdateAmlaRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaByFundCodeRequest) As SylaNia.RS_Security.GetAmlaByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaByFundCode
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetAmlaByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmla accepts, so a fetched table can be edited and sent
        ''' back.
        ''' </summary>
        Public Function GetAmlaByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAMLAsdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaByFundCodeRequest = New SylaNia.RS_Security.GetAmlaByFundCodeRequest()
            ' v_Code is sent as given.
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Security.GetAmlaByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaByFundCode(inValue)
            ' Returns GetAmlaByFundCodeResult.
            Return retVal.GetAmlaByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaByFundCodeAsync
            Return MyBase.Channel.GetAmlaByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetAmlaByFundCodeResult after awaiting.
        ''' </summary>
        Public Function GetAmlaByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaByFundCodeRequest = New SylaNia.RS_Security.GetAmlaByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateTaxPayer Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateTaxPayer(ByVal request As SylaNia.RS_Security.UpdateTaxPayerRequest) As SylaNia.RS_Security.UpdateTaxPayerResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateTaxPayer
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAATaxPayerSdfDataTable. This is not the aaAAAAmlaTaxPayerSdfDataTable that
        ''' UpdateAmlaTaxPayer takes; the two are separate types.
        ''' </summary>
        Public Sub UpdateTaxPayer(ByVal v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateTaxPayerRequest = New SylaNia.RS_Security.UpdateTaxPayerRequest()
            ' v_DT goes onto the request as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateTaxPayerResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateTaxPayerAsync(ByVal request As SylaNia.RS_Security.UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateTaxPayerResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateTaxPayerAsync
            Return MyBase.Channel.UpdateTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task; awaiting it confirms the update completed without an
        ''' exception.
        ''' </summary>
        Public Function UpdateTaxPayerAsync(ByVal v_DT As dsSDFTran.aaAAATaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateTaxPayerResponse)
            Dim inValue As SylaNia.RS_Security.UpdateTaxPayerRequest = New SylaNia.RS_Security.UpdateTaxPayerRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTaxPayerByClientCode(ByVal request As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest) As SylaNia.RS_Security.GetTaxPayerByClientCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetTaxPayerByClientCode
            ' Returns the response wrapper as it is.
            Return MyBase.Channel.GetTaxPayerByClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateTaxPayer accepts.
        ''' </summary>
        Public Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As dsSDFTran.aaAAATaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Security.GetTaxPayerByClientCodeRequest()
            ' v_ClientCode is sent as given.
            inValue.v_ClientCode = v_ClientCode
            Dim retVal As SylaNia.RS_Security.GetTaxPayerByClientCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetTaxPayerByClientCode(inValue)
            ' Returns GetTaxPayerByClientCodeResult.
            Return retVal.GetTaxPayerByClientCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetTaxPayerByClientCodeAsync(ByVal request As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTaxPayerByClientCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetTaxPayerByClientCodeAsync
            Return MyBase.Channel.GetTaxPayerByClientCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetTaxPayerByClientCodeResult after awaiting.
        ''' </summary>
        Public Function GetTaxPayerByClientCodeAsync(ByVal v_ClientCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTaxPayerByClientCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Security.GetTaxPayerByClientCodeRequest()
            inValue.v_ClientCode = v_ClientCode
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetTaxPayerByClientCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateAmlaPrincipal Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaPrincipal(ByVal request As SylaNia.RS_Security.UpdateAmlaPrincipalRequest) As SylaNia.RS_Security.UpdateAmlaPrincipalResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaPrincipal
            ' Passes the request through unchanged.
            Return MyBase.Channel.UpdateAmlaPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAAmlaPrincipalSdfDataTable. GetAmlaPrincipalByFundCode,
        ''' GetAmlaPrincipalByFundCodeAndPrincipal and GetAmlaPrincipalSdf all return this type.
        ''' </summary>
        Public Sub UpdateAmlaPrincipal(ByVal v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaPrincipalRequest = New SylaNia.RS_Security.UpdateAmlaPrincipalRequest()
            ' v_DT is set as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAmlaPrincipalResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaPrincipal(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaPrincipalAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaPrincipalResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaPrincipalAsync
            Return MyBase.Channel.UpdateAmlaPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the returned task surfaces any failure of this update.
        ''' </summary>
        Public Function UpdateAmlaPrincipalAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaPrincipalResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaPrincipalRequest = New SylaNia.RS_Security.UpdateAmlaPrincipalRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaPrincipalByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest) As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalByFundCode
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetAmlaPrincipalByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the principal table type UpdateAmlaPrincipal accepts.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest()
            ' v_Code is sent as given.
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalByFundCode(inValue)
            ' Returns GetAmlaPrincipalByFundCodeResult.
            Return retVal.GetAmlaPrincipalByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaPrincipalByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalByFundCodeAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetAmlaPrincipalByFundCodeResult once awaited.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the same principal table type as GetAmlaPrincipalByFundCode.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
            ' The fields here are v_Code and v_Principal. GetAmlaControlPersonByFundAndPrincipal
            ' uses v_sFundCode and v_sPrincipal, so each request keeps its own field names.
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Dim retVal As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipal(inValue)
            ' Returns GetAmlaPrincipalByFundCodeAndPrincipalResult.
            Return retVal.GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetAmlaPrincipalByFundCodeAndPrincipalResult after awaiting.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the overload below takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdf(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest) As SylaNia.RS_Security.GetAmlaPrincipalSdfResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalSdf
            ' Passes the request as built.
            Return MyBase.Channel.GetAmlaPrincipalSdf(request)
        End Function
        
        ''' <summary>
        ''' Returns the same principal table type, with no filter argument.
        ''' </summary>
        Public Function GetAmlaPrincipalSdf() As dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            ' No field is set on this request.
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Security.GetAmlaPrincipalSdfRequest()
            Dim retVal As SylaNia.RS_Security.GetAmlaPrincipalSdfResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalSdf(inValue)
            ' Returns GetAmlaPrincipalSdfResult.
            Return retVal.GetAmlaPrincipalSdfResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdfAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalSdfResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaPrincipalSdfAsync
            Return MyBase.Channel.GetAmlaPrincipalSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetAmlaPrincipalSdfResult after awaiting.
        ''' </summary>
        Public Function GetAmlaPrincipalSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalSdfResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Security.GetAmlaPrincipalSdfRequest()
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaPrincipalSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateAmlaTagging Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaTagging(ByVal request As SylaNia.RS_Security.UpdateAmlaTaggingRequest) As SylaNia.RS_Security.UpdateAmlaTaggingResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaTagging
            ' Returns the response wrapper.
            Return MyBase.Channel.UpdateAmlaTagging(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAAmlaTaggingSdfDataTable, the type both tagging lookups return.
        ''' </summary>
        Public Sub UpdateAmlaTagging(ByVal v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaTaggingRequest = New SylaNia.RS_Security.UpdateAmlaTaggingRequest()
            ' v_DT is set as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAmlaTaggingResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaTaggingAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaggingResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaTaggingAsync
            Return MyBase.Channel.UpdateAmlaTaggingAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task is where a failed tagging update surfaces.
        ''' </summary>
        Public Function UpdateAmlaTaggingAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaTaggingSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaggingResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaTaggingRequest = New SylaNia.RS_Security.UpdateAmlaTaggingRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaTaggingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaTaggingByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest) As SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaggingByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the tagging table type UpdateAmlaTagging accepts.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest()
            ' v_Code is sent as given.
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaggingByFundCode(inValue)
            ' Returns GetAmlaTaggingByFundCodeResult.
            Return retVal.GetAmlaTaggingByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_GetAmlaTaggingByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaggingByFundCodeAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetAmlaTaggingByFundCodeResult after awaiting.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaggingByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' The first parameter is v_Code, while the other two carry the v_s prefix. All three are
        ''' String, so positional order is the only guard against mix-ups.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
            inValue.v_Code = v_Code
            ' v_sPrincipal and v_sControlPerson go to the request fields of the same names.
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(inValue)
            ' Returns GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult.
            Return retVal.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same three fields as the synchronous form; the table is in the matching Result
        ''' property after awaiting.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateAmlaControlPerson Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaControlPerson(ByVal request As SylaNia.RS_Security.UpdateAmlaControlPersonRequest) As SylaNia.RS_Security.UpdateAmlaControlPersonResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaControlPerson
            ' Forwards the request and returns the wrapper.
            Return MyBase.Channel.UpdateAmlaControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAAmlaControlPersonSdfDataTable, the type the two control-person lookups
        ''' return.
        ''' </summary>
        Public Sub UpdateAmlaControlPerson(ByVal v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaControlPersonRequest = New SylaNia.RS_Security.UpdateAmlaControlPersonRequest()
            ' v_DT is set as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAmlaControlPersonResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaControlPerson(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, as the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaControlPersonAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaControlPersonResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaControlPersonAsync
            Return MyBase.Channel.UpdateAmlaControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the returned task surfaces any failure of this update.
        ''' </summary>
        Public Function UpdateAmlaControlPersonAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaControlPersonResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaControlPersonRequest = New SylaNia.RS_Security.UpdateAmlaControlPersonRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaControlPersonByFundAndPrincipal
            ' Passes the request through unchanged.
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the control-person table type UpdateAmlaControlPerson accepts.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest()
            ' Fund code, then principal; both String, so keep this order.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaControlPersonByFundAndPrincipal(inValue)
            ' Returns GetAmlaControlPersonByFundAndPrincipalResult.
            Return retVal.GetAmlaControlPersonByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetAmlaControlPersonByFundAndPrincipalResult after awaiting.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson
            ' Returns the response wrapper as it is.
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sControlPerson as a third key and returns the same control-person table type as
        ''' the two-key form.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
            ' The three strings map by name to v_sFundCode, v_sPrincipal and v_sControlPerson.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPerson(inValue)
            ' Returns GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult.
            Return retVal.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult once the
        ''' task is awaited.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed, because the public UpdateAmlaTaxPayer Sub takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaTaxPayer(ByVal request As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest) As SylaNia.RS_Security.UpdateAmlaTaxPayerResponse Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaTaxPayer
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Takes aaAAAAmlaTaxPayerSdfDataTable, the type returned by GetAmlaTaxPayerByControlPerson
        ''' and by both GetAmlaTaxPayerByFund overloads.
        ''' </summary>
        Public Sub UpdateAmlaTaxPayer(ByVal v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Security.UpdateAmlaTaxPayerRequest()
            ' v_DT is set as passed.
            inValue.v_DT = v_DT
            Dim retVal As SylaNia.RS_Security.UpdateAmlaTaxPayerResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, since the async overload takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Security_ISDFTranService_UpdateAmlaTaxPayerAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaxPayerResponse) Implements SylaNia.RS_Security.ISDFTranService.UpdateAmlaTaxPayerAsync
            Return MyBase.Channel.UpdateAmlaTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task reveals whether this update threw.
        ''' </summary>
        Public Function UpdateAmlaTaxPayerAsync(ByVal v_DT As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaxPayerResponse)
            Dim inValue As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Security.UpdateAmlaTaxPayerRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).UpdateAmlaTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipal
            ' Returns the channel's response wrapper.
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmlaTaxPayer accepts.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest()
            ' Fund code first, then principal. Swapping two Strings compiles but sends them in the
            ' wrong fields.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipal(inValue)
            ' Returns GetAmlaTaxPayerByFundAndPrincipalResult.
            Return retVal.GetAmlaTaxPayerByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Plain name, as the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Read GetAmlaTaxPayerByFundAndPrincipalResult after awaiting.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Plain name, because the public overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByFundAndControlPerson
            ' Passes the request through unchanged.
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetAmlaTaxPayerByControlPerson, filtered by fund code as
        ''' well.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest()
            ' v_sFundCode and v_sControlPerson map to request fields of the same names.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse = CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByFundAndControlPerson(inValue)
            ' Returns GetAmlaTaxPayerByFundAndControlPersonResult.
            Return retVal.GetAmlaTaxPayerByFundAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Plain name, since the async overload takes two strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse) Implements SylaNia.RS_Security.ISDFTranService.GetAmlaTaxPayerByFundAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' The table is in GetAmlaTaxPayerByFundAndControlPersonResult after the task is awaited.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Security.ISDFTranService).GetAmlaTaxPayerByFundAndControlPersonAsync(inValue)
        End Function
    End Class
    
End Namespace
