' Exposes the remote ISDFTranService operations to calling code through a ClientBase channel, so
' fund, security, strategy, address and AMLA data tables can be fetched and saved with ordinary
' method calls. Each operation comes as a message-level member, which implements the interface and
' hands the request object to MyBase.Channel, and a plain-argument overload, which fills a new
' request object, calls back through the interface and unwraps the result field. Async
' counterparts follow the same path but return the Task of the whole response message without
' unwrapping it. The only shared state is the ClientBase instance with its endpoint, binding and
' channel, fixed by the constructor before any call. A failure that faults that channel affects
' every later call made on the same instance.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace RS_Common
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, so
    ''' stepping from caller code goes straight past the proxy layer. The GeneratedCode attribute
    ''' records the System.ServiceModel tool name and version string on the type. Inheriting
    ''' ClientBase supplies Channel, the endpoint and the open, close and abort lifetime.
    ''' Implementing ISDFTranService lets an instance be passed wherever that contract is expected,
    ''' and it is also the route the plain-argument overloads use to reach the message-level
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SDFTranServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Common.ISDFTranService)
        Implements SylaNia.RS_Common.ISDFTranService
        
        ''' <summary>
        ''' Takes the endpoint for the ISDFTranService contract from the application configuration.
        ''' ClientBase throws at construction when no endpoint element or more than one matches the
        ''' contract, so this form suits configurations with exactly one entry for it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration. This lets one application keep
        ''' several endpoints for the same contract and choose among them per instance.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration but replaces its address with
        ''' remoteAddress. The address is given as a URI string that is turned into an
        ''' EndpointAddress, so a malformed string fails here rather than on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address arrives already built as an
        ''' EndpointAddress. Any identity or headers it carries therefore apply to every call made
        ''' through this instance.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with binding and address supplied by the caller and
        ''' no configuration element read. Useful where the host has no config entry for this
        ''' contract or picks the address at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of the contract member. The request object goes to
        ''' MyBase.Channel unchanged and the response object comes back unchanged; the first call
        ''' through Channel opens the client if it is not open yet. EditorBrowsable Advanced hides
        ''' the member from default IntelliSense lists, so the plain overload is offered first. The
        ''' prefixed name avoids a clash with that overload, and the Implements clause alone binds
        ''' it to the interface slot.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaTaxPayerByControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByControlPerson
            Return MyBase.Channel.GetAmlaTaxPayerByControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Plain-argument form that wraps v_sControlPerson in a request, sends it through the
        ''' interface member above and returns only the data table from the response. There is no
        ''' check on the argument; Nothing is placed in the request unchanged, and what it matches
        ''' is decided on the service side.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest()
            inValue.v_sControlPerson = v_sControlPerson
            ' Casting Me to ISDFTranService is how the call reaches the member with the
            ' RS_Common_ISDFTranService_ prefix, since VB routes an interface call to whichever
            ' member lists it in Implements. The conversion is widening because the class
            ' implements the interface, so it cannot fail under Option Strict. The call blocks
            ' until the reply arrives or the binding's send timeout expires.
            Dim retVal As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByControlPerson(inValue)
            ' The caller receives the table reference held in
            ' GetAmlaTaxPayerByControlPersonResult; the response wrapper itself goes out of scope
            ' here.
            Return retVal.GetAmlaTaxPayerByControlPersonResult
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the message-level member. It returns the channel's Task
        ''' without awaiting it, so the reply, or any failure, is observed only when the caller
        ''' awaits that Task or reads its Result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaTaxPayerByControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByControlPersonAsync
            Return MyBase.Channel.GetAmlaTaxPayerByControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous form but returns Task(Of
        ''' GetAmlaTaxPayerByControlPersonResponse) rather than the table. Once the task completes,
        ''' the caller reads GetAmlaTaxPayerByControlPersonResult from the response, since no
        ''' unwrapping happens here.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPersonAsync(ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest()
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an UpdateAddressRequest to the channel and returns its response object. Callers
        ''' using the message types directly get the response even though the plain overload below
        ''' exposes nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAddress(ByVal request As SylaNia.RS_Common.UpdateAddressRequest) As SylaNia.RS_Common.UpdateAddressResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAddress
            Return MyBase.Channel.UpdateAddress(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole address table to the service and returns nothing. The table type matches
        ''' what GetAddressByFundCode and GetAddressByFundCodeAndPrincipal return, so a table
        ''' fetched by either can be edited and passed back here.
        ''' </summary>
        Public Sub UpdateAddress(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAddressSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAddressRequest = New SylaNia.RS_Common.UpdateAddressRequest()
            inValue.v_DT = v_DT
            ' The Sub completes only after the reply arrives; a service fault or communication
            ' error surfaces as an exception from this line. v_DT is not touched on the client
            ' side, so its rows keep whatever RowState they had before the call.
            Dim retVal As SylaNia.RS_Common.UpdateAddressResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAddress(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message-level counterpart of UpdateAddress; the Task returned by the channel is
        ''' passed through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAddressAsync(ByVal request As SylaNia.RS_Common.UpdateAddressRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAddressResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAddressAsync
            Return MyBase.Channel.UpdateAddressAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous UpdateAddress, which is a Sub, this returns a Task of the
        ''' response. Awaiting it is the only way to learn that the update finished or failed.
        ''' </summary>
        Public Function UpdateAddressAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAddressSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAddressResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAddressRequest = New SylaNia.RS_Common.UpdateAddressRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAddressAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes GetAddressByFundCodeRequest straight to the channel. The plain overload below
        ''' reaches this member through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAddressByFundCode(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeRequest) As SylaNia.RS_Common.GetAddressByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetAddressByFundCode
            Return MyBase.Channel.GetAddressByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up addresses by the string v_Code and returns the address table from the response.
        ''' An empty string or Nothing is sent as given; no trimming or case change happens on the
        ''' client.
        ''' </summary>
        Public Function GetAddressByFundCode(ByVal v_Code As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAddressByFundCodeRequest = New SylaNia.RS_Common.GetAddressByFundCodeRequest()
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Common.GetAddressByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAddressByFundCode(inValue)
            Return retVal.GetAddressByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Task-based twin of the message member above. No continuation or ConfigureAwait is
        ''' applied here, so awaiting behavior is entirely the caller's choice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAddressByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAddressByFundCodeAsync
            Return MyBase.Channel.GetAddressByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of GetAddressByFundCodeResponse); read GetAddressByFundCodeResult after
        ''' completion to get the same table the synchronous form returns directly.
        ''' </summary>
        Public Function GetAddressByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetAddressByFundCodeRequest = New SylaNia.RS_Common.GetAddressByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAddressByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level member that here carries the same public name as the plain overload below
        ''' instead of the RS_Common_ISDFTranService_ prefix. The two are told apart by argument
        ''' count and type: one request object selects this member, two strings select the other.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest) As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse Implements SylaNia.RS_Common.ISDFTranService.GetAddressByFundCodeAndPrincipal
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Sends both v_Code and v_Principal in one request and returns the address table. The two
        ''' values are copied into the request in the same order as the parameters; swapping them at
        ''' a call site compiles without error because both are String.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAddressSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            ' Through the interface this resolves to the request-taking overload of the same name,
            ' not to this method again, because the interface declares only the request-message
            ' signature.
            Dim retVal As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAddressByFundCodeAndPrincipal(inValue)
            Return retVal.GetAddressByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Async member sharing its name with the two-string async overload below; overload
        ''' resolution by argument list keeps them apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAddressByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of GetAddressByFundCodeAndPrincipalResponse). Callers unwrap
        ''' GetAddressByFundCodeAndPrincipalResult themselves after the task finishes.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAddressByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Hands AddCshStockSecurityWizardRequest to the channel unchanged. It shares its name with
        ''' the two-table overload below and is selected when a single request object is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddCshStockSecurityWizardRequest) As SylaNia.RS_Common.AddCshStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.AddCshStockSecurityWizard
            Return MyBase.Channel.AddCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Sends a cash table and a general security table together in one request and returns the
        ''' Boolean result from the service. DTCsh comes from the dsSDFCash set and DTSec from
        ''' dsSDFTran, so the two tables come from different typed DataSets but travel in one
        ''' message.
        ''' </summary>
        Public Function AddCshStockSecurityWizard(ByVal DTCsh As SylaNia.RS_Common.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.AddCshStockSecurityWizardRequest = New SylaNia.RS_Common.AddCshStockSecurityWizardRequest()
            inValue.DTCsh = DTCsh
            inValue.DTSec = DTSec
            ' The Boolean is taken from the response unchanged; a False result arrives as a normal
            ' return value, while faults arrive as exceptions, so callers need to handle both.
            Dim retVal As SylaNia.RS_Common.AddCshStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddCshStockSecurityWizard(inValue)
            Return retVal.AddCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the cash wizard add; the Task comes directly from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddCshStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.AddCshStockSecurityWizardAsync
            Return MyBase.Channel.AddCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two tables as the synchronous form, in the same order. The Boolean result sits in
        ''' AddCshStockSecurityWizardResult on the completed response.
        ''' </summary>
        Public Function AddCshStockSecurityWizardAsync(ByVal DTCsh As SylaNia.RS_Common.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddCshStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.AddCshStockSecurityWizardRequest = New SylaNia.RS_Common.AddCshStockSecurityWizardRequest()
            inValue.DTCsh = DTCsh
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the bond wizard request to the channel unchanged. The name is shared with the
        ''' six-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddBndStockSecurityWizardRequest) As SylaNia.RS_Common.AddBndStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.AddBndStockSecurityWizard
            Return MyBase.Channel.AddBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Packs three tables and three scalar values into one request and returns the service's
        ''' Boolean. EffectMaturity is a Date value type, so passing Nothing from VB yields
        ''' Date.MinValue rather than a missing value, and v_qRadioIndex given as Nothing becomes 0.
        ''' Both are sent in that form.
        ''' </summary>
        Public Function AddBndStockSecurityWizard(ByVal DTBnd As SylaNia.RS_Common.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As SylaNia.RS_Common.dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As Boolean
            Dim inValue As SylaNia.RS_Common.AddBndStockSecurityWizardRequest = New SylaNia.RS_Common.AddBndStockSecurityWizardRequest()
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            inValue.DTRating = DTRating
            ' Scalar fields are assigned after the tables. Since the request is only sent at the
            ' interface call two lines below, the order of these assignments has no effect on what
            ' is transmitted.
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qRadioIndex = v_qRadioIndex
            Dim retVal As SylaNia.RS_Common.AddBndStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddBndStockSecurityWizard(inValue)
            Return retVal.AddBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the bond wizard add, passing the request straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddBndStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.AddBndStockSecurityWizardAsync
            Return MyBase.Channel.AddBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the identical six-field request and returns Task(Of
        ''' AddBndStockSecurityWizardResponse). The Boolean is read from
        ''' AddBndStockSecurityWizardResult once the task completes.
        ''' </summary>
        Public Function AddBndStockSecurityWizardAsync(ByVal DTBnd As SylaNia.RS_Common.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As SylaNia.RS_Common.dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddBndStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.AddBndStockSecurityWizardRequest = New SylaNia.RS_Common.AddBndStockSecurityWizardRequest()
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            inValue.DTRating = DTRating
            inValue.EffectMaturity = EffectMaturity
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qRadioIndex = v_qRadioIndex
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level equity wizard add forwarded to the channel; the two-table overload of the
        ''' same name is the one most callers use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest) As SylaNia.RS_Common.AddEqtStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.AddEqtStockSecurityWizard
            Return MyBase.Channel.AddEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Sends the equity table from dsSDFEquity with the shared security table and returns the
        ''' Boolean result. It mirrors the cash and bond add methods in placing DTSec second.
        ''' </summary>
        Public Function AddEqtStockSecurityWizard(ByVal DTEqt As SylaNia.RS_Common.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Common.AddEqtStockSecurityWizardRequest()
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Common.AddEqtStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddEqtStockSecurityWizard(inValue)
            Return retVal.AddEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async equity wizard add at message level; no processing beyond passing the request on.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddEqtStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.AddEqtStockSecurityWizardAsync
            Return MyBase.Channel.AddEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task, so callers read AddEqtStockSecurityWizardResult for the
        ''' Boolean after awaiting.
        ''' </summary>
        Public Function AddEqtStockSecurityWizardAsync(ByVal DTEqt As SylaNia.RS_Common.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddEqtStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Common.AddEqtStockSecurityWizardRequest()
            inValue.DTEqt = DTEqt
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AddProStockSecurityWizardRequest to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddProStockSecurityWizardRequest) As SylaNia.RS_Common.AddProStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.AddProStockSecurityWizard
            Return MyBase.Channel.AddProStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTPro comes from the dsProProFo set rather than an SDF set, while DTSec is the same
        ''' dsSDFTran security table used by the other add methods. Both go in one request and the
        ''' Boolean result is returned.
        ''' </summary>
        Public Function AddProStockSecurityWizard(ByVal DTPro As SylaNia.RS_Common.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.AddProStockSecurityWizardRequest = New SylaNia.RS_Common.AddProStockSecurityWizardRequest()
            inValue.DTPro = DTPro
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Common.AddProStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddProStockSecurityWizard(inValue)
            Return retVal.AddProStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the Pro wizard add.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddProStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.AddProStockSecurityWizardAsync
            Return MyBase.Channel.AddProStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task-returning form with the same argument order as the synchronous overload; unwrap
        ''' AddProStockSecurityWizardResult after completion.
        ''' </summary>
        Public Function AddProStockSecurityWizardAsync(ByVal DTPro As SylaNia.RS_Common.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddProStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.AddProStockSecurityWizardRequest = New SylaNia.RS_Common.AddProStockSecurityWizardRequest()
            inValue.DTPro = DTPro
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddProStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the derivative wizard add request unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddDerStockSecurityWizardRequest) As SylaNia.RS_Common.AddDerStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.AddDerStockSecurityWizard
            Return MyBase.Channel.AddDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Sends the dsSDFDer derivative table together with the security table and returns the
        ''' Boolean from the response. Together with the cash, bond, equity and Pro forms, this
        ''' completes a set of add methods that each pair a type-specific table with DTSec.
        ''' </summary>
        Public Function AddDerStockSecurityWizard(ByVal DTDer As SylaNia.RS_Common.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.AddDerStockSecurityWizardRequest = New SylaNia.RS_Common.AddDerStockSecurityWizardRequest()
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            Dim retVal As SylaNia.RS_Common.AddDerStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddDerStockSecurityWizard(inValue)
            Return retVal.AddDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the derivative wizard add.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddDerStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.AddDerStockSecurityWizardAsync
            Return MyBase.Channel.AddDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of AddDerStockSecurityWizardResponse) rather than the Boolean.
        ''' </summary>
        Public Function AddDerStockSecurityWizardAsync(ByVal DTDer As SylaNia.RS_Common.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddDerStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.AddDerStockSecurityWizardRequest = New SylaNia.RS_Common.AddDerStockSecurityWizardRequest()
            inValue.DTDer = DTDer
            inValue.DTSec = DTSec
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level cash duplicate call forwarded to the channel; the four-table overload
        ''' shares its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupCshStockSecurityWizardRequest) As SylaNia.RS_Common.DupCshStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.DupCshStockSecurityWizard
            Return MyBase.Channel.DupCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Sends four tables in one request and returns the service's Boolean. Unlike the Add
        ''' methods, DTSec comes first here, followed by the cash table, a report attribute table
        ''' from dsClReportWizard and a limit table from dsSDFCompliance. Argument order therefore
        ''' differs between the Add and Dup families even where the table types match.
        ''' </summary>
        Public Function DupCshStockSecurityWizard(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As SylaNia.RS_Common.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.DupCshStockSecurityWizardRequest = New SylaNia.RS_Common.DupCshStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' Blocks until the service replies. Large tables lengthen both serialization and the
            ' wait, and the binding's message size limits apply to all four tables together.
            Dim retVal As SylaNia.RS_Common.DupCshStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DupCshStockSecurityWizard(inValue)
            Return retVal.DupCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the cash duplicate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupCshStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.DupCshStockSecurityWizardAsync
            Return MyBase.Channel.DupCshStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Same four tables, same order, but returns the response Task.
        ''' DupCshStockSecurityWizardResult holds the Boolean after completion.
        ''' </summary>
        Public Function DupCshStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As SylaNia.RS_Common.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupCshStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.DupCshStockSecurityWizardRequest = New SylaNia.RS_Common.DupCshStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTCsh = DTCsh
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DupCshStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the bond duplicate request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupBndStockSecurityWizardRequest) As SylaNia.RS_Common.DupBndStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.DupBndStockSecurityWizard
            Return MyBase.Channel.DupBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Five tables go in one request: security, bond, report attribute, limit and security
        ''' rating. The rating table has the same type as DTRating in AddBndStockSecurityWizard but
        ''' is named DTSecRating here and comes last rather than third.
        ''' </summary>
        Public Function DupBndStockSecurityWizard(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As SylaNia.RS_Common.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As SylaNia.RS_Common.dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.DupBndStockSecurityWizardRequest = New SylaNia.RS_Common.DupBndStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' DTSecRating is the only field this Dup method sets beyond what the cash, equity and
            ' derivative Dup methods set.
            inValue.DTSecRating = DTSecRating
            Dim retVal As SylaNia.RS_Common.DupBndStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DupBndStockSecurityWizard(inValue)
            Return retVal.DupBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the bond duplicate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupBndStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.DupBndStockSecurityWizardAsync
            Return MyBase.Channel.DupBndStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task and leaves unwrapping DupBndStockSecurityWizardResult to the
        ''' caller.
        ''' </summary>
        Public Function DupBndStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As SylaNia.RS_Common.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As SylaNia.RS_Common.dsSDFBond.aaBNDSecurityRatingPDFDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupBndStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.DupBndStockSecurityWizardRequest = New SylaNia.RS_Common.DupBndStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            inValue.DTSecRating = DTSecRating
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DupBndStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Equity duplicate at message level, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest) As SylaNia.RS_Common.DupEqtStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.DupEqtStockSecurityWizard
            Return MyBase.Channel.DupEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the cash duplicate, with the equity table in second position. Returns the
        ''' Boolean from the response.
        ''' </summary>
        Public Function DupEqtStockSecurityWizard(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As SylaNia.RS_Common.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Common.DupEqtStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As SylaNia.RS_Common.DupEqtStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DupEqtStockSecurityWizard(inValue)
            Return retVal.DupEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the equity duplicate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupEqtStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.DupEqtStockSecurityWizardAsync
            Return MyBase.Channel.DupEqtStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form of the equity duplicate; the Boolean is read from
        ''' DupEqtStockSecurityWizardResult.
        ''' </summary>
        Public Function DupEqtStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As SylaNia.RS_Common.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupEqtStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Common.DupEqtStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DupEqtStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Derivative duplicate at message level, passed through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupDerStockSecurityWizardRequest) As SylaNia.RS_Common.DupDerStockSecurityWizardResponse Implements SylaNia.RS_Common.ISDFTranService.DupDerStockSecurityWizard
            Return MyBase.Channel.DupDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Security, derivative, report attribute and limit tables in that order; returns the
        ''' service's Boolean unchanged.
        ''' </summary>
        Public Function DupDerStockSecurityWizard(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As SylaNia.RS_Common.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As SylaNia.RS_Common.DupDerStockSecurityWizardRequest = New SylaNia.RS_Common.DupDerStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As SylaNia.RS_Common.DupDerStockSecurityWizardResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DupDerStockSecurityWizard(inValue)
            Return retVal.DupDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Async message member for the derivative duplicate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupDerStockSecurityWizardResponse) Implements SylaNia.RS_Common.ISDFTranService.DupDerStockSecurityWizardAsync
            Return MyBase.Channel.DupDerStockSecurityWizardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of DupDerStockSecurityWizardResponse); no result extraction happens here.
        ''' </summary>
        Public Function DupDerStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As SylaNia.RS_Common.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Common.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Common.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupDerStockSecurityWizardResponse)
            Dim inValue As SylaNia.RS_Common.DupDerStockSecurityWizardRequest = New SylaNia.RS_Common.DupDerStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DupDerStockSecurityWizardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the bond lookup request; reached from the plain overload below through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetBndSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest) As SylaNia.RS_Common.GetBndSecurityByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetBndSecurityByStockCode
            Return MyBase.Channel.GetBndSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Sends the stock code and returns the bond table. The returned type is the same one
        ''' AddBndStockSecurityWizard and DupBndStockSecurityWizard accept as DTBnd, so a fetched
        ''' row set can feed those calls.
        ''' </summary>
        Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Common.dsSDFBond.aaBndSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Common.GetBndSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetBndSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetBndSecurityByStockCode(inValue)
            Return retVal.GetBndSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the bond lookup by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetBndSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBndSecurityByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetBndSecurityByStockCodeAsync
            Return MyBase.Channel.GetBndSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; GetBndSecurityByStockCodeResult holds the bond table once
        ''' completed.
        ''' </summary>
        Public Function GetBndSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBndSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Common.GetBndSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetBndSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the cash security lookup request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetCshSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest) As SylaNia.RS_Common.GetCshSecurityByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetCshSecurityByStockCode
            Return MyBase.Channel.GetCshSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Fetches the cash table for one stock code. Its type matches DTCsh in the cash add and
        ''' duplicate methods.
        ''' </summary>
        Public Function GetCshSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Common.dsSDFCash.aaCshSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Common.GetCshSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetCshSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetCshSecurityByStockCode(inValue)
            Return retVal.GetCshSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the cash lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetCshSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCshSecurityByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetCshSecurityByStockCodeAsync
            Return MyBase.Channel.GetCshSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form of the cash lookup; callers unwrap GetCshSecurityByStockCodeResult.
        ''' </summary>
        Public Function GetCshSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCshSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Common.GetCshSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetCshSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the equity lookup request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetEqtSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest) As SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetEqtSecurityByStockCode
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the equity table for a stock code, typed to match DTEqt in the equity add and
        ''' duplicate calls.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Common.dsSDFEquity.aaEqtSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetEqtSecurityByStockCode(inValue)
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the equity lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetEqtSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetEqtSecurityByStockCodeAsync
            Return MyBase.Channel.GetEqtSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task rather than the equity table.
        ''' </summary>
        Public Function GetEqtSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetEqtSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the derivative lookup request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetDerSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest) As SylaNia.RS_Common.GetDerSecurityByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetDerSecurityByStockCode
            Return MyBase.Channel.GetDerSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the derivative table for a stock code, the same type DTDer takes in the
        ''' derivative add and duplicate calls.
        ''' </summary>
        Public Function GetDerSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Common.dsSDFDer.aaDerSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Common.GetDerSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetDerSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetDerSecurityByStockCode(inValue)
            Return retVal.GetDerSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the derivative lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetDerSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetDerSecurityByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetDerSecurityByStockCodeAsync
            Return MyBase.Channel.GetDerSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; GetDerSecurityByStockCodeResult carries the table after completion.
        ''' </summary>
        Public Function GetDerSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetDerSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Common.GetDerSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetDerSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the Pro security lookup request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetaaProSecurityPdfByStockCode(ByVal request As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest) As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetaaProSecurityPdfByStockCode
            Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter here is v_sStockCode, unlike the StockCode name used by the cash, bond,
        ''' equity and derivative lookups; callers using named arguments must spell it accordingly.
        ''' Returns the dsProProFo table.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As SylaNia.RS_Common.dsProProFo.aaProSecurityPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetaaProSecurityPdfByStockCode(inValue)
            Return retVal.GetaaProSecurityPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the Pro lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetaaProSecurityPdfByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetaaProSecurityPdfByStockCodeAsync
            Return MyBase.Channel.GetaaProSecurityPdfByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of GetaaProSecurityPdfByStockCodeResponse); unwrap its Result property
        ''' after awaiting.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetaaProSecurityPdfByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the strategy update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateStrategy(ByVal request As SylaNia.RS_Common.UpdateStrategyRequest) As SylaNia.RS_Common.UpdateStrategyResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateStrategy
            Return MyBase.Channel.UpdateStrategy(request)
        End Function
        
        ''' <summary>
        ''' Sends the strategy table and returns nothing. GetStrategySdf and GetStrategyByCode
        ''' return this same table type, so the usual round trip is fetch, edit, then pass back
        ''' here.
        ''' </summary>
        Public Sub UpdateStrategy(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAStrategySdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateStrategyRequest = New SylaNia.RS_Common.UpdateStrategyRequest()
            inValue.v_DT = v_DT
            ' A fault from the service surfaces as an exception here. v_DT itself is not modified
            ' by this call, so AcceptChanges, if wanted, is up to the caller.
            Dim retVal As SylaNia.RS_Common.UpdateStrategyResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateStrategy(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the strategy update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateStrategyAsync(ByVal request As SylaNia.RS_Common.UpdateStrategyRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateStrategyAsync
            Return MyBase.Channel.UpdateStrategyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task so completion or failure of the update can be awaited.
        ''' </summary>
        Public Function UpdateStrategyAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAStrategySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyResponse)
            Dim inValue As SylaNia.RS_Common.UpdateStrategyRequest = New SylaNia.RS_Common.UpdateStrategyRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateStrategyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Parameterless-operation message member. It shares its name with the zero-argument
        ''' overload below and is chosen when a request object is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdf(ByVal request As SylaNia.RS_Common.GetStrategySdfRequest) As SylaNia.RS_Common.GetStrategySdfResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategySdf
            Return MyBase.Channel.GetStrategySdf(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; an empty GetStrategySdfRequest is still built because the contract
        ''' member expects a request message. Returns the strategy table.
        ''' </summary>
        Public Function GetStrategySdf() As SylaNia.RS_Common.dsSDFTran.aaAAAStrategySdfDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategySdfRequest = New SylaNia.RS_Common.GetStrategySdfRequest()
            Dim retVal As SylaNia.RS_Common.GetStrategySdfResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategySdf(inValue)
            Return retVal.GetStrategySdfResult
        End Function
        
        ''' <summary>
        ''' Async message member for fetching the strategy table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategySdfAsync(ByVal request As SylaNia.RS_Common.GetStrategySdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategySdfResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategySdfAsync
            Return MyBase.Channel.GetStrategySdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same empty request and returns the response Task; GetStrategySdfResult holds
        ''' the table.
        ''' </summary>
        Public Function GetStrategySdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategySdfResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategySdfRequest = New SylaNia.RS_Common.GetStrategySdfRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategySdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the strategy-by-code request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetStrategyByCode(ByVal request As SylaNia.RS_Common.GetStrategyByCodeRequest) As SylaNia.RS_Common.GetStrategyByCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyByCode
            Return MyBase.Channel.GetStrategyByCode(request)
        End Function
        
        ''' <summary>
        ''' Narrows the strategy fetch to one v_sStrategyCode but returns the same table type as
        ''' GetStrategySdf, so callers handle both results identically.
        ''' </summary>
        Public Function GetStrategyByCode(ByVal v_sStrategyCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAStrategySdfDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategyByCodeRequest = New SylaNia.RS_Common.GetStrategyByCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As SylaNia.RS_Common.GetStrategyByCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyByCode(inValue)
            Return retVal.GetStrategyByCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the strategy lookup by code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetStrategyByCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyByCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyByCodeAsync
            Return MyBase.Channel.GetStrategyByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetStrategyByCodeResult after completion.
        ''' </summary>
        Public Function GetStrategyByCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyByCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyByCodeRequest = New SylaNia.RS_Common.GetStrategyByCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the strategy stock update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateStrategyStockSdf(ByVal request As SylaNia.RS_Common.UpdateStrategyStockSdfRequest) As SylaNia.RS_Common.UpdateStrategyStockSdfResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateStrategyStockSdf
            Return MyBase.Channel.UpdateStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' Sends the strategy stock table and returns nothing. The parameter is named DT rather
        ''' than v_DT, which matters only for named-argument calls.
        ''' </summary>
        Public Sub UpdateStrategyStockSdf(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateStrategyStockSdfRequest = New SylaNia.RS_Common.UpdateStrategyStockSdfRequest()
            inValue.DT = DT
            ' Blocks until the reply arrives; errors surface as exceptions from this line.
            Dim retVal As SylaNia.RS_Common.UpdateStrategyStockSdfResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateStrategyStockSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the strategy stock update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateStrategyStockSdfAsync(ByVal request As SylaNia.RS_Common.UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyStockSdfResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateStrategyStockSdfAsync
            Return MyBase.Channel.UpdateStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the strategy stock update.
        ''' </summary>
        Public Function UpdateStrategyStockSdfAsync(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyStockSdfResponse)
            Dim inValue As SylaNia.RS_Common.UpdateStrategyStockSdfRequest = New SylaNia.RS_Common.UpdateStrategyStockSdfRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for fetching all strategy stock rows; shares its name with the
        ''' zero-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdf(ByVal request As SylaNia.RS_Common.GetStrategyStockSdfRequest) As SylaNia.RS_Common.GetStrategyStockSdfResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockSdf
            Return MyBase.Channel.GetStrategyStockSdf(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the strategy stock table, the same type
        ''' UpdateStrategyStockSdf accepts.
        ''' </summary>
        Public Function GetStrategyStockSdf() As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategyStockSdfRequest = New SylaNia.RS_Common.GetStrategyStockSdfRequest()
            Dim retVal As SylaNia.RS_Common.GetStrategyStockSdfResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockSdf(inValue)
            Return retVal.GetStrategyStockSdfResult
        End Function
        
        ''' <summary>
        ''' Async message member for the full strategy stock fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockSdfAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockSdfResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockSdfAsync
            Return MyBase.Channel.GetStrategyStockSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; the table sits in GetStrategyStockSdfResult.
        ''' </summary>
        Public Function GetStrategyStockSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockSdfResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyStockSdfRequest = New SylaNia.RS_Common.GetStrategyStockSdfRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the strategy stock lookup by strategy code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetStrategyStockByStrategyCode(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCode
            Return MyBase.Channel.GetStrategyStockByStrategyCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetStrategyStockSdf, restricted on the service side by
        ''' v_sStrategyCode.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCode(inValue)
            Return retVal.GetStrategyStockByStrategyCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by strategy code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetStrategyStockByStrategyCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form of the lookup by strategy code.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member sharing its name with the two-string overload below; a single request
        ''' argument selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCodeStockCode
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCode(request)
        End Function
        
        ''' <summary>
        ''' Sends strategy code and stock code together and returns the strategy stock table. Both
        ''' parameters are String, so their order at the call site is not checked by the compiler.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCodeStockCode(inValue)
            Return retVal.GetStrategyStockByStrategyCodeStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the two-key strategy stock lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCodeStockCodeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; GetStrategyStockByStrategyCodeStockCodeResult carries the
        ''' table.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCodeStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member forwarded to the channel; shares its name with the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCodeExchange
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchange(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other strategy stock lookups, this returns the separate
        ''' aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable type, so code that expects
        ''' aaAAAStrategyStockSdfDataTable cannot take its result directly.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As SylaNia.RS_Common.dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sExchange = v_sExchange
            Dim retVal As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCodeExchange(inValue)
            Return retVal.GetStrategyStockByStrategyCodeExchangeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by strategy and exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyStockByStrategyCodeExchangeAsync
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchangeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetStrategyStockByStrategyCodeExchangeResult for the
        ''' exchange-specific table.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sExchange = v_sExchange
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyStockByStrategyCodeExchangeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the percentage query; shares its name with the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentage(ByVal request As SylaNia.RS_Common.GetStrategyPercentageRequest) As SylaNia.RS_Common.GetStrategyPercentageResponse Implements SylaNia.RS_Common.ISDFTranService.GetStrategyPercentage
            Return MyBase.Channel.GetStrategyPercentage(request)
        End Function
        
        ''' <summary>
        ''' Returns a Double straight from the response rather than a table. Double is a value type,
        ''' so a reply without the value yields its default rather than Nothing.
        ''' </summary>
        Public Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As SylaNia.RS_Common.GetStrategyPercentageRequest = New SylaNia.RS_Common.GetStrategyPercentageRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            ' The same strategy and stock code pair is accepted by
            ' GetStrategyStockByStrategyCodeStockCode, so both calls can be made with one set of
            ' arguments.
            Dim retVal As SylaNia.RS_Common.GetStrategyPercentageResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyPercentage(inValue)
            Return retVal.GetStrategyPercentageResult
        End Function
        
        ''' <summary>
        ''' Async message member for the percentage query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentageAsync(ByVal request As SylaNia.RS_Common.GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyPercentageResponse) Implements SylaNia.RS_Common.ISDFTranService.GetStrategyPercentageAsync
            Return MyBase.Channel.GetStrategyPercentageAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of GetStrategyPercentageResponse); the Double is
        ''' GetStrategyPercentageResult on the completed response.
        ''' </summary>
        Public Function GetStrategyPercentageAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyPercentageResponse)
            Dim inValue As SylaNia.RS_Common.GetStrategyPercentageRequest = New SylaNia.RS_Common.GetStrategyPercentageRequest()
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetStrategyPercentageAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the fund-by-flag request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByShadowFlag(ByVal request As SylaNia.RS_Common.GetFundByShadowFlagRequest) As SylaNia.RS_Common.GetFundByShadowFlagResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundByShadowFlag
            Return MyBase.Channel.GetFundByShadowFlag(request)
        End Function
        
        ''' <summary>
        ''' Takes an Integer flag and returns the fund table. Passing Nothing from VB sends 0,
        ''' because Integer cannot hold Nothing.
        ''' </summary>
        Public Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundByShadowFlagRequest = New SylaNia.RS_Common.GetFundByShadowFlagRequest()
            inValue.iShadowFlag = iShadowFlag
            Dim retVal As SylaNia.RS_Common.GetFundByShadowFlagResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByShadowFlag(inValue)
            Return retVal.GetFundByShadowFlagResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund-by-flag query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByShadowFlagAsync(ByVal request As SylaNia.RS_Common.GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByShadowFlagResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundByShadowFlagAsync
            Return MyBase.Channel.GetFundByShadowFlagAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; the fund table is in GetFundByShadowFlagResult.
        ''' </summary>
        Public Function GetFundByShadowFlagAsync(ByVal iShadowFlag As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByShadowFlagResponse)
            Dim inValue As SylaNia.RS_Common.GetFundByShadowFlagRequest = New SylaNia.RS_Common.GetFundByShadowFlagRequest()
            inValue.iShadowFlag = iShadowFlag
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByShadowFlagAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund list lookup; shares its name with the four-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUp(ByVal request As SylaNia.RS_Common.GetFundListLookUpRequest) As SylaNia.RS_Common.GetFundListLookUpResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundListLookUp
            Return MyBase.Channel.GetFundListLookUp(request)
        End Function
        
        ''' <summary>
        ''' Sends two Booleans and two Integers in one request and returns the fund lookup table.
        ''' With a call such as GetFundListLookUp(True, False, 1, 0), the request carries
        ''' v_bAllActive True, v_bFundCycle False, v_iUTFlag 1 and v_iFundCycle 0, in that order.
        ''' v_bFundCycle and v_iFundCycle are separate fields and both are always sent.
        ''' </summary>
        Public Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfLookUpDataTable
            Dim inValue As SylaNia.RS_Common.GetFundListLookUpRequest = New SylaNia.RS_Common.GetFundListLookUpRequest()
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Dim retVal As SylaNia.RS_Common.GetFundListLookUpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundListLookUp(inValue)
            Return retVal.GetFundListLookUpResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund list lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundListLookUpResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundListLookUpAsync
            Return MyBase.Channel.GetFundListLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Same four values, same order, returned as a Task of the response.
        ''' </summary>
        Public Function GetFundListLookUpAsync(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundListLookUpResponse)
            Dim inValue As SylaNia.RS_Common.GetFundListLookUpRequest = New SylaNia.RS_Common.GetFundListLookUpRequest()
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundListLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the fund-by-code request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByCode(ByVal request As SylaNia.RS_Common.GetFundByCodeRequest) As SylaNia.RS_Common.GetFundByCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundByCode
            Return MyBase.Channel.GetFundByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the fund table for one code, the same type GetFundByShadowFlag and
        ''' GetFundByFundPrefix return and UpdateFund accepts.
        ''' </summary>
        Public Function GetFundByCode(ByVal Code As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundByCodeRequest = New SylaNia.RS_Common.GetFundByCodeRequest()
            inValue.Code = Code
            Dim retVal As SylaNia.RS_Common.GetFundByCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByCode(inValue)
            Return retVal.GetFundByCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund lookup by code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByCodeAsync(ByVal request As SylaNia.RS_Common.GetFundByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundByCodeAsync
            Return MyBase.Channel.GetFundByCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetFundByCodeResult.
        ''' </summary>
        Public Function GetFundByCodeAsync(ByVal Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetFundByCodeRequest = New SylaNia.RS_Common.GetFundByCodeRequest()
            inValue.Code = Code
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the fund-by-prefix request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByFundPrefix(ByVal request As SylaNia.RS_Common.GetFundByFundPrefixRequest) As SylaNia.RS_Common.GetFundByFundPrefixResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundByFundPrefix
            Return MyBase.Channel.GetFundByFundPrefix(request)
        End Function
        
        ''' <summary>
        ''' Sends FundPrefix and returns the fund table. Any prefix matching is done by the service;
        ''' the client sends the string unchanged.
        ''' </summary>
        Public Function GetFundByFundPrefix(ByVal FundPrefix As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundByFundPrefixRequest = New SylaNia.RS_Common.GetFundByFundPrefixRequest()
            inValue.FundPrefix = FundPrefix
            Dim retVal As SylaNia.RS_Common.GetFundByFundPrefixResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByFundPrefix(inValue)
            Return retVal.GetFundByFundPrefixResult
        End Function
        
        ''' <summary>
        ''' Async message member for the prefix lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByFundPrefixAsync(ByVal request As SylaNia.RS_Common.GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundPrefixResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundByFundPrefixAsync
            Return MyBase.Channel.GetFundByFundPrefixAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the prefix lookup.
        ''' </summary>
        Public Function GetFundByFundPrefixAsync(ByVal FundPrefix As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundPrefixResponse)
            Dim inValue As SylaNia.RS_Common.GetFundByFundPrefixRequest = New SylaNia.RS_Common.GetFundByFundPrefixRequest()
            inValue.FundPrefix = FundPrefix
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByFundPrefixAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the fund update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateFund(ByVal request As SylaNia.RS_Common.UpdateFundRequest) As SylaNia.RS_Common.UpdateFundResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateFund
            Return MyBase.Channel.UpdateFund(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund table and returns nothing; the table type matches the fund lookups, so
        ''' edited rows from those calls can be passed straight back.
        ''' </summary>
        Public Sub UpdateFund(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateFundRequest = New SylaNia.RS_Common.UpdateFundRequest()
            inValue.DT = DT
            ' Completes once the reply is received; exceptions signal failure, as there is no
            ' return value.
            Dim retVal As SylaNia.RS_Common.UpdateFundResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateFund(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the fund update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateFundAsync(ByVal request As SylaNia.RS_Common.UpdateFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateFundAsync
            Return MyBase.Channel.UpdateFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response so the caller can await the update.
        ''' </summary>
        Public Function UpdateFundAsync(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundResponse)
            Dim inValue As SylaNia.RS_Common.UpdateFundRequest = New SylaNia.RS_Common.UpdateFundRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund lookup with a selection limit; shares its name with the
        ''' two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUp(ByVal request As SylaNia.RS_Common.GetFundLookUpRequest) As SylaNia.RS_Common.GetFundLookUpResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundLookUp
            Return MyBase.Channel.GetFundLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is a String, so under Option Strict an Integer limit must be converted
        ''' explicitly, for example CStr(50) giving "50". Returns the paaAAAFundSdfLookUpDataTable,
        ''' a different type from aaAAAFundSdfLookUpDataTable returned by GetFundListLookUp.
        ''' </summary>
        Public Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As SylaNia.RS_Common.dsSDFTran.paaAAAFundSdfLookUpDataTable
            Dim inValue As SylaNia.RS_Common.GetFundLookUpRequest = New SylaNia.RS_Common.GetFundLookUpRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As SylaNia.RS_Common.GetFundLookUpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundLookUp(inValue)
            Return retVal.GetFundLookUpResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund lookup with a limit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundLookUpResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundLookUpAsync
            Return MyBase.Channel.GetFundLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; GetFundLookUpResult carries the lookup table.
        ''' </summary>
        Public Function GetFundLookUpAsync(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundLookUpResponse)
            Dim inValue As SylaNia.RS_Common.GetFundLookUpRequest = New SylaNia.RS_Common.GetFundLookUpRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the full fund list; shares its name with the zero-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundList(ByVal request As SylaNia.RS_Common.GetAllFundListRequest) As SylaNia.RS_Common.GetAllFundListResponse Implements SylaNia.RS_Common.ISDFTranService.GetAllFundList
            Return MyBase.Channel.GetAllFundList(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request and returns the paaAAAFundSdfListDataTable.
        ''' </summary>
        Public Function GetAllFundList() As SylaNia.RS_Common.dsSDFTran.paaAAAFundSdfListDataTable
            Dim inValue As SylaNia.RS_Common.GetAllFundListRequest = New SylaNia.RS_Common.GetAllFundListRequest()
            Dim retVal As SylaNia.RS_Common.GetAllFundListResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAllFundList(inValue)
            Return retVal.GetAllFundListResult
        End Function
        
        ''' <summary>
        ''' Async message member for the full fund list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundListAsync(ByVal request As SylaNia.RS_Common.GetAllFundListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAllFundListResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAllFundListAsync
            Return MyBase.Channel.GetAllFundListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetAllFundListResult.
        ''' </summary>
        Public Function GetAllFundListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAllFundListResponse)
            Dim inValue As SylaNia.RS_Common.GetAllFundListRequest = New SylaNia.RS_Common.GetAllFundListRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAllFundListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for duplicating a fund; shares its name with the five-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFund(ByVal request As SylaNia.RS_Common.DupFundRequest) As SylaNia.RS_Common.DupFundResponse Implements SylaNia.RS_Common.ISDFTranService.DupFund
            Return MyBase.Channel.DupFund(request)
        End Function
        
        ''' <summary>
        ''' Sends one source code and four target values in one request and returns the service's
        ''' Boolean. All five are String and are copied in parameter order, so a misordered call
        ''' still compiles.
        ''' </summary>
        Public Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
            Dim inValue As SylaNia.RS_Common.DupFundRequest = New SylaNia.RS_Common.DupFundRequest()
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            ' A False result and an exception are distinct outcomes here: False comes back in
            ' DupFundResult, while a fault or lost connection raises an exception from this call.
            Dim retVal As SylaNia.RS_Common.DupFundResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DupFund(inValue)
            Return retVal.DupFundResult
        End Function
        
        ''' <summary>
        ''' Async message member for fund duplication.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFundAsync(ByVal request As SylaNia.RS_Common.DupFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupFundResponse) Implements SylaNia.RS_Common.ISDFTranService.DupFundAsync
            Return MyBase.Channel.DupFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of DupFundResponse); the Boolean is DupFundResult after completion.
        ''' </summary>
        Public Function DupFundAsync(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupFundResponse)
            Dim inValue As SylaNia.RS_Common.DupFundRequest = New SylaNia.RS_Common.DupFundRequest()
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DupFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the report group lookup by fund to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundRptGrpByFundCode(ByVal request As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest) As SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundRptGrpByFundCode
            Return MyBase.Channel.GetFundRptGrpByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the fund group assignment table for one FundCode. GetFundRptGrp,
        ''' GetFundByFundGroup and UpdateFundGroup use the same table type.
        ''' </summary>
        Public Function GetFundRptGrpByFundCode(ByVal FundCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest()
            inValue.FundCode = FundCode
            Dim retVal As SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundRptGrpByFundCode(inValue)
            Return retVal.GetFundRptGrpByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the report group lookup by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundRptGrpByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundRptGrpByFundCodeAsync
            Return MyBase.Channel.GetFundRptGrpByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetFundRptGrpByFundCodeResult.
        ''' </summary>
        Public Function GetFundRptGrpByFundCodeAsync(ByVal FundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest()
            inValue.FundCode = FundCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundRptGrpByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund and group pair lookup; shares its name with the two-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrp(ByVal request As SylaNia.RS_Common.GetFundRptGrpRequest) As SylaNia.RS_Common.GetFundRptGrpResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundRptGrp
            Return MyBase.Channel.GetFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Narrows the group assignment lookup to one FundCode and GrpCode pair; the result type is
        ''' unchanged from the fund-only lookup.
        ''' </summary>
        Public Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundRptGrpRequest = New SylaNia.RS_Common.GetFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Dim retVal As SylaNia.RS_Common.GetFundRptGrpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundRptGrp(inValue)
            Return retVal.GetFundRptGrpResult
        End Function
        
        ''' <summary>
        ''' Async message member for the pair lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrpAsync(ByVal request As SylaNia.RS_Common.GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundRptGrpAsync
            Return MyBase.Channel.GetFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the pair lookup.
        ''' </summary>
        Public Function GetFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Common.GetFundRptGrpRequest = New SylaNia.RS_Common.GetFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for adding a report group assignment; shares its name with the Sub below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrp(ByVal request As SylaNia.RS_Common.AddFundRptGrpRequest) As SylaNia.RS_Common.AddFundRptGrpResponse Implements SylaNia.RS_Common.ISDFTranService.AddFundRptGrp
            Return MyBase.Channel.AddFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Adds the FundCode and GrpCode pair and returns nothing. The same pair of arguments is
        ''' accepted by GetFundRptGrp and DelFundRptGrp, so a caller can check, add or remove with
        ''' one set of values.
        ''' </summary>
        Public Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            Dim inValue As SylaNia.RS_Common.AddFundRptGrpRequest = New SylaNia.RS_Common.AddFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' Failure shows only as an exception, since the Sub gives no result back to the
            ' caller.
            Dim retVal As SylaNia.RS_Common.AddFundRptGrpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for adding a report group assignment.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrpAsync(ByVal request As SylaNia.RS_Common.AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddFundRptGrpResponse) Implements SylaNia.RS_Common.ISDFTranService.AddFundRptGrpAsync
            Return MyBase.Channel.AddFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response so the add can be awaited.
        ''' </summary>
        Public Function AddFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Common.AddFundRptGrpRequest = New SylaNia.RS_Common.AddFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for removing a report group assignment; shares its name with the Sub
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrp(ByVal request As SylaNia.RS_Common.DelFundRptGrpRequest) As SylaNia.RS_Common.DelFundRptGrpResponse Implements SylaNia.RS_Common.ISDFTranService.DelFundRptGrp
            Return MyBase.Channel.DelFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Removes the FundCode and GrpCode pair. The argument order matches AddFundRptGrp.
        ''' </summary>
        Public Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            Dim inValue As SylaNia.RS_Common.DelFundRptGrpRequest = New SylaNia.RS_Common.DelFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' As with the add, success or failure is known only by whether an exception is raised
            ' here.
            Dim retVal As SylaNia.RS_Common.DelFundRptGrpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DelFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for removing a report group assignment.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrpAsync(ByVal request As SylaNia.RS_Common.DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DelFundRptGrpResponse) Implements SylaNia.RS_Common.ISDFTranService.DelFundRptGrpAsync
            Return MyBase.Channel.DelFundRptGrpAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the delete.
        ''' </summary>
        Public Function DelFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DelFundRptGrpResponse)
            Dim inValue As SylaNia.RS_Common.DelFundRptGrpRequest = New SylaNia.RS_Common.DelFundRptGrpRequest()
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DelFundRptGrpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the lookup by fund group to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByFundGroup(ByVal request As SylaNia.RS_Common.GetFundByFundGroupRequest) As SylaNia.RS_Common.GetFundByFundGroupResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundByFundGroup
            Return MyBase.Channel.GetFundByFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Keyed by group code rather than fund code, yet returns the same assignment table type as
        ''' GetFundRptGrpByFundCode.
        ''' </summary>
        Public Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundByFundGroupRequest = New SylaNia.RS_Common.GetFundByFundGroupRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As SylaNia.RS_Common.GetFundByFundGroupResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByFundGroup(inValue)
            Return retVal.GetFundByFundGroupResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by fund group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundByFundGroupAsync(ByVal request As SylaNia.RS_Common.GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundGroupResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundByFundGroupAsync
            Return MyBase.Channel.GetFundByFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetFundByFundGroupResult.
        ''' </summary>
        Public Function GetFundByFundGroupAsync(ByVal v_strFundGrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundGroupResponse)
            Dim inValue As SylaNia.RS_Common.GetFundByFundGroupRequest = New SylaNia.RS_Common.GetFundByFundGroupRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundByFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the group assignment update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateFundGroup(ByVal request As SylaNia.RS_Common.UpdateFundGroupRequest) As SylaNia.RS_Common.UpdateFundGroupResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateFundGroup
            Return MyBase.Channel.UpdateFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole assignment table, whereas AddFundRptGrp and DelFundRptGrp change one pair
        ''' at a time.
        ''' </summary>
        Public Sub UpdateFundGroup(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateFundGroupRequest = New SylaNia.RS_Common.UpdateFundGroupRequest()
            inValue.v_DT = v_DT
            ' Completes after the reply; errors surface as exceptions.
            Dim retVal As SylaNia.RS_Common.UpdateFundGroupResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateFundGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the group assignment update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateFundGroupAsync(ByVal request As SylaNia.RS_Common.UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundGroupResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateFundGroupAsync
            Return MyBase.Channel.UpdateFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the table update.
        ''' </summary>
        Public Function UpdateFundGroupAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpAssignSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundGroupResponse)
            Dim inValue As SylaNia.RS_Common.UpdateFundGroupRequest = New SylaNia.RS_Common.UpdateFundGroupRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the general security add request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_AddGeneralSecurity(ByVal request As SylaNia.RS_Common.AddGeneralSecurityRequest) As SylaNia.RS_Common.AddGeneralSecurityResponse Implements SylaNia.RS_Common.ISDFTranService.AddGeneralSecurity
            Return MyBase.Channel.AddGeneralSecurity(request)
        End Function
        
        ''' <summary>
        ''' Sends the security table on its own and returns nothing, unlike the wizard add methods,
        ''' which pair it with a type-specific table and return a Boolean.
        ''' </summary>
        Public Sub AddGeneralSecurity(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable)
            Dim inValue As SylaNia.RS_Common.AddGeneralSecurityRequest = New SylaNia.RS_Common.AddGeneralSecurityRequest()
            inValue.DT = DT
            ' Blocks for the reply; exceptions are the only failure signal.
            Dim retVal As SylaNia.RS_Common.AddGeneralSecurityResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).AddGeneralSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the general security add.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_AddGeneralSecurityAsync(ByVal request As SylaNia.RS_Common.AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddGeneralSecurityResponse) Implements SylaNia.RS_Common.ISDFTranService.AddGeneralSecurityAsync
            Return MyBase.Channel.AddGeneralSecurityAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the add.
        ''' </summary>
        Public Function AddGeneralSecurityAsync(ByVal DT As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddGeneralSecurityResponse)
            Dim inValue As SylaNia.RS_Common.AddGeneralSecurityRequest = New SylaNia.RS_Common.AddGeneralSecurityRequest()
            inValue.DT = DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).AddGeneralSecurityAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the lookup by product type to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetSecuritysByProductType(ByVal request As SylaNia.RS_Common.GetSecuritysByProductTypeRequest) As SylaNia.RS_Common.GetSecuritysByProductTypeResponse Implements SylaNia.RS_Common.ISDFTranService.GetSecuritysByProductType
            Return MyBase.Channel.GetSecuritysByProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns the security table filtered by the ProductType string; the table type matches
        ''' what AddGeneralSecurity accepts.
        ''' </summary>
        Public Function GetSecuritysByProductType(ByVal ProductType As String) As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As SylaNia.RS_Common.GetSecuritysByProductTypeRequest = New SylaNia.RS_Common.GetSecuritysByProductTypeRequest()
            inValue.ProductType = ProductType
            Dim retVal As SylaNia.RS_Common.GetSecuritysByProductTypeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecuritysByProductType(inValue)
            Return retVal.GetSecuritysByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by product type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetSecuritysByProductTypeAsync(ByVal request As SylaNia.RS_Common.GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecuritysByProductTypeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetSecuritysByProductTypeAsync
            Return MyBase.Channel.GetSecuritysByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetSecuritysByProductTypeResult.
        ''' </summary>
        Public Function GetSecuritysByProductTypeAsync(ByVal ProductType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecuritysByProductTypeResponse)
            Dim inValue As SylaNia.RS_Common.GetSecuritysByProductTypeRequest = New SylaNia.RS_Common.GetSecuritysByProductTypeRequest()
            inValue.ProductType = ProductType
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecuritysByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the security lookup by stock code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetSecurityByStockCodeRequest) As SylaNia.RS_Common.GetSecurityByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetSecurityByStockCode
            Return MyBase.Channel.GetSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the general security table for one StockCode. It pairs with the type-specific
        ''' lookups such as GetEqtSecurityByStockCode, which take the same argument.
        ''' </summary>
        Public Function GetSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As SylaNia.RS_Common.GetSecurityByStockCodeRequest = New SylaNia.RS_Common.GetSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetSecurityByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityByStockCode(inValue)
            Return retVal.GetSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the security lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetSecurityByStockCodeAsync
            Return MyBase.Channel.GetSecurityByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; the table is GetSecurityByStockCodeResult.
        ''' </summary>
        Public Function GetSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetSecurityByStockCodeRequest = New SylaNia.RS_Common.GetSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the product type lookup request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetProductTypeByStockCode(ByVal request As SylaNia.RS_Common.GetProductTypeByStockCodeRequest) As SylaNia.RS_Common.GetProductTypeByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetProductTypeByStockCode
            Return MyBase.Channel.GetProductTypeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String rather than a table, taken from GetProductTypeByStockCodeResult.
        ''' The value is the kind of string GetSecuritysByProductType and
        ''' GetSecurityLookUpByProductType accept as a product type argument.
        ''' </summary>
        Public Function GetProductTypeByStockCode(ByVal StockCode As String) As String
            Dim inValue As SylaNia.RS_Common.GetProductTypeByStockCodeRequest = New SylaNia.RS_Common.GetProductTypeByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As SylaNia.RS_Common.GetProductTypeByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetProductTypeByStockCode(inValue)
            Return retVal.GetProductTypeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the product type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetProductTypeByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetProductTypeByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetProductTypeByStockCodeAsync
            Return MyBase.Channel.GetProductTypeByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; the String arrives in GetProductTypeByStockCodeResult.
        ''' </summary>
        Public Function GetProductTypeByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetProductTypeByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetProductTypeByStockCodeRequest = New SylaNia.RS_Common.GetProductTypeByStockCodeRequest()
            inValue.StockCode = StockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetProductTypeByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the security lookup with a limit; shares its name with the two-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUp(ByVal request As SylaNia.RS_Common.GetSecurityLookUpRequest) As SylaNia.RS_Common.GetSecurityLookUpResponse Implements SylaNia.RS_Common.ISDFTranService.GetSecurityLookUp
            Return MyBase.Channel.GetSecurityLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_strTop is a String, so an Integer must be converted explicitly under Option Strict.
        ''' Returns the paaAAASecuritySdfLookUpDataTable.
        ''' </summary>
        Public Function GetSecurityLookUp(ByVal v_strStockCode As String, ByVal v_strTop As String) As SylaNia.RS_Common.dsSDFTran.paaAAASecuritySdfLookUpDataTable
            Dim inValue As SylaNia.RS_Common.GetSecurityLookUpRequest = New SylaNia.RS_Common.GetSecurityLookUpRequest()
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTop = v_strTop
            Dim retVal As SylaNia.RS_Common.GetSecurityLookUpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityLookUp(inValue)
            Return retVal.GetSecurityLookUpResult
        End Function
        
        ''' <summary>
        ''' Async message member for the security lookup with a limit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpAsync(ByVal request As SylaNia.RS_Common.GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpResponse) Implements SylaNia.RS_Common.ISDFTranService.GetSecurityLookUpAsync
            Return MyBase.Channel.GetSecurityLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetSecurityLookUpResult.
        ''' </summary>
        Public Function GetSecurityLookUpAsync(ByVal v_strStockCode As String, ByVal v_strTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpResponse)
            Dim inValue As SylaNia.RS_Common.GetSecurityLookUpRequest = New SylaNia.RS_Common.GetSecurityLookUpRequest()
            inValue.v_strStockCode = v_strStockCode
            inValue.v_strTop = v_strTop
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the product-filtered lookup; shares its name with the three-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductType(ByVal request As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest) As SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse Implements SylaNia.RS_Common.ISDFTranService.GetSecurityLookUpByProductType
            Return MyBase.Channel.GetSecurityLookUpByProductType(request)
        End Function
        
        ''' <summary>
        ''' Adds a product type filter to the limited lookup and returns the same lookup table type
        ''' as GetSecurityLookUp. All three parameters are String and are copied into the request in
        ''' order.
        ''' </summary>
        Public Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As SylaNia.RS_Common.dsSDFTran.paaAAASecuritySdfLookUpDataTable
            Dim inValue As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityLookUpByProductType(inValue)
            Return retVal.GetSecurityLookUpByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the product-filtered lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal request As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetSecurityLookUpByProductTypeAsync
            Return MyBase.Channel.GetSecurityLookUpByProductTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form of the product-filtered lookup.
        ''' </summary>
        Public Function GetSecurityLookUpByProductTypeAsync(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse)
            Dim inValue As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.v_sSelectTop = v_sSelectTop
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityLookUpByProductTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member taking only the request object; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99(ByVal request As SylaNia.RS_Common.GetSecurityByInactive99Request) As SylaNia.RS_Common.GetSecurityByInactive99Response Implements SylaNia.RS_Common.ISDFTranService.GetSecurityByInactive99
            Return MyBase.Channel.GetSecurityByInactive99(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the security table.
        ''' </summary>
        Public Function GetSecurityByInactive99() As SylaNia.RS_Common.dsSDFTran.aaAAASecuritySdfDataTable
            Dim inValue As SylaNia.RS_Common.GetSecurityByInactive99Request = New SylaNia.RS_Common.GetSecurityByInactive99Request()
            Dim retVal As SylaNia.RS_Common.GetSecurityByInactive99Response = CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityByInactive99(inValue)
            Return retVal.GetSecurityByInactive99Result
        End Function
        
        ''' <summary>
        ''' Async message member for the same query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99Async(ByVal request As SylaNia.RS_Common.GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByInactive99Response) Implements SylaNia.RS_Common.ISDFTranService.GetSecurityByInactive99Async
            Return MyBase.Channel.GetSecurityByInactive99Async(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetSecurityByInactive99Result.
        ''' </summary>
        Public Function GetSecurityByInactive99Async() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByInactive99Response)
            Dim inValue As SylaNia.RS_Common.GetSecurityByInactive99Request = New SylaNia.RS_Common.GetSecurityByInactive99Request()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetSecurityByInactive99Async(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the valuation method query; shares its name with the two-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethod(ByVal request As SylaNia.RS_Common.GetValuationMethodRequest) As SylaNia.RS_Common.GetValuationMethodResponse Implements SylaNia.RS_Common.ISDFTranService.GetValuationMethod
            Return MyBase.Channel.GetValuationMethod(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String from the response, keyed by product type and security type in
        ''' that order.
        ''' </summary>
        Public Function GetValuationMethod(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As String
            Dim inValue As SylaNia.RS_Common.GetValuationMethodRequest = New SylaNia.RS_Common.GetValuationMethodRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Dim retVal As SylaNia.RS_Common.GetValuationMethodResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetValuationMethod(inValue)
            Return retVal.GetValuationMethodResult
        End Function
        
        ''' <summary>
        ''' Async message member for the valuation method query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethodAsync(ByVal request As SylaNia.RS_Common.GetValuationMethodRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetValuationMethodResponse) Implements SylaNia.RS_Common.ISDFTranService.GetValuationMethodAsync
            Return MyBase.Channel.GetValuationMethodAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; the String is GetValuationMethodResult after completion.
        ''' </summary>
        Public Function GetValuationMethodAsync(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetValuationMethodResponse)
            Dim inValue As SylaNia.RS_Common.GetValuationMethodRequest = New SylaNia.RS_Common.GetValuationMethodRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetValuationMethodAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the pricing field fetch; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingField(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest) As SylaNia.RS_Common.GetBoAAAUPricingFieldResponse Implements SylaNia.RS_Common.ISDFTranService.GetBoAAAUPricingField
            Return MyBase.Channel.GetBoAAAUPricingField(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the BoAAAUPricingFieldDataTable from the dsClSetting
        ''' set, the only table in these methods from that set.
        ''' </summary>
        Public Function GetBoAAAUPricingField() As SylaNia.RS_Common.dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Common.GetBoAAAUPricingFieldRequest()
            Dim retVal As SylaNia.RS_Common.GetBoAAAUPricingFieldResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetBoAAAUPricingField(inValue)
            Return retVal.GetBoAAAUPricingFieldResult
        End Function
        
        ''' <summary>
        ''' Async message member for the pricing field fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingFieldAsync(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldResponse) Implements SylaNia.RS_Common.ISDFTranService.GetBoAAAUPricingFieldAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetBoAAAUPricingFieldResult.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldResponse)
            Dim inValue As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Common.GetBoAAAUPricingFieldRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetBoAAAUPricingFieldAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the pricing field lookup by group to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetBoAAAUPricingFieldByGroupID(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest) As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse Implements SylaNia.RS_Common.ISDFTranService.GetBoAAAUPricingFieldByGroupID
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupID(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetBoAAAUPricingField, narrowed on the service side by v_sGroupID,
        ''' which is passed as a String.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As SylaNia.RS_Common.dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest()
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetBoAAAUPricingFieldByGroupID(inValue)
            Return retVal.GetBoAAAUPricingFieldByGroupIDResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse) Implements SylaNia.RS_Common.ISDFTranService.GetBoAAAUPricingFieldByGroupIDAsync
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form of the lookup by group.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal v_sGroupID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse)
            Dim inValue As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest()
            inValue.v_sGroupID = v_sGroupID
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetBoAAAUPricingFieldByGroupIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund type fetch; shares its name with the zero-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundType(ByVal request As SylaNia.RS_Common.GetFundTypeRequest) As SylaNia.RS_Common.GetFundTypeResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundType
            Return MyBase.Channel.GetFundType(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the fund type table.
        ''' </summary>
        Public Function GetFundType() As SylaNia.RS_Common.dsSDFTran.aaAAAFundTypeSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundTypeRequest = New SylaNia.RS_Common.GetFundTypeRequest()
            Dim retVal As SylaNia.RS_Common.GetFundTypeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundType(inValue)
            Return retVal.GetFundTypeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund type fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTypeAsync(ByVal request As SylaNia.RS_Common.GetFundTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundTypeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundTypeAsync
            Return MyBase.Channel.GetFundTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetFundTypeResult.
        ''' </summary>
        Public Function GetFundTypeAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundTypeResponse)
            Dim inValue As SylaNia.RS_Common.GetFundTypeRequest = New SylaNia.RS_Common.GetFundTypeRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund group fetch; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroup(ByVal request As SylaNia.RS_Common.GetFundGroupRequest) As SylaNia.RS_Common.GetFundGroupResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundGroup
            Return MyBase.Channel.GetFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Returns every row the service sends for the fund group table. The same type comes back
        ''' from the lookups by group type and by user ID and is accepted by UpdateaaAAAFundGrpSdf.
        ''' </summary>
        Public Function GetFundGroup() As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundGroupRequest = New SylaNia.RS_Common.GetFundGroupRequest()
            Dim retVal As SylaNia.RS_Common.GetFundGroupResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroup(inValue)
            Return retVal.GetFundGroupResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund group fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupAsync(ByVal request As SylaNia.RS_Common.GetFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupAsync
            Return MyBase.Channel.GetFundGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetFundGroupResult.
        ''' </summary>
        Public Function GetFundGroupAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupResponse)
            Dim inValue As SylaNia.RS_Common.GetFundGroupRequest = New SylaNia.RS_Common.GetFundGroupRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the fund group lookup with a limit; shares its name with the
        ''' two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUp(ByVal request As SylaNia.RS_Common.GetFundGroupLookUpRequest) As SylaNia.RS_Common.GetFundGroupLookUpResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupLookUp
            Return MyBase.Channel.GetFundGroupLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String, as in the other lookup methods, and the result is the
        ''' paaAAAFundGrpSdfLookUpDataTable rather than the plain fund group table.
        ''' </summary>
        Public Function GetFundGroupLookUp(ByVal v_sFundGrp As String, ByVal v_sTop As String) As SylaNia.RS_Common.dsSDFTran.paaAAAFundGrpSdfLookUpDataTable
            Dim inValue As SylaNia.RS_Common.GetFundGroupLookUpRequest = New SylaNia.RS_Common.GetFundGroupLookUpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sTop = v_sTop
            Dim retVal As SylaNia.RS_Common.GetFundGroupLookUpResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupLookUp(inValue)
            Return retVal.GetFundGroupLookUpResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund group lookup with a limit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupLookUpResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupLookUpAsync
            Return MyBase.Channel.GetFundGroupLookUpAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the limited group lookup.
        ''' </summary>
        Public Function GetFundGroupLookUpAsync(ByVal v_sFundGrp As String, ByVal v_sTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupLookUpResponse)
            Dim inValue As SylaNia.RS_Common.GetFundGroupLookUpRequest = New SylaNia.RS_Common.GetFundGroupLookUpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sTop = v_sTop
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupLookUpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the group lookup by group type to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundGroupByFundGrpType(ByVal request As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest) As SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupByFundGrpType
            Return MyBase.Channel.GetFundGroupByFundGrpType(request)
        End Function
        
        ''' <summary>
        ''' Returns the fund group table restricted by v_sFundGrpType, which is sent unchanged.
        ''' </summary>
        Public Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest()
            inValue.v_sFundGrpType = v_sFundGrpType
            Dim retVal As SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupByFundGrpType(inValue)
            Return retVal.GetFundGroupByFundGrpTypeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by group type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundGroupByFundGrpTypeAsync(ByVal request As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupByFundGrpTypeAsync
            Return MyBase.Channel.GetFundGroupByFundGrpTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetFundGroupByFundGrpTypeResult.
        ''' </summary>
        Public Function GetFundGroupByFundGrpTypeAsync(ByVal v_sFundGrpType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse)
            Dim inValue As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest()
            inValue.v_sFundGrpType = v_sFundGrpType
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupByFundGrpTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the group lookup by user ID to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundGroupByDARUserID(ByVal request As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest) As SylaNia.RS_Common.GetFundGroupByDARUserIDResponse Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupByDARUserID
            Return MyBase.Channel.GetFundGroupByDARUserID(request)
        End Function
        
        ''' <summary>
        ''' Returns the fund group table for v_sUserID, the same type as the other fund group
        ''' fetches.
        ''' </summary>
        Public Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Common.GetFundGroupByDARUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As SylaNia.RS_Common.GetFundGroupByDARUserIDResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupByDARUserID(inValue)
            Return retVal.GetFundGroupByDARUserIDResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by user ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetFundGroupByDARUserIDAsync(ByVal request As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByDARUserIDResponse) Implements SylaNia.RS_Common.ISDFTranService.GetFundGroupByDARUserIDAsync
            Return MyBase.Channel.GetFundGroupByDARUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the lookup by user ID.
        ''' </summary>
        Public Function GetFundGroupByDARUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByDARUserIDResponse)
            Dim inValue As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Common.GetFundGroupByDARUserIDRequest()
            inValue.v_sUserID = v_sUserID
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetFundGroupByDARUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the fund group table update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateaaAAAFundGrpSdf(ByVal request As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest) As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateaaAAAFundGrpSdf
            Return MyBase.Channel.UpdateaaAAAFundGrpSdf(request)
        End Function
        
        ''' <summary>
        ''' Sends the fund group table back and returns nothing; any table obtained from
        ''' GetFundGroup, GetFundGroupByFundGrpType or GetFundGroupByDARUserID has the required
        ''' type.
        ''' </summary>
        Public Sub UpdateaaAAAFundGrpSdf(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest()
            inValue.v_DT = v_DT
            ' Exceptions from the service surface here; the caller's table is left as it was.
            Dim retVal As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateaaAAAFundGrpSdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the fund group table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateaaAAAFundGrpSdfAsync(ByVal request As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateaaAAAFundGrpSdfAsync
            Return MyBase.Channel.UpdateaaAAAFundGrpSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the group update.
        ''' </summary>
        Public Function UpdateaaAAAFundGrpSdfAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAFundGrpSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse)
            Dim inValue As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateaaAAAFundGrpSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the full fund table fetch; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDF(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest) As SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAAFundSDF
            Return MyBase.Channel.GetTbl_aaAAAFundSDF(request)
        End Function
        
        ''' <summary>
        ''' Returns the tbl_aaAAAFundSDFAllDataTable, a different type from the
        ''' aaAAAFundSdfDataTable returned by GetFundByCode, so the two results cannot be
        ''' interchanged.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDF() As SylaNia.RS_Common.dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest()
            Dim retVal As SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAAFundSDF(inValue)
            Return retVal.GetTbl_aaAAAFundSDFResult
        End Function
        
        ''' <summary>
        ''' Async message member for the full fund table fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAAFundSDFAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse) Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAAFundSDFAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetTbl_aaAAAFundSDFResult.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse)
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAAFundSDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the full fund table lookup by code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTbl_aaAAAFundSDFByFundCode(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest) As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAAFundSDFByFundCode
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetTbl_aaAAAFundSDF, narrowed by v_sFundCode.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCode(ByVal v_sFundCode As String) As SylaNia.RS_Common.dsSDFTran.tbl_aaAAAFundSDFAllDataTable
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAAFundSDFByFundCode(inValue)
            Return retVal.GetTbl_aaAAAFundSDFByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by fund code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAAFundSDFByFundCodeAsync
            Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the lookup by fund code.
        ''' </summary>
        Public Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAAFundSDFByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the full security table fetch; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDF(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest) As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAASecuritySDF
            Return MyBase.Channel.GetTbl_aaAAASecuritySDF(request)
        End Function
        
        ''' <summary>
        ''' Returns the tbl_aaAAASecuritySDFAllDataTable, distinct from the
        ''' aaAAASecuritySdfDataTable used by the other security methods.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDF() As SylaNia.RS_Common.dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest()
            Dim retVal As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAASecuritySDF(inValue)
            Return retVal.GetTbl_aaAAASecuritySDFResult
        End Function
        
        ''' <summary>
        ''' Async message member for the full security table fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaAAASecuritySDFAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse) Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAASecuritySDFAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetTbl_aaAAASecuritySDFResult.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse)
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAASecuritySDFAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the full security table lookup by stock code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCode(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest) As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCode
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetTbl_aaAAASecuritySDF, restricted by v_sStockCode.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCode(ByVal v_sStockCode As String) As SylaNia.RS_Common.dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCode(inValue)
            Return retVal.GetTbl_aaAAASecuritySDFByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCodeAsync
            Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for that lookup.
        ''' </summary>
        Public Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the ratio lookup by fund to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetImpRatioByFund(ByVal request As SylaNia.RS_Common.GetImpRatioByFundRequest) As SylaNia.RS_Common.GetImpRatioByFundResponse Implements SylaNia.RS_Common.ISDFTranService.GetImpRatioByFund
            Return MyBase.Channel.GetImpRatioByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns the aaAAAImpureRatioPdfDataTable from the dsSDFEquity set for one fund;
        ''' GetImpRatioByFundStock returns the same type.
        ''' </summary>
        Public Function GetImpRatioByFund(ByVal v_sFundCode As String) As SylaNia.RS_Common.dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetImpRatioByFundRequest = New SylaNia.RS_Common.GetImpRatioByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As SylaNia.RS_Common.GetImpRatioByFundResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetImpRatioByFund(inValue)
            Return retVal.GetImpRatioByFundResult
        End Function
        
        ''' <summary>
        ''' Async message member for the ratio lookup by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetImpRatioByFundAsync(ByVal request As SylaNia.RS_Common.GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundResponse) Implements SylaNia.RS_Common.ISDFTranService.GetImpRatioByFundAsync
            Return MyBase.Channel.GetImpRatioByFundAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetImpRatioByFundResult.
        ''' </summary>
        Public Function GetImpRatioByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundResponse)
            Dim inValue As SylaNia.RS_Common.GetImpRatioByFundRequest = New SylaNia.RS_Common.GetImpRatioByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetImpRatioByFundAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the ratio lookup by fund and stock; shares its name with the
        ''' two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStock(ByVal request As SylaNia.RS_Common.GetImpRatioByFundStockRequest) As SylaNia.RS_Common.GetImpRatioByFundStockResponse Implements SylaNia.RS_Common.ISDFTranService.GetImpRatioByFundStock
            Return MyBase.Channel.GetImpRatioByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sStockCode to the fund filter. The fund and stock pair is the same one
        ''' UpdImpRatio and DeleteImpRatio take, in the same order.
        ''' </summary>
        Public Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As SylaNia.RS_Common.dsSDFEquity.aaAAAImpureRatioPdfDataTable
            Dim inValue As SylaNia.RS_Common.GetImpRatioByFundStockRequest = New SylaNia.RS_Common.GetImpRatioByFundStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Common.GetImpRatioByFundStockResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetImpRatioByFundStock(inValue)
            Return retVal.GetImpRatioByFundStockResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund and stock ratio lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStockAsync(ByVal request As SylaNia.RS_Common.GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundStockResponse) Implements SylaNia.RS_Common.ISDFTranService.GetImpRatioByFundStockAsync
            Return MyBase.Channel.GetImpRatioByFundStockAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for the pair lookup.
        ''' </summary>
        Public Function GetImpRatioByFundStockAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundStockResponse)
            Dim inValue As SylaNia.RS_Common.GetImpRatioByFundStockRequest = New SylaNia.RS_Common.GetImpRatioByFundStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetImpRatioByFundStockAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the ratio update; shares its name with the three-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatio(ByVal request As SylaNia.RS_Common.UpdImpRatioRequest) As SylaNia.RS_Common.UpdImpRatioResponse Implements SylaNia.RS_Common.ISDFTranService.UpdImpRatio
            Return MyBase.Channel.UpdImpRatio(request)
        End Function
        
        ''' <summary>
        ''' Sends fund code, stock code and a Double ratio and returns the service's Boolean. For
        ''' UpdImpRatio(fund, stock, 0.25), the request carries 0.25 in v_dImpRatio exactly as
        ''' given; no rounding or range check happens on the client.
        ''' </summary>
        Public Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean
            Dim inValue As SylaNia.RS_Common.UpdImpRatioRequest = New SylaNia.RS_Common.UpdImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dImpRatio = v_dImpRatio
            Dim retVal As SylaNia.RS_Common.UpdImpRatioResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdImpRatio(inValue)
            ' A False value arrives as a normal return and a fault as an exception, so both
            ' outcomes need handling.
            Return retVal.UpdImpRatioResult
        End Function
        
        ''' <summary>
        ''' Async message member for the ratio update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatioAsync(ByVal request As SylaNia.RS_Common.UpdImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdImpRatioResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdImpRatioAsync
            Return MyBase.Channel.UpdImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Same three values in the same order; returns Task(Of UpdImpRatioResponse).
        ''' </summary>
        Public Function UpdImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdImpRatioResponse)
            Dim inValue As SylaNia.RS_Common.UpdImpRatioRequest = New SylaNia.RS_Common.UpdImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dImpRatio = v_dImpRatio
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the ratio delete; shares its name with the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatio(ByVal request As SylaNia.RS_Common.DeleteImpRatioRequest) As SylaNia.RS_Common.DeleteImpRatioResponse Implements SylaNia.RS_Common.ISDFTranService.DeleteImpRatio
            Return MyBase.Channel.DeleteImpRatio(request)
        End Function
        
        ''' <summary>
        ''' Removes by the fund and stock pair and returns the Boolean from DeleteImpRatioResult.
        ''' </summary>
        Public Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As SylaNia.RS_Common.DeleteImpRatioRequest = New SylaNia.RS_Common.DeleteImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As SylaNia.RS_Common.DeleteImpRatioResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).DeleteImpRatio(inValue)
            Return retVal.DeleteImpRatioResult
        End Function
        
        ''' <summary>
        ''' Async message member for the ratio delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatioAsync(ByVal request As SylaNia.RS_Common.DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DeleteImpRatioResponse) Implements SylaNia.RS_Common.ISDFTranService.DeleteImpRatioAsync
            Return MyBase.Channel.DeleteImpRatioAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; read DeleteImpRatioResult after completion.
        ''' </summary>
        Public Function DeleteImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DeleteImpRatioResponse)
            Dim inValue As SylaNia.RS_Common.DeleteImpRatioRequest = New SylaNia.RS_Common.DeleteImpRatioRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).DeleteImpRatioAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AMLA update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmla(ByVal request As SylaNia.RS_Common.UpdateAmlaRequest) As SylaNia.RS_Common.UpdateAmlaResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAmla
            Return MyBase.Channel.UpdateAmla(request)
        End Function
        
        ''' <summary>
        ''' Sends the aaAAAAMLAsdfDataTable and returns nothing; GetAmlaByFundCode returns the same
        ''' type.
        ''' </summary>
        Public Sub UpdateAmla(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAMLAsdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaRequest = New SylaNia.RS_Common.UpdateAmlaRequest()
            inValue.v_DT = v_DT
            ' Failure surfaces only as an exception from this call.
            Dim retVal As SylaNia.RS_Common.UpdateAmlaResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmla(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the AMLA update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaAsync
            Return MyBase.Channel.UpdateAmlaAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the update.
        ''' </summary>
        Public Function UpdateAmlaAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAMLAsdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaRequest = New SylaNia.RS_Common.UpdateAmlaRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AMLA lookup by fund code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaByFundCodeRequest) As SylaNia.RS_Common.GetAmlaByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaByFundCode
            Return MyBase.Channel.GetAmlaByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the AMLA table for v_Code; the parameter uses the v_Code name shared with the
        ''' address lookups.
        ''' </summary>
        Public Function GetAmlaByFundCode(ByVal v_Code As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAMLAsdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaByFundCodeRequest = New SylaNia.RS_Common.GetAmlaByFundCodeRequest()
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Common.GetAmlaByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaByFundCode(inValue)
            Return retVal.GetAmlaByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the AMLA lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaByFundCodeAsync
            Return MyBase.Channel.GetAmlaByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetAmlaByFundCodeResult.
        ''' </summary>
        Public Function GetAmlaByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaByFundCodeRequest = New SylaNia.RS_Common.GetAmlaByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the tax payer update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateTaxPayer(ByVal request As SylaNia.RS_Common.UpdateTaxPayerRequest) As SylaNia.RS_Common.UpdateTaxPayerResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateTaxPayer
            Return MyBase.Channel.UpdateTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Sends the aaAAATaxPayerSdfDataTable, which is a different type from
        ''' aaAAAAmlaTaxPayerSdfDataTable used by UpdateAmlaTaxPayer; the two updates are not
        ''' interchangeable.
        ''' </summary>
        Public Sub UpdateTaxPayer(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAATaxPayerSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateTaxPayerRequest = New SylaNia.RS_Common.UpdateTaxPayerRequest()
            inValue.v_DT = v_DT
            ' Blocks for the reply; exceptions signal failure.
            Dim retVal As SylaNia.RS_Common.UpdateTaxPayerResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the tax payer update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateTaxPayerAsync(ByVal request As SylaNia.RS_Common.UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateTaxPayerResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateTaxPayerAsync
            Return MyBase.Channel.UpdateTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the tax payer update.
        ''' </summary>
        Public Function UpdateTaxPayerAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAATaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateTaxPayerResponse)
            Dim inValue As SylaNia.RS_Common.UpdateTaxPayerRequest = New SylaNia.RS_Common.UpdateTaxPayerRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the tax payer lookup by client code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTaxPayerByClientCode(ByVal request As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest) As SylaNia.RS_Common.GetTaxPayerByClientCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetTaxPayerByClientCode
            Return MyBase.Channel.GetTaxPayerByClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the tax payer table for v_ClientCode, the same type UpdateTaxPayer accepts.
        ''' </summary>
        Public Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As SylaNia.RS_Common.dsSDFTran.aaAAATaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Common.GetTaxPayerByClientCodeRequest()
            inValue.v_ClientCode = v_ClientCode
            Dim retVal As SylaNia.RS_Common.GetTaxPayerByClientCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetTaxPayerByClientCode(inValue)
            Return retVal.GetTaxPayerByClientCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the lookup by client code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetTaxPayerByClientCodeAsync(ByVal request As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTaxPayerByClientCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetTaxPayerByClientCodeAsync
            Return MyBase.Channel.GetTaxPayerByClientCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetTaxPayerByClientCodeResult.
        ''' </summary>
        Public Function GetTaxPayerByClientCodeAsync(ByVal v_ClientCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTaxPayerByClientCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Common.GetTaxPayerByClientCodeRequest()
            inValue.v_ClientCode = v_ClientCode
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetTaxPayerByClientCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AMLA principal update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaPrincipal(ByVal request As SylaNia.RS_Common.UpdateAmlaPrincipalRequest) As SylaNia.RS_Common.UpdateAmlaPrincipalResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaPrincipal
            Return MyBase.Channel.UpdateAmlaPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Sends the principal table and returns nothing; the three principal fetches below return
        ''' this same type.
        ''' </summary>
        Public Sub UpdateAmlaPrincipal(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaPrincipalRequest = New SylaNia.RS_Common.UpdateAmlaPrincipalRequest()
            inValue.v_DT = v_DT
            ' Exceptions from the service surface here.
            Dim retVal As SylaNia.RS_Common.UpdateAmlaPrincipalResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaPrincipal(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the principal update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaPrincipalAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaPrincipalResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaPrincipalAsync
            Return MyBase.Channel.UpdateAmlaPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the principal update.
        ''' </summary>
        Public Function UpdateAmlaPrincipalAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaPrincipalResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaPrincipalRequest = New SylaNia.RS_Common.UpdateAmlaPrincipalRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the principal lookup by fund code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaPrincipalByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest) As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalByFundCode
            Return MyBase.Channel.GetAmlaPrincipalByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the principal table for v_Code.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest()
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalByFundCode(inValue)
            Return retVal.GetAmlaPrincipalByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the principal lookup by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaPrincipalByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalByFundCodeAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetAmlaPrincipalByFundCodeResult.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the principal lookup by fund and principal; shares its name with the
        ''' two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Adds v_Principal to the fund code filter; the pair matches the arguments of
        ''' GetAddressByFundCodeAndPrincipal, which returns addresses rather than principal rows.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Dim retVal As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipal(inValue)
            Return retVal.GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Async message member for the two-key principal lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipalAsync
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for that lookup.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the full principal fetch; shares its name with the zero-argument
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdf(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest) As SylaNia.RS_Common.GetAmlaPrincipalSdfResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalSdf
            Return MyBase.Channel.GetAmlaPrincipalSdf(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the principal table without any filter from the
        ''' client.
        ''' </summary>
        Public Function GetAmlaPrincipalSdf() As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Common.GetAmlaPrincipalSdfRequest()
            Dim retVal As SylaNia.RS_Common.GetAmlaPrincipalSdfResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalSdf(inValue)
            Return retVal.GetAmlaPrincipalSdfResult
        End Function
        
        ''' <summary>
        ''' Async message member for the full principal fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalSdfAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalSdfResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaPrincipalSdfAsync
            Return MyBase.Channel.GetAmlaPrincipalSdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetAmlaPrincipalSdfResult.
        ''' </summary>
        Public Function GetAmlaPrincipalSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalSdfResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Common.GetAmlaPrincipalSdfRequest()
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaPrincipalSdfAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AMLA tagging update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaTagging(ByVal request As SylaNia.RS_Common.UpdateAmlaTaggingRequest) As SylaNia.RS_Common.UpdateAmlaTaggingResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaTagging
            Return MyBase.Channel.UpdateAmlaTagging(request)
        End Function
        
        ''' <summary>
        ''' Sends the tagging table and returns nothing; both tagging lookups below return this
        ''' type.
        ''' </summary>
        Public Sub UpdateAmlaTagging(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaTaggingRequest = New SylaNia.RS_Common.UpdateAmlaTaggingRequest()
            inValue.v_DT = v_DT
            ' Completes after the reply; exceptions mark failure.
            Dim retVal As SylaNia.RS_Common.UpdateAmlaTaggingResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the tagging update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaTaggingAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaggingResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaTaggingAsync
            Return MyBase.Channel.UpdateAmlaTaggingAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the tagging update.
        ''' </summary>
        Public Function UpdateAmlaTaggingAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaggingSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaggingResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaTaggingRequest = New SylaNia.RS_Common.UpdateAmlaTaggingRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaTaggingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the tagging lookup by fund code to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaTaggingByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest) As SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaggingByFundCode
            Return MyBase.Channel.GetAmlaTaggingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the tagging table for v_Code.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest()
            inValue.v_Code = v_Code
            Dim retVal As SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaggingByFundCode(inValue)
            Return retVal.GetAmlaTaggingByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Async message member for the tagging lookup by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_GetAmlaTaggingByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaggingByFundCodeAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAsync(request)
        End Function
        
        ''' <summary>
        ''' Task form; unwrap GetAmlaTaggingByFundCodeResult.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest()
            inValue.v_Code = v_Code
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaggingByFundCodeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the three-key tagging lookup; shares its name with the three-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Sends fund code, principal and control person in that order and returns the tagging
        ''' table. The fund code parameter is v_Code here but v_sFundCode in the control person
        ''' lookups, which matters for named-argument calls.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaggingSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(inValue)
            Return retVal.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Async message member for the three-key tagging lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap
        ''' GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the control person update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaControlPerson(ByVal request As SylaNia.RS_Common.UpdateAmlaControlPersonRequest) As SylaNia.RS_Common.UpdateAmlaControlPersonResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaControlPerson
            Return MyBase.Channel.UpdateAmlaControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Sends the control person table and returns nothing; both control person lookups below
        ''' return this type.
        ''' </summary>
        Public Sub UpdateAmlaControlPerson(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaControlPersonRequest = New SylaNia.RS_Common.UpdateAmlaControlPersonRequest()
            inValue.v_DT = v_DT
            ' Exceptions from the service surface here; nothing is returned on success.
            Dim retVal As SylaNia.RS_Common.UpdateAmlaControlPersonResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaControlPerson(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the control person update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaControlPersonAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaControlPersonResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaControlPersonAsync
            Return MyBase.Channel.UpdateAmlaControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for the control person update.
        ''' </summary>
        Public Function UpdateAmlaControlPersonAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaControlPersonResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaControlPersonRequest = New SylaNia.RS_Common.UpdateAmlaControlPersonRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the control person lookup by fund and principal; shares its name with
        ''' the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaControlPersonByFundAndPrincipal
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the control person table for the v_sFundCode and v_sPrincipal pair.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaControlPersonByFundAndPrincipal(inValue)
            Return retVal.GetAmlaControlPersonByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Async message member for that lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetAmlaControlPersonByFundAndPrincipalResult.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the three-key control person lookup; shares its name with the
        ''' three-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sControlPerson to the fund and principal filter; the three values go into the
        ''' request in parameter order.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPerson(inValue)
            Return retVal.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Async message member for the three-key control person lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync
            Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task for that lookup.
        ''' </summary>
        Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the AMLA tax payer update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaTaxPayer(ByVal request As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest) As SylaNia.RS_Common.UpdateAmlaTaxPayerResponse Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaTaxPayer
            Return MyBase.Channel.UpdateAmlaTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' Sends the aaAAAAmlaTaxPayerSdfDataTable and returns nothing.
        ''' GetAmlaTaxPayerByControlPerson and the two lookups below return this type.
        ''' </summary>
        Public Sub UpdateAmlaTaxPayer(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Common.UpdateAmlaTaxPayerRequest()
            inValue.v_DT = v_DT
            ' Blocks for the reply; errors surface as exceptions.
            Dim retVal As SylaNia.RS_Common.UpdateAmlaTaxPayerResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Async message member for the AMLA tax payer update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Common_ISDFTranService_UpdateAmlaTaxPayerAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaxPayerResponse) Implements SylaNia.RS_Common.ISDFTranService.UpdateAmlaTaxPayerAsync
            Return MyBase.Channel.UpdateAmlaTaxPayerAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the response for that update.
        ''' </summary>
        Public Function UpdateAmlaTaxPayerAsync(ByVal v_DT As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaxPayerResponse)
            Dim inValue As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Common.UpdateAmlaTaxPayerRequest()
            inValue.v_DT = v_DT
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).UpdateAmlaTaxPayerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the AMLA tax payer lookup by fund and principal; shares its name with
        ''' the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipal
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the AMLA tax payer table for the fund and principal pair.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipal(inValue)
            Return retVal.GetAmlaTaxPayerByFundAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Async message member for that lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipalAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipalAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; unwrap GetAmlaTaxPayerByFundAndPrincipalResult.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipalAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message member for the AMLA tax payer lookup by fund and control person; shares its name
        ''' with the two-string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByFundAndControlPerson
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Pairs v_sFundCode with v_sControlPerson, whereas GetAmlaTaxPayerByControlPerson sends
        ''' the control person alone; both return the same table type.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As SylaNia.RS_Common.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse = CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByFundAndControlPerson(inValue)
            Return retVal.GetAmlaTaxPayerByFundAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Async message member for the fund and control person lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse) Implements SylaNia.RS_Common.ISDFTranService.GetAmlaTaxPayerByFundAndControlPersonAsync
            Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPersonAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task; GetAmlaTaxPayerByFundAndControlPersonResult holds the table
        ''' once the call completes.
        ''' </summary>
        Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse)
            Dim inValue As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sControlPerson = v_sControlPerson
            Return CType(Me,SylaNia.RS_Common.ISDFTranService).GetAmlaTaxPayerByFundAndControlPersonAsync(inValue)
        End Function
    End Class
End Namespace
