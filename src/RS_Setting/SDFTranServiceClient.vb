Option Strict Off
Option Explicit On

Namespace RS_Setting
    
        ''' <summary>
        ''' Typed WCF client for ISDFTranService. Each operation has four members: a blocking raw
        ''' call that takes and returns whole message objects, a wrapper that packs loose arguments
        ''' into a new request and returns the single result field, and the same two as Tasks. The
        ''' raw forms are marked EditorBrowsable Advanced, which hides them from IntelliSense but
        ''' leaves them callable. DebuggerStepThrough makes the debugger step over every member
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
        Public Class SDFTranServiceClient
            Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_Setting.ISDFTranService)
            Implements SylaNia.RS_Setting.ISDFTranService

            ''' <summary>
            ''' Takes the single endpoint for ISDFTranService from the application configuration. It
            ''' throws InvalidOperationException when the configuration has no such endpoint or more
            ''' than one, and then a named overload is needed.
            ''' </summary>
            Public Sub New()
                ' No endpoint name is given, so the base class looks the endpoint up by contract
                ' alone. Adding a second ISDFTranService endpoint to the configuration therefore
                ' breaks every caller of this overload at construction time, not at the first
                ' call. Each instance owns one channel. Once that channel enters the Faulted state
                ' it cannot be reused, and later calls on the same instance throw, so callers
                ' create a new client after a failure.
                MyBase.New
            End Sub

            ''' <summary>
            ''' The name must match the name attribute of an endpoint element for this contract. An
            ''' unknown name throws while the client is being built, before any call is made.
            ''' </summary>
            Public Sub New(ByVal endpointConfigurationName As String)
                ' The lookup runs inside the base constructor. A misspelt name therefore fails
                ' before the object exists, and the caller never holds a half-built client. The
                ' binding, address and behaviours all come from that one named element.
                MyBase.New(endpointConfigurationName)
            End Sub

            ''' <summary>
            ''' Binding and behaviours come from the named endpoint, but its address is replaced.
            ''' remoteAddress must parse as an absolute URI or the constructor throws.
            ''' </summary>
            Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
                ' The base class turns the string into an EndpointAddress, so only the target URI
                ' changes. The scheme must suit the named binding, for example an http address for
                ' an HTTP binding. A mismatch is reported with an ArgumentException when the
                ' channel is first created, which is the first operation call and not this
                ' constructor.
                MyBase.New(endpointConfigurationName, remoteAddress)
            End Sub

            ''' <summary>
            ''' Same as the string overload, except the address is already built. Any identity or
            ''' headers on it are the caller's to set.
            ''' </summary>
            Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
                ' EndpointAddress is immutable, so one instance built in code, with its identity
                ' and headers, can be shared by several clients without one changing it under
                ' another.
                MyBase.New(endpointConfigurationName, remoteAddress)
            End Sub

            ''' <summary>
            ''' No endpoint element from configuration is used. The timeouts and quotas on the
            ''' binding passed in are the ones that apply. Most stock bindings limit a received
            ''' message to 65,536 bytes by default, and a large DataTable reply can exceed that
            ''' unless the binding is raised first.
            ''' </summary>
            Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
                ' This overload works with no configuration file at all. Anything configuration
                ' would have added, such as client credential settings, must be set through
                ' ClientCredentials or Endpoint before the first operation call, because the
                ' channel factory is opened then and its settings are fixed from that point on.
                MyBase.New(binding, remoteAddress)
            End Sub

            ''' <summary>
            ''' Raw contract call: sends the request message unchanged and returns the whole
            ''' response. Reading MyBase.Channel opens the channel on first use. The wrapper also
            ''' takes exactly one argument, and the raw form has a different name, so a one-argument
            ''' call to GetAmlaTaxPayerByControlPerson always reaches the wrapper, even when the
            ''' argument is Nothing.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaTaxPayerByControlPerson(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest) As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByControlPerson
                ' This is a request-reply call. The line blocks the calling thread until the reply
                ' arrives or the binding's SendTimeout runs out. That timeout is one minute by
                ' default, so a read that takes 75 seconds ends in a TimeoutException. A UI thread
                ' that calls this freezes for the whole round trip, and the Async pair exists for
                ' that case.
                Return MyBase.Channel.GetAmlaTaxPayerByControlPerson(request)
            End Function

            ''' <summary>
            ''' Reads tax-payer rows for one control person into an aaAAAAmlaTaxPayerSdfDataTable.
            ''' The value goes into the request as given. Nothing here trims it, changes its case or
            ''' checks it for Nothing.
            ''' </summary>
            Public Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
                ' A fresh request object is made on every call, so two calls on the same client
                ' never share argument state.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest()
                ' This is the only field the request carries. Under Option Strict Off, a numeric
                ' argument such as 1042 has already been turned into the String "1042" at the call
                ' site before it reaches this line.
                inValue.v_sControlPerson = v_sControlPerson
                ' The cast through the interface routes the call into the raw implementation,
                ' which is the only member that touches the channel. Any behaviour added there
                ' applies to both forms.
                Dim retVal As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByControlPerson(inValue)
                ' Returned exactly as the response holds it. Nothing here replaces an absent table
                ' with an empty one.
                Return retVal.GetAmlaTaxPayerByControlPersonResult
            End Function

            ''' <summary>
            ''' Raw awaitable call. The Task comes straight from the channel.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaTaxPayerByControlPersonAsync(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByControlPersonAsync
                ' Failures of the send and of the reply are observed by awaiting this Task. A Task
                ' that is dropped without being awaited hides its exception entirely.
                Return MyBase.Channel.GetAmlaTaxPayerByControlPersonAsync(request)
            End Function

            ''' <summary>
            ''' Unlike the blocking wrapper, this returns the whole response message. The table is
            ''' in GetAmlaTaxPayerByControlPersonResult once the task completes.
            ''' </summary>
            Public Function GetAmlaTaxPayerByControlPersonAsync(ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonResponse)
                ' The request is built before the Task exists, so the value is fixed at call time.
                ' Assigning a new string to the caller's variable after this method returns does
                ' not change what is sent.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByControlPersonRequest()
                inValue.v_sControlPerson = v_sControlPerson
                ' The Task from the raw member is returned without being awaited. This method
                ' never blocks and adds no continuation of its own on the caller's synchronization
                ' context.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByControlPersonAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form of UpdateAddress. The service returns an UpdateAddressResponse, which the
            ''' blocking wrapper drops.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAddress(ByVal request As SylaNia.RS_Setting.UpdateAddressRequest) As SylaNia.RS_Setting.UpdateAddressResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAddress
                ' The wrapper reads nothing from UpdateAddressResponse, so a caller that needs the
                ' reply object must use this raw form. The call blocks until the service answers,
                ' for up to the binding's SendTimeout.
                Return MyBase.Channel.UpdateAddress(request)
            End Function

            ''' <summary>
            ''' Sends the whole address table in one request and returns nothing. v_DT is not
            ''' refreshed from the service, so a caller that needs server-side values must read them
            ''' again, for example with GetAddressByFundCode.
            ''' </summary>
            Public Sub UpdateAddress(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAddressSdfDataTable)
                ' All rows of v_DT go out in one message. A table bigger than the quota on the
                ' receiving side fails as a single message; it is not split or sent in parts.
                Dim inValue As SylaNia.RS_Setting.UpdateAddressRequest = New SylaNia.RS_Setting.UpdateAddressRequest()
                ' A Nothing table is not stopped here. The request goes out without a table, and
                ' the service decides what that means.
                inValue.v_DT = v_DT
                ' The response is discarded. A service or transport failure still reaches the
                ' caller as an exception from this line.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAddress(inValue)
            End Sub

            ''' <summary>
            ''' This is the raw async form of UpdateAddress. It has the prefixed name because the
            ''' wrapper UpdateAddressAsync also takes one argument. If both shared one name, a call
            ''' that passes Nothing would fit both the table type and the request type, and Visual
            ''' Basic would reject it as ambiguous.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAddressAsync(ByVal request As SylaNia.RS_Setting.UpdateAddressRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAddressResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAddressAsync
                ' For the async update, only this member touches the channel; the wrapper below
                ' reaches it through the interface.
                Return MyBase.Channel.UpdateAddressAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message even though the blocking form returns nothing. Awaiting
            ''' the task is the only way to learn that the update finished or failed.
            ''' </summary>
            Public Function UpdateAddressAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAddressSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAddressResponse)
                ' The packing is the same as in the blocking UpdateAddress, so the whole table
                ' still travels as one message.
                Dim inValue As SylaNia.RS_Setting.UpdateAddressRequest = New SylaNia.RS_Setting.UpdateAddressRequest()
                inValue.v_DT = v_DT
                ' Any re-read of the addresses should be chained after this Task, not started
                ' beside it. Otherwise the read can reach the service before the update does and
                ' return the old rows.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAddressAsync(inValue)
            End Function

            ''' <summary>
            ''' This is the raw blocking member behind GetAddressByFundCode. The prefixed name makes
            ''' every one-argument call, with a String or with Nothing, resolve to the
            ''' table-returning wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAddressByFundCode(ByVal request As SylaNia.RS_Setting.GetAddressByFundCodeRequest) As SylaNia.RS_Setting.GetAddressByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAddressByFundCode
                ' The whole GetAddressByFundCodeResponse comes back here. The wrapper keeps only
                ' its GetAddressByFundCodeResult field.
                Return MyBase.Channel.GetAddressByFundCode(request)
            End Function

            ''' <summary>
            ''' Reads the address rows for one fund code. The result type is the same one
            ''' UpdateAddress takes, so the returned table can be edited and sent back.
            ''' </summary>
            Public Function GetAddressByFundCode(ByVal v_Code As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAddressSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAddressByFundCodeRequest = New SylaNia.RS_Setting.GetAddressByFundCodeRequest()
                ' The fund code is copied in verbatim. A code padded with a space, such as "F01 ",
                ' is sent with the space, so a match depends on how the service compares codes.
                inValue.v_Code = v_Code
                ' The call goes through ISDFTranService to the prefixed raw member above, which is
                ' the only place this operation reaches the channel.
                Dim retVal As SylaNia.RS_Setting.GetAddressByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAddressByFundCode(inValue)
                ' The table is the one taken from the reply, a fresh object each call. Editing it
                ' changes nothing on the service until it is handed to UpdateAddress.
                Return retVal.GetAddressByFundCodeResult
            End Function

            ''' <summary>
            ''' This is the raw async form. It takes the prefixed name for the same overload reason
            ''' as the blocking one: the wrapper also takes a single argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAddressByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAddressByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAddressByFundCodeAsync
                ' The Task comes from the channel. No timeout is added here beyond the binding's
                ' own.
                Return MyBase.Channel.GetAddressByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAddressByFundCodeResult once the task completes.
            ''' </summary>
            Public Function GetAddressByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAddressByFundCodeResponse)
                ' A new request is built per call, so overlapping async reads on one client each
                ' carry their own fund code.
                Dim inValue As SylaNia.RS_Setting.GetAddressByFundCodeRequest = New SylaNia.RS_Setting.GetAddressByFundCodeRequest()
                inValue.v_Code = v_Code
                ' The Task yields the response message, so the table is read from the awaited
                ' result. Reading Task.Result instead of awaiting blocks the thread just as the
                ' synchronous wrapper does.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAddressByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares its name with the wrapper. Overload resolution picks it only
            ''' when a single request object is passed, and then it returns the response message,
            ''' not the table.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAddressByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest) As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAddressByFundCodeAndPrincipal
                ' One argument of the request type selects this overload; two Strings select the
                ' wrapper. It returns the whole response, so the table sits one field deeper than
                ' in the wrapper's result.
                Return MyBase.Channel.GetAddressByFundCodeAndPrincipal(request)
            End Function

            ''' <summary>
            ''' Narrows the address read to one principal within a fund. Both keys are Strings in
            ''' the order fund code, then principal. Swapped arguments still compile, so named
            ''' arguments are clearer at call sites.
            ''' </summary>
            Public Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAddressSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest()
                ' The fund code goes into v_Code, the same field name GetAddressByFundCode uses
                ' for its single key.
                inValue.v_Code = v_Code
                ' The principal is a separate field. Nothing here checks that it belongs to the
                ' fund given.
                inValue.v_Principal = v_Principal
                ' The interface has one member of this name, so no overload resolution happens
                ' here. The call lands on the request-taking overload above.
                Dim retVal As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAddressByFundCodeAndPrincipal(inValue)
                ' Only the table from the response is returned. If the service sends no table, the
                ' caller gets Nothing and must test for it before reading Rows.
                Return retVal.GetAddressByFundCodeAndPrincipalResult
            End Function

            ''' <summary>
            ''' This raw async overload shares its name with the wrapper. A single request argument
            ''' picks it, and two Strings pick the wrapper below.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAddressByFundCodeAndPrincipalAsync
                ' The Task comes straight from the channel, and its result holds the response
                ' message.
                Return MyBase.Channel.GetAddressByFundCodeAndPrincipalAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAddressByFundCodeAndPrincipalResult.
            ''' </summary>
            Public Function GetAddressByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalResponse)
                ' A new request is built for each async call, so two pending reads with different
                ' principals never overwrite each other's keys.
                Dim inValue As SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest = New SylaNia.RS_Setting.GetAddressByFundCodeAndPrincipalRequest()
                inValue.v_Code = v_Code
                inValue.v_Principal = v_Principal
                ' Both keys are already set on the request before the Task starts. Later changes
                ' to the caller's variables do not reach the service.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAddressByFundCodeAndPrincipalAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form for the Csh wizard. It shares the wrapper's name, and passing one request
            ''' object selects it.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddCshStockSecurityWizard(ByVal request As SylaNia.RS_Setting.AddCshStockSecurityWizardRequest) As SylaNia.RS_Setting.AddCshStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.AddCshStockSecurityWizard
                ' The request carries DTCsh and DTSec together. This raw form gives the caller the
                ' whole response object and not just the Boolean the wrapper extracts.
                Return MyBase.Channel.AddCshStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Sends the Csh detail table and the general security table in a single request, so
            ''' the service receives both together rather than in two calls. The Boolean is the
            ''' service's AddCshStockSecurityWizardResult as sent. Nothing here acts on False.
            ''' </summary>
            Public Function AddCshStockSecurityWizard(ByVal DTCsh As SylaNia.RS_Setting.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.AddCshStockSecurityWizardRequest = New SylaNia.RS_Setting.AddCshStockSecurityWizardRequest()
                ' The Csh detail table is stored under DTCsh. Its type differs from the DTSec
                ' type, so swapping the two arguments at a call site is a compile error, not a
                ' wrong save.
                inValue.DTCsh = DTCsh
                ' DTSec is the dsSDFTran security table type that AddGeneralSecurity also takes,
                ' so rows prepared for that call fit here too.
                inValue.DTSec = DTSec
                ' This runs synchronously through the interface-mapped raw member. If the service
                ' faults, the exception leaves from this line and the return below is never
                ' reached, so False and an exception are two separate outcomes.
                Dim retVal As SylaNia.RS_Setting.AddCshStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).AddCshStockSecurityWizard(inValue)
                Return retVal.AddCshStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Csh wizard overload is chosen when one request object is passed, and
            ''' the two-table wrapper below when two tables are.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddCshStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddCshStockSecurityWizardAsync
                ' The Task comes from the channel. The response's Boolean is available only once
                ' the Task completes.
                Return MyBase.Channel.AddCshStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in AddCshStockSecurityWizardResult. Awaiting the task is needed before
            ''' the tables can be taken as sent.
            ''' </summary>
            Public Function AddCshStockSecurityWizardAsync(ByVal DTCsh As SylaNia.RS_Setting.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddCshStockSecurityWizardResponse)
                ' A new request is built for each async call, so overlapping wizard submissions
                ' each hold their own pair of tables.
                Dim inValue As SylaNia.RS_Setting.AddCshStockSecurityWizardRequest = New SylaNia.RS_Setting.AddCshStockSecurityWizardRequest()
                inValue.DTCsh = DTCsh
                inValue.DTSec = DTSec
                ' This returns before the service has handled the tables. A fault is seen only
                ' when the Task is awaited, so a caller that moves on without awaiting never
                ' learns the outcome.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddCshStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form for the Bnd wizard. It is selected when a single request object is passed.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddBndStockSecurityWizard(ByVal request As SylaNia.RS_Setting.AddBndStockSecurityWizardRequest) As SylaNia.RS_Setting.AddBndStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.AddBndStockSecurityWizard
                ' This raw Bnd wizard call carries three tables and three scalar fields in one
                ' message, and returns the full AddBndStockSecurityWizardResponse.
                Return MyBase.Channel.AddBndStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Sends three tables and three values in one request. EffectMaturity is a Date value,
            ''' so it cannot be Nothing: an unset Date goes out as 1 January 0001, which is
            ''' DateTime.MinValue. v_qStockCode and v_qRadioIndex are passed as given, with no check
            ''' here.
            ''' </summary>
            Public Function AddBndStockSecurityWizard(ByVal DTBnd As SylaNia.RS_Setting.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As SylaNia.RS_Setting.dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As Boolean
                Dim inValue As SylaNia.RS_Setting.AddBndStockSecurityWizardRequest = New SylaNia.RS_Setting.AddBndStockSecurityWizardRequest()
                ' DTBnd, DTSec and DTRating are three distinct table types. Passing them in the
                ' wrong order does not compile unless a variable is typed only as DataTable. Under
                ' Option Strict Off that compiles and then fails at run time with
                ' InvalidCastException.
                inValue.DTBnd = DTBnd
                inValue.DTSec = DTSec
                inValue.DTRating = DTRating
                ' Under Option Strict Off a String argument for EffectMaturity is converted with
                ' the current culture at the call site. Text that does not parse as a date throws
                ' InvalidCastException before any request is built.
                inValue.EffectMaturity = EffectMaturity
                ' The stock code is a plain String field. Nothing here compares it with rows
                ' inside DTBnd or DTSec.
                inValue.v_qStockCode = v_qStockCode
                ' Option Strict Off also lets a Double reach v_qRadioIndex. Visual Basic rounds it
                ' to the nearest even integer, so 2.5 is sent as 2 and 3.5 as 4.
                inValue.v_qRadioIndex = v_qRadioIndex
                ' One blocking call sends all six values together. If it throws, the Boolean below
                ' is never read.
                Dim retVal As SylaNia.RS_Setting.AddBndStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).AddBndStockSecurityWizard(inValue)
                Return retVal.AddBndStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This async counterpart of the raw Bnd wizard call is selected by a single request
            ''' argument. The six-argument form below builds that request.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddBndStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddBndStockSecurityWizardAsync
                ' The channel's Task resolves to AddBndStockSecurityWizardResponse.
                Return MyBase.Channel.AddBndStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in AddBndStockSecurityWizardResult. The request is built the same way as
            ''' in the blocking form, so the same argument rules apply.
            ''' </summary>
            Public Function AddBndStockSecurityWizardAsync(ByVal DTBnd As SylaNia.RS_Setting.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTRating As SylaNia.RS_Setting.dsSDFBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddBndStockSecurityWizardResponse)
                ' A separate request per call, so concurrent Bnd submissions do not share their
                ' scalar fields.
                Dim inValue As SylaNia.RS_Setting.AddBndStockSecurityWizardRequest = New SylaNia.RS_Setting.AddBndStockSecurityWizardRequest()
                inValue.DTBnd = DTBnd
                inValue.DTSec = DTSec
                inValue.DTRating = DTRating
                inValue.EffectMaturity = EffectMaturity
                inValue.v_qStockCode = v_qStockCode
                inValue.v_qRadioIndex = v_qRadioIndex
                ' All six fields, in the same order as the blocking form, are set before the Task
                ' starts.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddBndStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form for the Eqt wizard, selected by passing one request object.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddEqtStockSecurityWizard(ByVal request As SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest) As SylaNia.RS_Setting.AddEqtStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.AddEqtStockSecurityWizard
                ' This raw Eqt wizard call returns AddEqtStockSecurityWizardResponse, with the
                ' Boolean inside it.
                Return MyBase.Channel.AddEqtStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Equity detail table plus the general security table in one request, in the same
            ''' order as the Csh wizard. The Boolean comes from AddEqtStockSecurityWizardResult.
            ''' </summary>
            Public Function AddEqtStockSecurityWizard(ByVal DTEqt As SylaNia.RS_Setting.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest()
                ' The Eqt detail table and the security table are different types. A swapped pair
                ' of arguments is a compile error unless one of them is typed only as DataTable.
                inValue.DTEqt = DTEqt
                ' The security table shares its dsSDFTran type with every other wizard, so one
                ' prepared DTSec can be offered to whichever product wizard applies.
                inValue.DTSec = DTSec
                ' A service fault leaves from this line uncaught, before the Boolean is read.
                Dim retVal As SylaNia.RS_Setting.AddEqtStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).AddEqtStockSecurityWizard(inValue)
                Return retVal.AddEqtStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Eqt overload is chosen by passing one request object.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddEqtStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddEqtStockSecurityWizardAsync
                ' The Task comes from the channel, with the response message as its result.
                Return MyBase.Channel.AddEqtStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in AddEqtStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function AddEqtStockSecurityWizardAsync(ByVal DTEqt As SylaNia.RS_Setting.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddEqtStockSecurityWizardResponse)
                ' A new request per call keeps overlapping Eqt submissions apart.
                Dim inValue As SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest = New SylaNia.RS_Setting.AddEqtStockSecurityWizardRequest()
                inValue.DTEqt = DTEqt
                inValue.DTSec = DTSec
                ' Returned unawaited. Completion and any fault are seen only by awaiting.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddEqtStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form for the Pro wizard, selected by passing one request object.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddProStockSecurityWizard(ByVal request As SylaNia.RS_Setting.AddProStockSecurityWizardRequest) As SylaNia.RS_Setting.AddProStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.AddProStockSecurityWizard
                ' Passing an AddProStockSecurityWizardRequest picks this raw Pro overload. It
                ' returns the response message and not just the Boolean.
                Return MyBase.Channel.AddProStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' The detail table here comes from dsProProFo rather than a dsSDF dataset, unlike the
            ''' other wizards. The security table is still dsSDFTran's. The Boolean comes from
            ''' AddProStockSecurityWizardResult.
            ''' </summary>
            Public Function AddProStockSecurityWizard(ByVal DTPro As SylaNia.RS_Setting.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.AddProStockSecurityWizardRequest = New SylaNia.RS_Setting.AddProStockSecurityWizardRequest()
                ' The Pro detail table is the dsProProFo type. Because it differs from the DTSec
                ' type, a swapped pair of arguments does not compile.
                inValue.DTPro = DTPro
                inValue.DTSec = DTSec
                ' The call dispatches through the interface to the raw overload above, and a fault
                ' surfaces here as an exception.
                Dim retVal As SylaNia.RS_Setting.AddProStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).AddProStockSecurityWizard(inValue)
                ' Only AddProStockSecurityWizardResult is passed back. The rest of the response is
                ' dropped.
                Return retVal.AddProStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Pro overload shares its name with the two-table wrapper below.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddProStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddProStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddProStockSecurityWizardAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.AddProStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in AddProStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function AddProStockSecurityWizardAsync(ByVal DTPro As SylaNia.RS_Setting.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddProStockSecurityWizardResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.AddProStockSecurityWizardRequest = New SylaNia.RS_Setting.AddProStockSecurityWizardRequest()
                inValue.DTPro = DTPro
                inValue.DTSec = DTSec
                ' The Task is returned without waiting for the service.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddProStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form for the Der wizard, selected by passing one request object.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddDerStockSecurityWizard(ByVal request As SylaNia.RS_Setting.AddDerStockSecurityWizardRequest) As SylaNia.RS_Setting.AddDerStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.AddDerStockSecurityWizard
                ' This raw Der wizard call is picked when one request object is passed.
                Return MyBase.Channel.AddDerStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Der detail table plus the general security table in one request. The Boolean comes
            ''' from AddDerStockSecurityWizardResult.
            ''' </summary>
            Public Function AddDerStockSecurityWizard(ByVal DTDer As SylaNia.RS_Setting.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.AddDerStockSecurityWizardRequest = New SylaNia.RS_Setting.AddDerStockSecurityWizardRequest()
                ' DTDer is the dsSDFDer detail table, the same type GetDerSecurityByStockCode
                ' returns. Its type differs from DTSec, so a swap fails at compile time.
                inValue.DTDer = DTDer
                inValue.DTSec = DTSec
                ' The call is blocking and dispatches through the interface. An exception here
                ' means the Boolean below was never produced.
                Dim retVal As SylaNia.RS_Setting.AddDerStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).AddDerStockSecurityWizard(inValue)
                Return retVal.AddDerStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Der overload shares its name with the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddDerStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddDerStockSecurityWizardAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.AddDerStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in AddDerStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function AddDerStockSecurityWizardAsync(ByVal DTDer As SylaNia.RS_Setting.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddDerStockSecurityWizardResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.AddDerStockSecurityWizardRequest = New SylaNia.RS_Setting.AddDerStockSecurityWizardRequest()
                inValue.DTDer = DTDer
                inValue.DTSec = DTSec
                ' Returned unawaited. The outcome is known only after awaiting.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddDerStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form of the Csh duplicate call. It shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupCshStockSecurityWizard(ByVal request As SylaNia.RS_Setting.DupCshStockSecurityWizardRequest) As SylaNia.RS_Setting.DupCshStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.DupCshStockSecurityWizard
                ' The request carries four tables. This raw form is picked when a single
                ' DupCshStockSecurityWizardRequest is passed, and the wrapper when four tables
                ' are.
                Return MyBase.Channel.DupCshStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' In the Dup calls DTSec comes first, while in the Add wizards it comes second. The
            ''' four tables are sent together in one request: security, Csh detail, DTRpt and
            ''' DTLimit. The Boolean is DupCshStockSecurityWizardResult as sent.
            ''' </summary>
            Public Function DupCshStockSecurityWizard(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As SylaNia.RS_Setting.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.DupCshStockSecurityWizardRequest = New SylaNia.RS_Setting.DupCshStockSecurityWizardRequest()
                ' The fields are set in parameter order, security table first.
                inValue.DTSec = DTSec
                inValue.DTCsh = DTCsh
                ' DTRpt comes from dsClReportWizard and DTLimit from dsSDFCompliance. No member of
                ' this client returns either type, so callers fill them from elsewhere.
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' All four tables travel in one message, so their combined size counts against the
                ' receiving side's quota. Four tables of about 20,000 bytes each, plus the
                ' envelope, already pass 65,536 bytes.
                Dim retVal As SylaNia.RS_Setting.DupCshStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DupCshStockSecurityWizard(inValue)
                ' Returns the service's flag. An exception from the line above means this line
                ' never ran.
                Return retVal.DupCshStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Dup Csh overload shares its name with the four-table wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupCshStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.DupCshStockSecurityWizardAsync
                ' The Task comes from the channel, with the full response as its result.
                Return MyBase.Channel.DupCshStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DupCshStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function DupCshStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTCsh As SylaNia.RS_Setting.dsSDFCash.aaCshSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupCshStockSecurityWizardResponse)
                ' A new request per call, so two pending Dup Csh calls keep separate tables.
                Dim inValue As SylaNia.RS_Setting.DupCshStockSecurityWizardRequest = New SylaNia.RS_Setting.DupCshStockSecurityWizardRequest()
                inValue.DTSec = DTSec
                inValue.DTCsh = DTCsh
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' The Task starts with all four fields set. Nothing is awaited here.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DupCshStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form of the Bnd duplicate call.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupBndStockSecurityWizard(ByVal request As SylaNia.RS_Setting.DupBndStockSecurityWizardRequest) As SylaNia.RS_Setting.DupBndStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.DupBndStockSecurityWizard
                ' This raw Dup Bnd call carries five tables in one request.
                Return MyBase.Channel.DupBndStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Five tables, with DTSecRating last. In the Add Bnd wizard the rating table is third
            ''' and named DTRating. This call takes no maturity date or stock code, unlike
            ''' AddBndStockSecurityWizard.
            ''' </summary>
            Public Function DupBndStockSecurityWizard(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As SylaNia.RS_Setting.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As SylaNia.RS_Setting.dsSDFBond.aaBNDSecurityRatingPDFDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.DupBndStockSecurityWizardRequest = New SylaNia.RS_Setting.DupBndStockSecurityWizardRequest()
                ' The five table types are all distinct, so a reordered argument list fails to
                ' compile. The exception is a variable typed only as DataTable: under Option
                ' Strict Off it compiles and throws InvalidCastException at run time.
                inValue.DTSec = DTSec
                inValue.DTBnd = DTBnd
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' The rating table is the same dsSDFBond type the Add Bnd wizard takes, so one
                ' rating table can serve both calls.
                inValue.DTSecRating = DTSecRating
                ' All five tables go in one blocking message, and their sizes add up against the
                ' receiving quota.
                Dim retVal As SylaNia.RS_Setting.DupBndStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DupBndStockSecurityWizard(inValue)
                ' Only DupBndStockSecurityWizardResult is returned.
                Return retVal.DupBndStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Dup Bnd overload is picked by a single request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupBndStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.DupBndStockSecurityWizardAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DupBndStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DupBndStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function DupBndStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTBnd As SylaNia.RS_Setting.dsSDFBond.aaBndSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As SylaNia.RS_Setting.dsSDFBond.aaBNDSecurityRatingPDFDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupBndStockSecurityWizardResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DupBndStockSecurityWizardRequest = New SylaNia.RS_Setting.DupBndStockSecurityWizardRequest()
                inValue.DTSec = DTSec
                inValue.DTBnd = DTBnd
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                inValue.DTSecRating = DTSecRating
                ' All five fields are set before the Task starts. It is returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DupBndStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form of the Eqt duplicate call.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupEqtStockSecurityWizard(ByVal request As SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest) As SylaNia.RS_Setting.DupEqtStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.DupEqtStockSecurityWizard
                ' This raw Dup Eqt call is picked when one request object is passed.
                Return MyBase.Channel.DupEqtStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Same shape as the Csh duplicate, with the Eqt detail table second. The Boolean comes
            ''' from DupEqtStockSecurityWizardResult.
            ''' </summary>
            Public Function DupEqtStockSecurityWizard(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As SylaNia.RS_Setting.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest()
                ' The same four-field layout as Dup Csh, security table first. Only the type of
                ' the second table differs.
                inValue.DTSec = DTSec
                inValue.DTEqt = DTEqt
                ' DTRpt and DTLimit have the same types as in the other Dup calls, so one pair of
                ' report and limit tables can be reused across product types.
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' The call is blocking. A fault leaves here before the flag is read.
                Dim retVal As SylaNia.RS_Setting.DupEqtStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DupEqtStockSecurityWizard(inValue)
                Return retVal.DupEqtStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Dup Eqt overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupEqtStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.DupEqtStockSecurityWizardAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DupEqtStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DupEqtStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function DupEqtStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTEqt As SylaNia.RS_Setting.dsSDFEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupEqtStockSecurityWizardResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest = New SylaNia.RS_Setting.DupEqtStockSecurityWizardRequest()
                inValue.DTSec = DTSec
                inValue.DTEqt = DTEqt
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' Returned without awaiting.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DupEqtStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form of the Der duplicate call.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupDerStockSecurityWizard(ByVal request As SylaNia.RS_Setting.DupDerStockSecurityWizardRequest) As SylaNia.RS_Setting.DupDerStockSecurityWizardResponse Implements SylaNia.RS_Setting.ISDFTranService.DupDerStockSecurityWizard
                ' This raw Dup Der call is picked by a single request argument.
                Return MyBase.Channel.DupDerStockSecurityWizard(request)
            End Function

            ''' <summary>
            ''' Same shape as the Csh duplicate, with the Der detail table second. The Boolean comes
            ''' from DupDerStockSecurityWizardResult.
            ''' </summary>
            Public Function DupDerStockSecurityWizard(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As SylaNia.RS_Setting.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As Boolean
                Dim inValue As SylaNia.RS_Setting.DupDerStockSecurityWizardRequest = New SylaNia.RS_Setting.DupDerStockSecurityWizardRequest()
                ' Security table first, then the dsSDFDer detail table, matching the other
                ' four-table Dup calls.
                inValue.DTSec = DTSec
                inValue.DTDer = DTDer
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' The four tables travel in one blocking message, and a fault surfaces here.
                Dim retVal As SylaNia.RS_Setting.DupDerStockSecurityWizardResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DupDerStockSecurityWizard(inValue)
                ' Only DupDerStockSecurityWizardResult is handed back.
                Return retVal.DupDerStockSecurityWizardResult
            End Function

            ''' <summary>
            ''' This raw async Dup Der overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Setting.DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupDerStockSecurityWizardResponse) Implements SylaNia.RS_Setting.ISDFTranService.DupDerStockSecurityWizardAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DupDerStockSecurityWizardAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DupDerStockSecurityWizardResult once awaited.
            ''' </summary>
            Public Function DupDerStockSecurityWizardAsync(ByVal DTSec As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable, ByVal DTDer As SylaNia.RS_Setting.dsSDFDer.aaDerSecurityPdfDataTable, ByVal DTRpt As SylaNia.RS_Setting.dsClReportWizard.aaAAARptAttributeSdfDataTable, ByVal DTLimit As SylaNia.RS_Setting.dsSDFCompliance._Limit_StockAttributeDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupDerStockSecurityWizardResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DupDerStockSecurityWizardRequest = New SylaNia.RS_Setting.DupDerStockSecurityWizardRequest()
                inValue.DTSec = DTSec
                inValue.DTDer = DTDer
                inValue.DTRpt = DTRpt
                inValue.DTLimit = DTLimit
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DupDerStockSecurityWizardAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form under a different name, because the wrapper also takes one argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetBndSecurityByStockCode(ByVal request As SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest) As SylaNia.RS_Setting.GetBndSecurityByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetBndSecurityByStockCode
                ' The prefixed raw name keeps one-argument String calls on the wrapper. This
                ' member returns the response message with the Bnd table inside.
                Return MyBase.Channel.GetBndSecurityByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads Bnd detail rows for one stock code. The table type is the one the Bnd wizards
            ''' take as DTBnd, so rows read here fit those calls.
            ''' </summary>
            Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Setting.dsSDFBond.aaBndSecurityPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest()
                ' The stock code is sent as given, with no trimming or case change here.
                inValue.StockCode = StockCode
                ' The call goes through the interface to the raw member and blocks until the
                ' reply.
                Dim retVal As SylaNia.RS_Setting.GetBndSecurityByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBndSecurityByStockCode(inValue)
                ' Returns the dsSDFBond table from the reply. Whether an unknown code yields an
                ' empty table or Nothing is up to the service, so callers test for both before
                ' reading Rows.
                Return retVal.GetBndSecurityByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async Bnd read uses the prefixed name for the same one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetBndSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBndSecurityByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetBndSecurityByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetBndSecurityByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetBndSecurityByStockCodeResult.
            ''' </summary>
            Public Function GetBndSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBndSecurityByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetBndSecurityByStockCodeRequest()
                inValue.StockCode = StockCode
                ' The Task is returned unawaited, and its result is the response message.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBndSecurityByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw blocking Csh read is prefixed so that a one-argument call always reaches
            ''' the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetCshSecurityByStockCode(ByVal request As SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest) As SylaNia.RS_Setting.GetCshSecurityByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetCshSecurityByStockCode
                ' Returns the whole response. The wrapper keeps only
                ' GetCshSecurityByStockCodeResult.
                Return MyBase.Channel.GetCshSecurityByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads Csh detail rows for one stock code, in the type the Csh wizards take as DTCsh.
            ''' </summary>
            Public Function GetCshSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Setting.dsSDFCash.aaCshSecurityPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest()
                ' The stock code is copied in unchanged.
                inValue.StockCode = StockCode
                Dim retVal As SylaNia.RS_Setting.GetCshSecurityByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetCshSecurityByStockCode(inValue)
                ' A fresh dsSDFCash table per call. Changes to it stay local until it is sent
                ' through a Csh wizard.
                Return retVal.GetCshSecurityByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async Csh read is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetCshSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCshSecurityByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetCshSecurityByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetCshSecurityByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetCshSecurityByStockCodeResult.
            ''' </summary>
            Public Function GetCshSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetCshSecurityByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetCshSecurityByStockCodeRequest()
                inValue.StockCode = StockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetCshSecurityByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw blocking Eqt read is prefixed so that a call with one String, or with
            ''' Nothing, reaches the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetEqtSecurityByStockCode(ByVal request As SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest) As SylaNia.RS_Setting.GetEqtSecurityByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetEqtSecurityByStockCode
                ' Returns the whole response message.
                Return MyBase.Channel.GetEqtSecurityByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads Eqt detail rows for one stock code, in the type the Eqt wizards take as DTEqt.
            ''' </summary>
            Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Setting.dsSDFEquity.aaEqtSecurityPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest()
                ' The stock code is set verbatim.
                inValue.StockCode = StockCode
                Dim retVal As SylaNia.RS_Setting.GetEqtSecurityByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetEqtSecurityByStockCode(inValue)
                ' Returns the dsSDFEquity table. An absent result is passed on as Nothing.
                Return retVal.GetEqtSecurityByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async Eqt read is prefixed for the same reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetEqtSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetEqtSecurityByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetEqtSecurityByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetEqtSecurityByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetEqtSecurityByStockCodeResult.
            ''' </summary>
            Public Function GetEqtSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetEqtSecurityByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetEqtSecurityByStockCodeRequest()
                inValue.StockCode = StockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetEqtSecurityByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw blocking Der read is prefixed so that one-argument calls reach the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetDerSecurityByStockCode(ByVal request As SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest) As SylaNia.RS_Setting.GetDerSecurityByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetDerSecurityByStockCode
                ' Returns the whole response message.
                Return MyBase.Channel.GetDerSecurityByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads Der detail rows for one stock code, in the type the Der wizards take as DTDer.
            ''' </summary>
            Public Function GetDerSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Setting.dsSDFDer.aaDerSecurityPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest()
                ' The stock code is set verbatim.
                inValue.StockCode = StockCode
                Dim retVal As SylaNia.RS_Setting.GetDerSecurityByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetDerSecurityByStockCode(inValue)
                ' Returns the dsSDFDer table from the reply.
                Return retVal.GetDerSecurityByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async Der read is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetDerSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetDerSecurityByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetDerSecurityByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetDerSecurityByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetDerSecurityByStockCodeResult.
            ''' </summary>
            Public Function GetDerSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetDerSecurityByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetDerSecurityByStockCodeRequest()
                inValue.StockCode = StockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetDerSecurityByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw Pro read is prefixed so that calls with one String reach the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetaaProSecurityPdfByStockCode(ByVal request As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest) As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetaaProSecurityPdfByStockCode
                ' Returns the whole response message.
                Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads Pro detail rows. Here the parameter is v_sStockCode rather than StockCode as
            ''' in the other product reads, which matters for named-argument calls. The table type
            ''' is the one AddProStockSecurityWizard takes as DTPro.
            ''' </summary>
            Public Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As SylaNia.RS_Setting.dsProProFo.aaProSecurityPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest()
                ' The request field is v_sStockCode, matching the parameter name.
                inValue.v_sStockCode = v_sStockCode
                Dim retVal As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetaaProSecurityPdfByStockCode(inValue)
                ' Returns the dsProProFo table from the reply.
                Return retVal.GetaaProSecurityPdfByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async Pro read is prefixed for the same reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetaaProSecurityPdfByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetaaProSecurityPdfByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetaaProSecurityPdfByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetaaProSecurityPdfByStockCodeResult.
            ''' </summary>
            Public Function GetaaProSecurityPdfByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest = New SylaNia.RS_Setting.GetaaProSecurityPdfByStockCodeRequest()
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetaaProSecurityPdfByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw UpdateStrategy call returns an UpdateStrategyResponse that the Sub wrapper
            ''' drops. The prefix keeps one-argument calls with a table, or with Nothing, on the
            ''' wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateStrategy(ByVal request As SylaNia.RS_Setting.UpdateStrategyRequest) As SylaNia.RS_Setting.UpdateStrategyResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateStrategy
                ' Blocks until the service replies or the send timeout runs out.
                Return MyBase.Channel.UpdateStrategy(request)
            End Function

            ''' <summary>
            ''' Sends the whole strategy table in one request and returns nothing. The table type
            ''' matches GetStrategySdf and GetStrategyByCode.
            ''' </summary>
            Public Sub UpdateStrategy(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategySdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateStrategyRequest = New SylaNia.RS_Setting.UpdateStrategyRequest()
                ' The whole strategy table goes in one field, and nothing here checks it for
                ' Nothing or for rows.
                inValue.v_DT = v_DT
                ' The reply is discarded, but a fault still propagates from this line to the
                ' caller.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateStrategy(inValue)
            End Sub

            ''' <summary>
            ''' This raw async strategy update is prefixed because its wrapper also takes one
            ''' argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateStrategyAsync(ByVal request As SylaNia.RS_Setting.UpdateStrategyRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateStrategyResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateStrategyAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateStrategyAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, even though the blocking form returns nothing, so the
            ''' caller can await completion.
            ''' </summary>
            Public Function UpdateStrategyAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateStrategyResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateStrategyRequest = New SylaNia.RS_Setting.UpdateStrategyRequest()
                inValue.v_DT = v_DT
                ' Chain any re-read through GetStrategySdfAsync after this Task completes, so the
                ' read sees the saved rows.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateStrategyAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. The wrapper takes no arguments, so any call
            ''' with one argument lands here.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategySdf(ByVal request As SylaNia.RS_Setting.GetStrategySdfRequest) As SylaNia.RS_Setting.GetStrategySdfResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategySdf
                ' The Task comes from the channel, and its result holds the full response.
                Return MyBase.Channel.GetStrategySdf(request)
            End Function

            ''' <summary>
            ''' Reads all strategies. An empty request object is still sent, because every operation
            ''' exchanges message objects.
            ''' </summary>
            Public Function GetStrategySdf() As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategySdfDataTable
                ' The request has no fields to fill, so the same kind of empty body goes out on
                ' every call.
                Dim inValue As SylaNia.RS_Setting.GetStrategySdfRequest = New SylaNia.RS_Setting.GetStrategySdfRequest()
                ' Blocking dispatch through the interface to the raw overload above.
                Dim retVal As SylaNia.RS_Setting.GetStrategySdfResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategySdf(inValue)
                ' Returns every strategy row the service sends, in the same table type
                ' UpdateStrategy accepts.
                Return retVal.GetStrategySdfResult
            End Function

            ''' <summary>
            ''' This raw async overload cannot clash with the no-argument wrapper below, because the
            ''' parameter counts differ.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategySdfAsync(ByVal request As SylaNia.RS_Setting.GetStrategySdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategySdfResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategySdfAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategySdfAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategySdfResult.
            ''' </summary>
            Public Function GetStrategySdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategySdfResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategySdfRequest = New SylaNia.RS_Setting.GetStrategySdfRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategySdfAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw strategy-by-code read is prefixed so that one-argument calls reach the
            ''' wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetStrategyByCode(ByVal request As SylaNia.RS_Setting.GetStrategyByCodeRequest) As SylaNia.RS_Setting.GetStrategyByCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyByCode
                ' Returns the whole response message.
                Return MyBase.Channel.GetStrategyByCode(request)
            End Function

            ''' <summary>
            ''' Reads strategies for one code into the same table type as GetStrategySdf.
            ''' </summary>
            Public Function GetStrategyByCode(ByVal v_sStrategyCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategySdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetStrategyByCodeRequest = New SylaNia.RS_Setting.GetStrategyByCodeRequest()
                ' The code is sent as given. A Nothing code is not stopped here.
                inValue.v_sStrategyCode = v_sStrategyCode
                Dim retVal As SylaNia.RS_Setting.GetStrategyByCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyByCode(inValue)
                ' Returns the table from the reply. Its type matches GetStrategySdf, so results of
                ' the two reads can be merged into one table.
                Return retVal.GetStrategyByCodeResult
            End Function

            ''' <summary>
            ''' This raw async read is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetStrategyByCodeAsync(ByVal request As SylaNia.RS_Setting.GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyByCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyByCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyByCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategyByCodeResult.
            ''' </summary>
            Public Function GetStrategyByCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyByCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyByCodeRequest = New SylaNia.RS_Setting.GetStrategyByCodeRequest()
                inValue.v_sStrategyCode = v_sStrategyCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyByCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw strategy-stock update returns the response that the Sub wrapper drops, and
            ''' its prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateStrategyStockSdf(ByVal request As SylaNia.RS_Setting.UpdateStrategyStockSdfRequest) As SylaNia.RS_Setting.UpdateStrategyStockSdfResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateStrategyStockSdf
                ' Blocks until the service replies.
                Return MyBase.Channel.UpdateStrategyStockSdf(request)
            End Function

            ''' <summary>
            ''' Sends the strategy-stock table in one request and returns nothing. Only
            ''' aaAAAStrategyStockSdfDataTable is accepted, so rows from
            ''' GetStrategyStockByStrategyCodeExchange must be copied into this type before they can
            ''' be sent.
            ''' </summary>
            Public Sub UpdateStrategyStockSdf(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateStrategyStockSdfRequest = New SylaNia.RS_Setting.UpdateStrategyStockSdfRequest()
                ' The table goes into the field named DT, not v_DT as in UpdateStrategy.
                inValue.DT = DT
                ' The reply is ignored, but faults still reach the caller.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateStrategyStockSdf(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateStrategyStockSdfAsync(ByVal request As SylaNia.RS_Setting.UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateStrategyStockSdfResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateStrategyStockSdfAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateStrategyStockSdfAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message. Awaiting the task confirms the update finished.
            ''' </summary>
            Public Function UpdateStrategyStockSdfAsync(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateStrategyStockSdfResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateStrategyStockSdfRequest = New SylaNia.RS_Setting.UpdateStrategyStockSdfRequest()
                inValue.DT = DT
                ' Returned unawaited. Awaiting it is the only completion signal.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateStrategyStockSdfAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. The wrapper takes no arguments.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockSdf(ByVal request As SylaNia.RS_Setting.GetStrategyStockSdfRequest) As SylaNia.RS_Setting.GetStrategyStockSdfResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockSdf
                ' The Task comes from the channel, with the full response as its result.
                Return MyBase.Channel.GetStrategyStockSdf(request)
            End Function

            ''' <summary>
            ''' Reads all strategy-stock rows with an empty request.
            ''' </summary>
            Public Function GetStrategyStockSdf() As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockSdfRequest = New SylaNia.RS_Setting.GetStrategyStockSdfRequest()
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetStrategyStockSdfResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockSdf(inValue)
                ' Returns all strategy-stock rows, in the type UpdateStrategyStockSdf accepts.
                Return retVal.GetStrategyStockSdfResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper by parameter count.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockSdfAsync(ByVal request As SylaNia.RS_Setting.GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockSdfResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockSdfAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyStockSdfAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategyStockSdfResult.
            ''' </summary>
            Public Function GetStrategyStockSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockSdfResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockSdfRequest = New SylaNia.RS_Setting.GetStrategyStockSdfRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockSdfAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read by strategy code is prefixed so that one-argument calls reach the
            ''' wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetStrategyStockByStrategyCode(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest) As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCode
                ' Returns the whole response message.
                Return MyBase.Channel.GetStrategyStockByStrategyCode(request)
            End Function

            ''' <summary>
            ''' Reads strategy-stock rows for one strategy code.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest()
                ' The strategy code is sent verbatim.
                inValue.v_sStrategyCode = v_sStrategyCode
                Dim retVal As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCode(inValue)
                ' The result type is the same one GetStrategyStockSdf returns and
                ' UpdateStrategyStockSdf takes, so rows read here can be edited and sent straight
                ' back.
                Return retVal.GetStrategyStockByStrategyCodeResult
            End Function

            ''' <summary>
            ''' This raw async read is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetStrategyStockByStrategyCodeAsync(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyStockByStrategyCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategyStockByStrategyCodeResult.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCodeAsync(ByVal v_sStrategyCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeRequest()
                inValue.v_sStrategyCode = v_sStrategyCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. Passing one request object selects it.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockByStrategyCodeStockCode(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest) As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCodeStockCode
                ' The Task comes from the channel and returns the response message.
                Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCode(request)
            End Function

            ''' <summary>
            ''' Reads rows for one strategy and one stock. Both keys are Strings, strategy first.
            ''' Swapped arguments compile and simply query the wrong pair.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest()
                ' Strategy code goes in first.
                inValue.v_sStrategyCode = v_sStrategyCode
                ' Then the stock code. Nothing here checks that the stock belongs to that
                ' strategy.
                inValue.v_sStockCode = v_sStockCode
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCodeStockCode(inValue)
                ' Returns the table in the editable strategy-stock type.
                Return retVal.GetStrategyStockByStrategyCodeStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name and is picked by a single request
            ''' argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCodeStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategyStockByStrategyCodeStockCodeResult.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeResponse)
                ' A fresh request per call, so both keys stay tied to this call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeStockCodeRequest()
                inValue.v_sStrategyCode = v_sStrategyCode
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCodeStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockByStrategyCodeExchange(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest) As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCodeExchange
                ' The Task comes from the channel, and its result holds the whole response.
                Return MyBase.Channel.GetStrategyStockByStrategyCodeExchange(request)
            End Function

            ''' <summary>
            ''' Returns aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable, a type separate from
            ''' aaAAAStrategyStockSdfDataTable. It cannot be passed to UpdateStrategyStockSdf as it
            ''' is.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAStrategyStockSdfSelectByStrategyExchangeDataTable
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest()
                ' The strategy code is the first key.
                inValue.v_sStrategyCode = v_sStrategyCode
                ' The exchange is sent as the String given, with no check against a list here.
                inValue.v_sExchange = v_sExchange
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCodeExchange(inValue)
                ' Returns the SelectByStrategyExchange table type. Rows must be copied column by
                ' column into an aaAAAStrategyStockSdfDataTable before any update.
                Return retVal.GetStrategyStockByStrategyCodeExchangeResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyStockByStrategyCodeExchangeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyStockByStrategyCodeExchangeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetStrategyStockByStrategyCodeExchangeResult.
            ''' </summary>
            Public Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest = New SylaNia.RS_Setting.GetStrategyStockByStrategyCodeExchangeRequest()
                inValue.v_sStrategyCode = v_sStrategyCode
                inValue.v_sExchange = v_sExchange
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyStockByStrategyCodeExchangeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyPercentage(ByVal request As SylaNia.RS_Setting.GetStrategyPercentageRequest) As SylaNia.RS_Setting.GetStrategyPercentageResponse Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyPercentage
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetStrategyPercentage(request)
            End Function

            ''' <summary>
            ''' Returns the Double from GetStrategyPercentageResult as the service sends it. Nothing
            ''' here rounds or rescales it. A Double is never Nothing, so a caller cannot tell "no
            ''' row" from a value by a null check.
            ''' </summary>
            Public Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
                Dim inValue As SylaNia.RS_Setting.GetStrategyPercentageRequest = New SylaNia.RS_Setting.GetStrategyPercentageRequest()
                ' The strategy code is the first key.
                inValue.v_sStrategyCode = v_sStrategyCode
                ' The stock code is the second key. A swapped pair sends a different query without
                ' any error.
                inValue.v_sStockCode = v_sStockCode
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetStrategyPercentageResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyPercentage(inValue)
                ' A Double cannot hold 0.1 exactly, so a caller comparing this value with a
                ' decimal literal should allow a small tolerance rather than test equality.
                Return retVal.GetStrategyPercentageResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetStrategyPercentageAsync(ByVal request As SylaNia.RS_Setting.GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyPercentageResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetStrategyPercentageAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetStrategyPercentageAsync(request)
            End Function

            ''' <summary>
            ''' The value is in GetStrategyPercentageResult once awaited.
            ''' </summary>
            Public Function GetStrategyPercentageAsync(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetStrategyPercentageResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetStrategyPercentageRequest = New SylaNia.RS_Setting.GetStrategyPercentageRequest()
                inValue.v_sStrategyCode = v_sStrategyCode
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited. The Double sits in the response once awaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetStrategyPercentageAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form under a different name, because the wrapper also takes one argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByShadowFlag(ByVal request As SylaNia.RS_Setting.GetFundByShadowFlagRequest) As SylaNia.RS_Setting.GetFundByShadowFlagResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundByShadowFlag
                ' The prefixed name keeps every one-argument call on the wrapper, though an
                ' Integer and a request object would never clash anyway.
                Return MyBase.Channel.GetFundByShadowFlag(request)
            End Function

            ''' <summary>
            ''' iShadowFlag is sent as the Integer given, with no range check here. The result type
            ''' matches GetFundByCode, GetFundByFundPrefix and UpdateFund.
            ''' </summary>
            Public Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundByShadowFlagRequest = New SylaNia.RS_Setting.GetFundByShadowFlagRequest()
                ' Under Option Strict Off a String such as "1" becomes 1 at the call, while "yes"
                ' throws InvalidCastException before this line runs. A Boolean True arrives as -1.
                inValue.iShadowFlag = iShadowFlag
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetFundByShadowFlagResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByShadowFlag(inValue)
                ' Returns the fund table in the type UpdateFund accepts.
                Return retVal.GetFundByShadowFlagResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByShadowFlagAsync(ByVal request As SylaNia.RS_Setting.GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByShadowFlagResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundByShadowFlagAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundByShadowFlagAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundByShadowFlagResult.
            ''' </summary>
            Public Function GetFundByShadowFlagAsync(ByVal iShadowFlag As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByShadowFlagResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundByShadowFlagRequest = New SylaNia.RS_Setting.GetFundByShadowFlagRequest()
                inValue.iShadowFlag = iShadowFlag
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByShadowFlagAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundListLookUp(ByVal request As SylaNia.RS_Setting.GetFundListLookUpRequest) As SylaNia.RS_Setting.GetFundListLookUpResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundListLookUp
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetFundListLookUp(request)
            End Function

            ''' <summary>
            ''' All four values are always sent. v_iFundCycle goes out even when v_bFundCycle is
            ''' False, because nothing here ties one to the other. The result is
            ''' aaAAAFundSdfLookUpDataTable, a type distinct from the paaAAAFundSdfLookUpDataTable
            ''' that GetFundLookUp returns.
            ''' </summary>
            Public Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfLookUpDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundListLookUpRequest = New SylaNia.RS_Setting.GetFundListLookUpRequest()
                ' Under Option Strict Off a number passed for a Boolean is converted: 0 becomes
                ' False and any other value, such as 2, becomes True.
                inValue.v_bAllActive = v_bAllActive
                inValue.v_bFundCycle = v_bFundCycle
                ' An Integer flag sent unchecked. A Double of 1.5 passed here is rounded to 2 and
                ' 2.5 also to 2, because Visual Basic rounds halves to the even neighbour.
                inValue.v_iUTFlag = v_iUTFlag
                ' The cycle number is sent whatever v_bFundCycle says.
                inValue.v_iFundCycle = v_iFundCycle
                ' Blocking dispatch with all four fields set.
                Dim retVal As SylaNia.RS_Setting.GetFundListLookUpResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundListLookUp(inValue)
                ' Returns the lookup table type, which no update method here accepts.
                Return retVal.GetFundListLookUpResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundListLookUpAsync(ByVal request As SylaNia.RS_Setting.GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundListLookUpResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundListLookUpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundListLookUpAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundListLookUpResult.
            ''' </summary>
            Public Function GetFundListLookUpAsync(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundListLookUpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundListLookUpRequest = New SylaNia.RS_Setting.GetFundListLookUpRequest()
                inValue.v_bAllActive = v_bAllActive
                inValue.v_bFundCycle = v_bFundCycle
                inValue.v_iUTFlag = v_iUTFlag
                inValue.v_iFundCycle = v_iFundCycle
                ' Returned unawaited, with the four fields already set.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundListLookUpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form under a different name, because the wrapper also takes one argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByCode(ByVal request As SylaNia.RS_Setting.GetFundByCodeRequest) As SylaNia.RS_Setting.GetFundByCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundByCode
                ' The prefixed name keeps one-argument calls on the wrapper.
                Return MyBase.Channel.GetFundByCode(request)
            End Function

            ''' <summary>
            ''' Reads funds for one code into the table type UpdateFund accepts, so edits can be
            ''' sent straight back.
            ''' </summary>
            Public Function GetFundByCode(ByVal Code As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundByCodeRequest = New SylaNia.RS_Setting.GetFundByCodeRequest()
                ' The request field is named Code, without a prefix.
                inValue.Code = Code
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetFundByCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByCode(inValue)
                ' A fresh table per call. Edits stay local until passed to UpdateFund.
                Return retVal.GetFundByCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByCodeAsync(ByVal request As SylaNia.RS_Setting.GetFundByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundByCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundByCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundByCodeResult.
            ''' </summary>
            Public Function GetFundByCodeAsync(ByVal Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundByCodeRequest = New SylaNia.RS_Setting.GetFundByCodeRequest()
                inValue.Code = Code
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read by prefix is named with the prefix so that one-argument calls reach
            ''' the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByFundPrefix(ByVal request As SylaNia.RS_Setting.GetFundByFundPrefixRequest) As SylaNia.RS_Setting.GetFundByFundPrefixResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundByFundPrefix
                ' Returns the whole response message.
                Return MyBase.Channel.GetFundByFundPrefix(request)
            End Function

            ''' <summary>
            ''' Reads funds by prefix into the same type as GetFundByCode. The prefix text is sent
            ''' as given, and any matching rule is the service's.
            ''' </summary>
            Public Function GetFundByFundPrefix(ByVal FundPrefix As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundByFundPrefixRequest = New SylaNia.RS_Setting.GetFundByFundPrefixRequest()
                ' The prefix text is sent verbatim, including any wildcard characters the caller
                ' adds.
                inValue.FundPrefix = FundPrefix
                Dim retVal As SylaNia.RS_Setting.GetFundByFundPrefixResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByFundPrefix(inValue)
                ' Returns the same fund table type as GetFundByCode.
                Return retVal.GetFundByFundPrefixResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByFundPrefixAsync(ByVal request As SylaNia.RS_Setting.GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByFundPrefixResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundByFundPrefixAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundByFundPrefixAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundByFundPrefixResult.
            ''' </summary>
            Public Function GetFundByFundPrefixAsync(ByVal FundPrefix As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByFundPrefixResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundByFundPrefixRequest = New SylaNia.RS_Setting.GetFundByFundPrefixRequest()
                inValue.FundPrefix = FundPrefix
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByFundPrefixAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw fund update returns the response that the Sub wrapper drops, and its prefix
            ''' keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateFund(ByVal request As SylaNia.RS_Setting.UpdateFundRequest) As SylaNia.RS_Setting.UpdateFundResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateFund
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateFund(request)
            End Function

            ''' <summary>
            ''' Sends the whole fund table in one request and returns nothing. Tables from
            ''' GetTbl_aaAAAFundSDF are a different type and are not accepted here.
            ''' </summary>
            Public Sub UpdateFund(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateFundRequest = New SylaNia.RS_Setting.UpdateFundRequest()
                ' The whole table goes into the field DT.
                inValue.DT = DT
                ' The reply is ignored, but faults still propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateFund(inValue)
            End Sub

            ''' <summary>
            ''' This raw async fund update is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateFundAsync(ByVal request As SylaNia.RS_Setting.UpdateFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateFundResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateFundAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateFundAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateFundAsync(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateFundResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateFundRequest = New SylaNia.RS_Setting.UpdateFundRequest()
                inValue.DT = DT
                ' Returned unawaited. Await it before re-reading the funds.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateFundAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundLookUp(ByVal request As SylaNia.RS_Setting.GetFundLookUpRequest) As SylaNia.RS_Setting.GetFundLookUpResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundLookUp
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetFundLookUp(request)
            End Function

            ''' <summary>
            ''' v_sSelectTop is a String, not a number. This client does not parse or bound it, so
            ''' any text reaches the service.
            ''' </summary>
            Public Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As SylaNia.RS_Setting.dsSDFTran.paaAAAFundSdfLookUpDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundLookUpRequest = New SylaNia.RS_Setting.GetFundLookUpRequest()
                ' The fund code is sent as given.
                inValue.v_sFundCode = v_sFundCode
                ' Under Option Strict Off the Integer 50 passed here is sent as the text "50".
                inValue.v_sSelectTop = v_sSelectTop
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetFundLookUpResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundLookUp(inValue)
                ' Returns the paaAAA lookup table type.
                Return retVal.GetFundLookUpResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundLookUpAsync(ByVal request As SylaNia.RS_Setting.GetFundLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundLookUpResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundLookUpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundLookUpAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundLookUpResult.
            ''' </summary>
            Public Function GetFundLookUpAsync(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundLookUpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundLookUpRequest = New SylaNia.RS_Setting.GetFundLookUpRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sSelectTop = v_sSelectTop
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundLookUpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. The wrapper takes no arguments.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAllFundList(ByVal request As SylaNia.RS_Setting.GetAllFundListRequest) As SylaNia.RS_Setting.GetAllFundListResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAllFundList
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetAllFundList(request)
            End Function

            ''' <summary>
            ''' Reads the full fund list into paaAAAFundSdfListDataTable with an empty request.
            ''' </summary>
            Public Function GetAllFundList() As SylaNia.RS_Setting.dsSDFTran.paaAAAFundSdfListDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetAllFundListRequest = New SylaNia.RS_Setting.GetAllFundListRequest()
                ' Blocking dispatch through the interface.
                Dim retVal As SylaNia.RS_Setting.GetAllFundListResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAllFundList(inValue)
                ' Returns the list table type, which differs from both the editable fund table and
                ' the lookup table.
                Return retVal.GetAllFundListResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAllFundListAsync(ByVal request As SylaNia.RS_Setting.GetAllFundListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAllFundListResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAllFundListAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAllFundListAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAllFundListResult.
            ''' </summary>
            Public Function GetAllFundListAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAllFundListResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetAllFundListRequest = New SylaNia.RS_Setting.GetAllFundListRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAllFundListAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupFund(ByVal request As SylaNia.RS_Setting.DupFundRequest) As SylaNia.RS_Setting.DupFundResponse Implements SylaNia.RS_Setting.ISDFTranService.DupFund
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.DupFund(request)
            End Function

            ''' <summary>
            ''' All five arguments are Strings in fixed order: source code, then the target's code,
            ''' prefix, name and description. A swap compiles and runs, so named arguments are the
            ''' guard at call sites. This client does not compare source and target. The Boolean
            ''' comes from DupFundResult.
            ''' </summary>
            Public Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As Boolean
                Dim inValue As SylaNia.RS_Setting.DupFundRequest = New SylaNia.RS_Setting.DupFundRequest()
                ' The source fund is the only field naming an existing fund. The remaining four
                ' describe the target.
                inValue.v_sSourceFundCode = v_sSourceFundCode
                ' The target code is set without comparing it to the source, so passing the same
                ' code twice is left to the service.
                inValue.v_sTargetFundCode = v_sTargetFundCode
                inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
                inValue.v_sTargetFundName = v_sTargetFundName
                ' All five are Strings, so under Option Strict Off even a number passed by
                ' mistake, such as 7, becomes "7" rather than a compile error.
                inValue.v_sTargetFundDesc = v_sTargetFundDesc
                ' Blocking dispatch with all five fields.
                Dim retVal As SylaNia.RS_Setting.DupFundResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DupFund(inValue)
                ' Returns DupFundResult. An exception above means it was never produced.
                Return retVal.DupFundResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DupFundAsync(ByVal request As SylaNia.RS_Setting.DupFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupFundResponse) Implements SylaNia.RS_Setting.ISDFTranService.DupFundAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DupFundAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DupFundResult once awaited.
            ''' </summary>
            Public Function DupFundAsync(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DupFundResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DupFundRequest = New SylaNia.RS_Setting.DupFundRequest()
                inValue.v_sSourceFundCode = v_sSourceFundCode
                inValue.v_sTargetFundCode = v_sTargetFundCode
                inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
                inValue.v_sTargetFundName = v_sTargetFundName
                inValue.v_sTargetFundDesc = v_sTargetFundDesc
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DupFundAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form under a different name, because the wrapper also takes one argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundRptGrpByFundCode(ByVal request As SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest) As SylaNia.RS_Setting.GetFundRptGrpByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundRptGrpByFundCode
                ' The prefixed raw name keeps one-argument calls on the wrapper.
                Return MyBase.Channel.GetFundRptGrpByFundCode(request)
            End Function

            ''' <summary>
            ''' Reads group assignments for one fund. The type is aaAAAFundGrpAssignSdfDataTable,
            ''' the same one GetFundRptGrp and GetFundByFundGroup return and UpdateFundGroup
            ''' accepts.
            ''' </summary>
            Public Function GetFundRptGrpByFundCode(ByVal FundCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest()
                ' The fund code is sent verbatim.
                inValue.FundCode = FundCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundRptGrpByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundRptGrpByFundCode(inValue)
                ' Returns the assignment table in the type UpdateFundGroup accepts.
                Return retVal.GetFundRptGrpByFundCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundRptGrpByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundRptGrpByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundRptGrpByFundCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundRptGrpByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundRptGrpByFundCodeResult.
            ''' </summary>
            Public Function GetFundRptGrpByFundCodeAsync(ByVal FundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundRptGrpByFundCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest = New SylaNia.RS_Setting.GetFundRptGrpByFundCodeRequest()
                inValue.FundCode = FundCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundRptGrpByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundRptGrp(ByVal request As SylaNia.RS_Setting.GetFundRptGrpRequest) As SylaNia.RS_Setting.GetFundRptGrpResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundRptGrp
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetFundRptGrp(request)
            End Function

            ''' <summary>
            ''' Reads the assignment for one fund and one group, fund first. Both keys are Strings,
            ''' so a swap compiles.
            ''' </summary>
            Public Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundRptGrpRequest = New SylaNia.RS_Setting.GetFundRptGrpRequest()
                ' Fund code first.
                inValue.FundCode = FundCode
                ' Then the group code.
                inValue.GrpCode = GrpCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundRptGrpResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundRptGrp(inValue)
                ' Returns the assignment table for that pair, which may hold no rows if the link
                ' does not exist.
                Return retVal.GetFundRptGrpResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundRptGrpAsync(ByVal request As SylaNia.RS_Setting.GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundRptGrpResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundRptGrpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundRptGrpAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundRptGrpResult.
            ''' </summary>
            Public Function GetFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundRptGrpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundRptGrpRequest = New SylaNia.RS_Setting.GetFundRptGrpRequest()
                inValue.FundCode = FundCode
                inValue.GrpCode = GrpCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundRptGrpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddFundRptGrp(ByVal request As SylaNia.RS_Setting.AddFundRptGrpRequest) As SylaNia.RS_Setting.AddFundRptGrpResponse Implements SylaNia.RS_Setting.ISDFTranService.AddFundRptGrp
                ' The Task comes from the channel and returns the response that the Sub wrapper
                ' drops.
                Return MyBase.Channel.AddFundRptGrp(request)
            End Function

            ''' <summary>
            ''' Adds one fund-to-group link, fund code first, and returns nothing. What happens when
            ''' the link already exists is decided by the service, and nothing here checks it first.
            ''' </summary>
            Public Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
                Dim inValue As SylaNia.RS_Setting.AddFundRptGrpRequest = New SylaNia.RS_Setting.AddFundRptGrpRequest()
                ' Fund code first.
                inValue.FundCode = FundCode
                ' Then the group code. A swapped pair adds a different link without any error
                ' here.
                inValue.GrpCode = GrpCode
                ' The reply is discarded, but a fault still leaves from this line.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).AddFundRptGrp(inValue)
            End Sub

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function AddFundRptGrpAsync(ByVal request As SylaNia.RS_Setting.AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddFundRptGrpResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddFundRptGrpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.AddFundRptGrpAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function AddFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddFundRptGrpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.AddFundRptGrpRequest = New SylaNia.RS_Setting.AddFundRptGrpRequest()
                inValue.FundCode = FundCode
                inValue.GrpCode = GrpCode
                ' Returned unawaited. Await it before reading assignments back.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddFundRptGrpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DelFundRptGrp(ByVal request As SylaNia.RS_Setting.DelFundRptGrpRequest) As SylaNia.RS_Setting.DelFundRptGrpResponse Implements SylaNia.RS_Setting.ISDFTranService.DelFundRptGrp
                ' The Task comes from the channel and returns the response that the Sub wrapper
                ' drops.
                Return MyBase.Channel.DelFundRptGrp(request)
            End Function

            ''' <summary>
            ''' Removes one fund-to-group link, fund code first, and returns nothing. The caller
            ''' gets no count of rows removed.
            ''' </summary>
            Public Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
                Dim inValue As SylaNia.RS_Setting.DelFundRptGrpRequest = New SylaNia.RS_Setting.DelFundRptGrpRequest()
                ' Fund code first.
                inValue.FundCode = FundCode
                ' Then the group code.
                inValue.GrpCode = GrpCode
                ' The reply is discarded, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).DelFundRptGrp(inValue)
            End Sub

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DelFundRptGrpAsync(ByVal request As SylaNia.RS_Setting.DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DelFundRptGrpResponse) Implements SylaNia.RS_Setting.ISDFTranService.DelFundRptGrpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DelFundRptGrpAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function DelFundRptGrpAsync(ByVal FundCode As String, ByVal GrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DelFundRptGrpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DelFundRptGrpRequest = New SylaNia.RS_Setting.DelFundRptGrpRequest()
                inValue.FundCode = FundCode
                inValue.GrpCode = GrpCode
                ' Returned unawaited. Chain any re-read after it.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DelFundRptGrpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form under a different name, because the wrapper also takes one argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByFundGroup(ByVal request As SylaNia.RS_Setting.GetFundByFundGroupRequest) As SylaNia.RS_Setting.GetFundByFundGroupResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundByFundGroup
                ' The prefixed raw name keeps one-argument calls on the wrapper.
                Return MyBase.Channel.GetFundByFundGroup(request)
            End Function

            ''' <summary>
            ''' Reads every fund assigned to one group, in the assignment table type.
            ''' </summary>
            Public Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpAssignSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundByFundGroupRequest = New SylaNia.RS_Setting.GetFundByFundGroupRequest()
                ' The group code is sent verbatim.
                inValue.v_strFundGrpCode = v_strFundGrpCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundByFundGroupResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByFundGroup(inValue)
                ' Returns the assignment table type shared with GetFundRptGrp and UpdateFundGroup.
                Return retVal.GetFundByFundGroupResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundByFundGroupAsync(ByVal request As SylaNia.RS_Setting.GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByFundGroupResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundByFundGroupAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundByFundGroupAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundByFundGroupResult.
            ''' </summary>
            Public Function GetFundByFundGroupAsync(ByVal v_strFundGrpCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundByFundGroupResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundByFundGroupRequest = New SylaNia.RS_Setting.GetFundByFundGroupRequest()
                inValue.v_strFundGrpCode = v_strFundGrpCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundByFundGroupAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw assignment update returns the response that the Sub wrapper drops, and its
            ''' prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateFundGroup(ByVal request As SylaNia.RS_Setting.UpdateFundGroupRequest) As SylaNia.RS_Setting.UpdateFundGroupResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateFundGroup
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateFundGroup(request)
            End Function

            ''' <summary>
            ''' Sends assignment rows in one request and returns nothing. This takes
            ''' aaAAAFundGrpAssignSdfDataTable, not the aaAAAFundGrpSdfDataTable that
            ''' UpdateaaAAAFundGrpSdf takes.
            ''' </summary>
            Public Sub UpdateFundGroup(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpAssignSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateFundGroupRequest = New SylaNia.RS_Setting.UpdateFundGroupRequest()
                ' The assignment table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateFundGroup(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateFundGroupAsync(ByVal request As SylaNia.RS_Setting.UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateFundGroupResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateFundGroupAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateFundGroupAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateFundGroupAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpAssignSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateFundGroupResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateFundGroupRequest = New SylaNia.RS_Setting.UpdateFundGroupRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateFundGroupAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw security insert returns the response that the Sub wrapper drops.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_AddGeneralSecurity(ByVal request As SylaNia.RS_Setting.AddGeneralSecurityRequest) As SylaNia.RS_Setting.AddGeneralSecurityResponse Implements SylaNia.RS_Setting.ISDFTranService.AddGeneralSecurity
                ' Blocks until the reply.
                Return MyBase.Channel.AddGeneralSecurity(request)
            End Function

            ''' <summary>
            ''' Sends security rows in aaAAASecuritySdfDataTable, the type
            ''' GetSecuritysByProductType, GetSecurityByStockCode and GetSecurityByInactive99
            ''' return. Nothing comes back.
            ''' </summary>
            Public Sub AddGeneralSecurity(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable)
                Dim inValue As SylaNia.RS_Setting.AddGeneralSecurityRequest = New SylaNia.RS_Setting.AddGeneralSecurityRequest()
                ' The table goes into the field DT. Nothing here checks it for Nothing.
                inValue.DT = DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).AddGeneralSecurity(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_AddGeneralSecurityAsync(ByVal request As SylaNia.RS_Setting.AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddGeneralSecurityResponse) Implements SylaNia.RS_Setting.ISDFTranService.AddGeneralSecurityAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.AddGeneralSecurityAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function AddGeneralSecurityAsync(ByVal DT As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.AddGeneralSecurityResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.AddGeneralSecurityRequest = New SylaNia.RS_Setting.AddGeneralSecurityRequest()
                inValue.DT = DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).AddGeneralSecurityAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetSecuritysByProductType(ByVal request As SylaNia.RS_Setting.GetSecuritysByProductTypeRequest) As SylaNia.RS_Setting.GetSecuritysByProductTypeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetSecuritysByProductType
                Return MyBase.Channel.GetSecuritysByProductType(request)
            End Function

            ''' <summary>
            ''' ProductType is sent as the String given. Nothing here maps or validates it.
            ''' </summary>
            Public Function GetSecuritysByProductType(ByVal ProductType As String) As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetSecuritysByProductTypeRequest = New SylaNia.RS_Setting.GetSecuritysByProductTypeRequest()
                ' The product type is sent as given. The Eqt, Bnd, Csh, Der and Pro reads return
                ' separate table types, while this one returns the general security table.
                inValue.ProductType = ProductType
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetSecuritysByProductTypeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecuritysByProductType(inValue)
                ' Returns a fresh dsSDFTran security table per call.
                Return retVal.GetSecuritysByProductTypeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetSecuritysByProductTypeAsync(ByVal request As SylaNia.RS_Setting.GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecuritysByProductTypeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetSecuritysByProductTypeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetSecuritysByProductTypeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetSecuritysByProductTypeResult.
            ''' </summary>
            Public Function GetSecuritysByProductTypeAsync(ByVal ProductType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecuritysByProductTypeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetSecuritysByProductTypeRequest = New SylaNia.RS_Setting.GetSecuritysByProductTypeRequest()
                inValue.ProductType = ProductType
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecuritysByProductTypeAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetSecurityByStockCode(ByVal request As SylaNia.RS_Setting.GetSecurityByStockCodeRequest) As SylaNia.RS_Setting.GetSecurityByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityByStockCode
                Return MyBase.Channel.GetSecurityByStockCode(request)
            End Function

            ''' <summary>
            ''' Reads general security rows for one stock code. The product-specific reads return
            ''' other table types for the same code.
            ''' </summary>
            Public Function GetSecurityByStockCode(ByVal StockCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetSecurityByStockCodeRequest()
                ' The stock code is sent verbatim.
                inValue.StockCode = StockCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetSecurityByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityByStockCode(inValue)
                ' Returns the table in the type AddGeneralSecurity accepts.
                Return retVal.GetSecurityByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetSecurityByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetSecurityByStockCodeResult.
            ''' </summary>
            Public Function GetSecurityByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetSecurityByStockCodeRequest = New SylaNia.RS_Setting.GetSecurityByStockCodeRequest()
                inValue.StockCode = StockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetProductTypeByStockCode(ByVal request As SylaNia.RS_Setting.GetProductTypeByStockCodeRequest) As SylaNia.RS_Setting.GetProductTypeByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetProductTypeByStockCode
                Return MyBase.Channel.GetProductTypeByStockCode(request)
            End Function

            ''' <summary>
            ''' Returns the String from the response without trimming it or turning Nothing into an
            ''' empty string.
            ''' </summary>
            Public Function GetProductTypeByStockCode(ByVal StockCode As String) As String
                Dim inValue As SylaNia.RS_Setting.GetProductTypeByStockCodeRequest = New SylaNia.RS_Setting.GetProductTypeByStockCodeRequest()
                ' The stock code is sent verbatim.
                inValue.StockCode = StockCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetProductTypeByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetProductTypeByStockCode(inValue)
                ' The String fits the product-type parameters of GetSecuritysByProductType and
                ' GetValuationMethod, so it can be passed straight on to them.
                Return retVal.GetProductTypeByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetProductTypeByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetProductTypeByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetProductTypeByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetProductTypeByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The text is in GetProductTypeByStockCodeResult.
            ''' </summary>
            Public Function GetProductTypeByStockCodeAsync(ByVal StockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetProductTypeByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetProductTypeByStockCodeRequest = New SylaNia.RS_Setting.GetProductTypeByStockCodeRequest()
                inValue.StockCode = StockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetProductTypeByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityLookUp(ByVal request As SylaNia.RS_Setting.GetSecurityLookUpRequest) As SylaNia.RS_Setting.GetSecurityLookUpResponse Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityLookUp
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetSecurityLookUp(request)
            End Function

            ''' <summary>
            ''' v_strTop is a String, as in the other lookups, and is sent unparsed. The result type
            ''' is paaAAASecuritySdfLookUpDataTable, shared with GetSecurityLookUpByProductType.
            ''' </summary>
            Public Function GetSecurityLookUp(ByVal v_strStockCode As String, ByVal v_strTop As String) As SylaNia.RS_Setting.dsSDFTran.paaAAASecuritySdfLookUpDataTable
                Dim inValue As SylaNia.RS_Setting.GetSecurityLookUpRequest = New SylaNia.RS_Setting.GetSecurityLookUpRequest()
                ' Stock code first.
                inValue.v_strStockCode = v_strStockCode
                ' The row limit is sent as text, so "25" and "abc" both leave the client
                ' unchanged.
                inValue.v_strTop = v_strTop
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetSecurityLookUpResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityLookUp(inValue)
                ' Returns the security lookup table type.
                Return retVal.GetSecurityLookUpResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityLookUpAsync(ByVal request As SylaNia.RS_Setting.GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityLookUpResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityLookUpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetSecurityLookUpAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetSecurityLookUpResult.
            ''' </summary>
            Public Function GetSecurityLookUpAsync(ByVal v_strStockCode As String, ByVal v_strTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityLookUpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetSecurityLookUpRequest = New SylaNia.RS_Setting.GetSecurityLookUpRequest()
                inValue.v_strStockCode = v_strStockCode
                inValue.v_strTop = v_strTop
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityLookUpAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityLookUpByProductType(ByVal request As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest) As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityLookUpByProductType
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetSecurityLookUpByProductType(request)
            End Function

            ''' <summary>
            ''' Three Strings in the order stock code, product type, then top. A swap compiles.
            ''' </summary>
            Public Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As SylaNia.RS_Setting.dsSDFTran.paaAAASecuritySdfLookUpDataTable
                Dim inValue As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest()
                ' The stock code is the first of three Strings.
                inValue.v_sStockCode = v_sStockCode
                ' The product type is second.
                inValue.v_sProductType = v_sProductType
                ' The row limit is third and sent as text.
                inValue.v_sSelectTop = v_sSelectTop
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityLookUpByProductType(inValue)
                ' Returns the same lookup type as GetSecurityLookUp.
                Return retVal.GetSecurityLookUpByProductTypeResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityLookUpByProductTypeAsync(ByVal request As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityLookUpByProductTypeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityLookUpByProductTypeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetSecurityLookUpByProductTypeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetSecurityLookUpByProductTypeResult.
            ''' </summary>
            Public Function GetSecurityLookUpByProductTypeAsync(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityLookUpByProductTypeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest = New SylaNia.RS_Setting.GetSecurityLookUpByProductTypeRequest()
                inValue.v_sStockCode = v_sStockCode
                inValue.v_sProductType = v_sProductType
                inValue.v_sSelectTop = v_sSelectTop
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityLookUpByProductTypeAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. The wrapper takes no arguments.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityByInactive99(ByVal request As SylaNia.RS_Setting.GetSecurityByInactive99Request) As SylaNia.RS_Setting.GetSecurityByInactive99Response Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityByInactive99
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetSecurityByInactive99(request)
            End Function

            ''' <summary>
            ''' Sends an empty request. The result type is the same one AddGeneralSecurity accepts.
            ''' </summary>
            Public Function GetSecurityByInactive99() As SylaNia.RS_Setting.dsSDFTran.aaAAASecuritySdfDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetSecurityByInactive99Request = New SylaNia.RS_Setting.GetSecurityByInactive99Request()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetSecurityByInactive99Response = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityByInactive99(inValue)
                ' Returns the general security table type.
                Return retVal.GetSecurityByInactive99Result
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetSecurityByInactive99Async(ByVal request As SylaNia.RS_Setting.GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityByInactive99Response) Implements SylaNia.RS_Setting.ISDFTranService.GetSecurityByInactive99Async
                ' The Task comes from the channel.
                Return MyBase.Channel.GetSecurityByInactive99Async(request)
            End Function

            ''' <summary>
            ''' The table is in GetSecurityByInactive99Result.
            ''' </summary>
            Public Function GetSecurityByInactive99Async() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetSecurityByInactive99Response)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetSecurityByInactive99Request = New SylaNia.RS_Setting.GetSecurityByInactive99Request()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetSecurityByInactive99Async(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetValuationMethod(ByVal request As SylaNia.RS_Setting.GetValuationMethodRequest) As SylaNia.RS_Setting.GetValuationMethodResponse Implements SylaNia.RS_Setting.ISDFTranService.GetValuationMethod
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetValuationMethod(request)
            End Function

            ''' <summary>
            ''' Product type first, then security type. Both are Strings, so a swap compiles. The
            ''' String result is returned as received.
            ''' </summary>
            Public Function GetValuationMethod(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As String
                Dim inValue As SylaNia.RS_Setting.GetValuationMethodRequest = New SylaNia.RS_Setting.GetValuationMethodRequest()
                ' Product type first.
                inValue.v_sProductType = v_sProductType
                ' Then the security type.
                inValue.v_sSecurityType = v_sSecurityType
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetValuationMethodResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetValuationMethod(inValue)
                ' A Nothing result is returned as Nothing and is not turned into an empty string.
                Return retVal.GetValuationMethodResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetValuationMethodAsync(ByVal request As SylaNia.RS_Setting.GetValuationMethodRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetValuationMethodResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetValuationMethodAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetValuationMethodAsync(request)
            End Function

            ''' <summary>
            ''' The text is in GetValuationMethodResult.
            ''' </summary>
            Public Function GetValuationMethodAsync(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetValuationMethodResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetValuationMethodRequest = New SylaNia.RS_Setting.GetValuationMethodRequest()
                inValue.v_sProductType = v_sProductType
                inValue.v_sSecurityType = v_sSecurityType
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetValuationMethodAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name. The wrapper takes no arguments.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetBoAAAUPricingField(ByVal request As SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest) As SylaNia.RS_Setting.GetBoAAAUPricingFieldResponse Implements SylaNia.RS_Setting.ISDFTranService.GetBoAAAUPricingField
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.GetBoAAAUPricingField(request)
            End Function

            ''' <summary>
            ''' The table comes from dsClSetting, not dsSDFTran.
            ''' </summary>
            Public Function GetBoAAAUPricingField() As SylaNia.RS_Setting.dsClSetting.BoAAAUPricingFieldDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetBoAAAUPricingFieldResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBoAAAUPricingField(inValue)
                ' Returns the dsClSetting pricing-field table.
                Return retVal.GetBoAAAUPricingFieldResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetBoAAAUPricingFieldAsync(ByVal request As SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBoAAAUPricingFieldResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetBoAAAUPricingFieldAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetBoAAAUPricingFieldAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetBoAAAUPricingFieldResult.
            ''' </summary>
            Public Function GetBoAAAUPricingFieldAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBoAAAUPricingFieldResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest = New SylaNia.RS_Setting.GetBoAAAUPricingFieldRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBoAAAUPricingFieldAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetBoAAAUPricingFieldByGroupID(ByVal request As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest) As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDResponse Implements SylaNia.RS_Setting.ISDFTranService.GetBoAAAUPricingFieldByGroupID
                ' Returns the whole response.
                Return MyBase.Channel.GetBoAAAUPricingFieldByGroupID(request)
            End Function

            ''' <summary>
            ''' Same table type as GetBoAAAUPricingField, limited to one group ID, which is sent as
            ''' a String.
            ''' </summary>
            Public Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As SylaNia.RS_Setting.dsClSetting.BoAAAUPricingFieldDataTable
                Dim inValue As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest()
                ' Under Option Strict Off an Integer group ID such as 3 is sent as "3".
                inValue.v_sGroupID = v_sGroupID
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBoAAAUPricingFieldByGroupID(inValue)
                ' Returns the dsClSetting table.
                Return retVal.GetBoAAAUPricingFieldByGroupIDResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetBoAAAUPricingFieldByGroupIDAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetBoAAAUPricingFieldByGroupIDAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetBoAAAUPricingFieldByGroupIDResult.
            ''' </summary>
            Public Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal v_sGroupID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest = New SylaNia.RS_Setting.GetBoAAAUPricingFieldByGroupIDRequest()
                inValue.v_sGroupID = v_sGroupID
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetBoAAAUPricingFieldByGroupIDAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw fund-type read shares the no-argument wrapper's name. The parameter count
            ''' keeps the two apart.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundType(ByVal request As SylaNia.RS_Setting.GetFundTypeRequest) As SylaNia.RS_Setting.GetFundTypeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundType
                ' Returns the whole response message.
                Return MyBase.Channel.GetFundType(request)
            End Function

            ''' <summary>
            ''' Reads fund types with an empty request into aaAAAFundTypeSdfDataTable. This client
            ''' has no matching update call.
            ''' </summary>
            Public Function GetFundType() As SylaNia.RS_Setting.dsSDFTran.aaAAAFundTypeSdfDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetFundTypeRequest = New SylaNia.RS_Setting.GetFundTypeRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundTypeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundType(inValue)
                ' Returns the fund-type table.
                Return retVal.GetFundTypeResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundTypeAsync(ByVal request As SylaNia.RS_Setting.GetFundTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundTypeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundTypeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundTypeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundTypeResult.
            ''' </summary>
            Public Function GetFundTypeAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundTypeResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundTypeRequest = New SylaNia.RS_Setting.GetFundTypeRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundTypeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw fund-group read shares its name with the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundGroup(ByVal request As SylaNia.RS_Setting.GetFundGroupRequest) As SylaNia.RS_Setting.GetFundGroupResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroup
                ' Returns the whole response message.
                Return MyBase.Channel.GetFundGroup(request)
            End Function

            ''' <summary>
            ''' Reads all fund groups into aaAAAFundGrpSdfDataTable, the type UpdateaaAAAFundGrpSdf
            ''' accepts.
            ''' </summary>
            Public Function GetFundGroup() As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpSdfDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetFundGroupRequest = New SylaNia.RS_Setting.GetFundGroupRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundGroupResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroup(inValue)
                ' Returns the group table that UpdateaaAAAFundGrpSdf accepts.
                Return retVal.GetFundGroupResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundGroupAsync(ByVal request As SylaNia.RS_Setting.GetFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundGroupAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundGroupResult.
            ''' </summary>
            Public Function GetFundGroupAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundGroupRequest = New SylaNia.RS_Setting.GetFundGroupRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw group lookup shares the wrapper's name and is picked by one request
            ''' argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundGroupLookUp(ByVal request As SylaNia.RS_Setting.GetFundGroupLookUpRequest) As SylaNia.RS_Setting.GetFundGroupLookUpResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupLookUp
                ' Returns the whole response message.
                Return MyBase.Channel.GetFundGroupLookUp(request)
            End Function

            ''' <summary>
            ''' v_sTop is a String and is sent unparsed. The result is the lookup type
            ''' paaAAAFundGrpSdfLookUpDataTable, not the editable group table.
            ''' </summary>
            Public Function GetFundGroupLookUp(ByVal v_sFundGrp As String, ByVal v_sTop As String) As SylaNia.RS_Setting.dsSDFTran.paaAAAFundGrpSdfLookUpDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundGroupLookUpRequest = New SylaNia.RS_Setting.GetFundGroupLookUpRequest()
                ' The group code is sent verbatim.
                inValue.v_sFundGrp = v_sFundGrp
                ' The row limit is sent as text.
                inValue.v_sTop = v_sTop
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundGroupLookUpResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupLookUp(inValue)
                ' Returns the group lookup table type.
                Return retVal.GetFundGroupLookUpResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetFundGroupLookUpAsync(ByVal request As SylaNia.RS_Setting.GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupLookUpResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupLookUpAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundGroupLookUpAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundGroupLookUpResult.
            ''' </summary>
            Public Function GetFundGroupLookUpAsync(ByVal v_sFundGrp As String, ByVal v_sTop As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupLookUpResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundGroupLookUpRequest = New SylaNia.RS_Setting.GetFundGroupLookUpRequest()
                inValue.v_sFundGrp = v_sFundGrp
                inValue.v_sTop = v_sTop
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupLookUpAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundGroupByFundGrpType(ByVal request As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest) As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupByFundGrpType
                ' Returns the whole response.
                Return MyBase.Channel.GetFundGroupByFundGrpType(request)
            End Function

            ''' <summary>
            ''' Same table type as GetFundGroup, filtered by a group type sent as the String given.
            ''' </summary>
            Public Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest()
                ' The group type is sent verbatim.
                inValue.v_sFundGrpType = v_sFundGrpType
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupByFundGrpType(inValue)
                ' Returns the group table type shared with GetFundGroup.
                Return retVal.GetFundGroupByFundGrpTypeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundGroupByFundGrpTypeAsync(ByVal request As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupByFundGrpTypeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupByFundGrpTypeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundGroupByFundGrpTypeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundGroupByFundGrpTypeResult.
            ''' </summary>
            Public Function GetFundGroupByFundGrpTypeAsync(ByVal v_sFundGrpType As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupByFundGrpTypeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest = New SylaNia.RS_Setting.GetFundGroupByFundGrpTypeRequest()
                inValue.v_sFundGrpType = v_sFundGrpType
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupByFundGrpTypeAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundGroupByDARUserID(ByVal request As SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest) As SylaNia.RS_Setting.GetFundGroupByDARUserIDResponse Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupByDARUserID
                ' Returns the whole response.
                Return MyBase.Channel.GetFundGroupByDARUserID(request)
            End Function

            ''' <summary>
            ''' Same table type as GetFundGroup, filtered by the user ID given. Nothing here checks
            ''' which user is asking.
            ''' </summary>
            Public Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest()
                ' The user ID is taken from the argument, not from the channel's credentials.
                inValue.v_sUserID = v_sUserID
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetFundGroupByDARUserIDResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupByDARUserID(inValue)
                ' Returns the group table type.
                Return retVal.GetFundGroupByDARUserIDResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetFundGroupByDARUserIDAsync(ByVal request As SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupByDARUserIDResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetFundGroupByDARUserIDAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetFundGroupByDARUserIDAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetFundGroupByDARUserIDResult.
            ''' </summary>
            Public Function GetFundGroupByDARUserIDAsync(ByVal v_sUserID As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetFundGroupByDARUserIDResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest = New SylaNia.RS_Setting.GetFundGroupByDARUserIDRequest()
                inValue.v_sUserID = v_sUserID
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetFundGroupByDARUserIDAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw group-table update returns the response that the Sub wrapper drops, and its
            ''' prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateaaAAAFundGrpSdf(ByVal request As SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest) As SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateaaAAAFundGrpSdf
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateaaAAAFundGrpSdf(request)
            End Function

            ''' <summary>
            ''' Sends fund-group rows in one request and returns nothing. It takes the group table,
            ''' not the assignment table that UpdateFundGroup takes.
            ''' </summary>
            Public Sub UpdateaaAAAFundGrpSdf(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest()
                ' The group table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateaaAAAFundGrpSdf(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateaaAAAFundGrpSdfAsync(ByVal request As SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateaaAAAFundGrpSdfAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateaaAAAFundGrpSdfAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateaaAAAFundGrpSdfAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAFundGrpSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest = New SylaNia.RS_Setting.UpdateaaAAAFundGrpSdfRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateaaAAAFundGrpSdfAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares its name with the no-argument wrapper below.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetTbl_aaAAAFundSDF(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest) As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFResponse Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAAFundSDF
                ' Returns the whole response message.
                Return MyBase.Channel.GetTbl_aaAAAFundSDF(request)
            End Function

            ''' <summary>
            ''' Returns tbl_aaAAAFundSDFAllDataTable, which is a different type from
            ''' aaAAAFundSdfDataTable. UpdateFund will not accept it.
            ''' </summary>
            Public Function GetTbl_aaAAAFundSDF() As SylaNia.RS_Setting.dsSDFTran.tbl_aaAAAFundSDFAllDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAAFundSDF(inValue)
                ' Returns the tbl_ fund table type.
                Return retVal.GetTbl_aaAAAFundSDFResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetTbl_aaAAAFundSDFAsync(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAAFundSDFResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAAFundSDFAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetTbl_aaAAAFundSDFAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetTbl_aaAAAFundSDFResult.
            ''' </summary>
            Public Function GetTbl_aaAAAFundSDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAAFundSDFResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest = New SylaNia.RS_Setting.GetTbl_aaAAAFundSDFRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAAFundSDFAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTbl_aaAAAFundSDFByFundCode(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest) As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAAFundSDFByFundCode
                ' Returns the whole response.
                Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCode(request)
            End Function

            ''' <summary>
            ''' Same type as GetTbl_aaAAAFundSDF, limited to one fund code.
            ''' </summary>
            Public Function GetTbl_aaAAAFundSDFByFundCode(ByVal v_sFundCode As String) As SylaNia.RS_Setting.dsSDFTran.tbl_aaAAAFundSDFAllDataTable
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest()
                ' The fund code is sent verbatim.
                inValue.v_sFundCode = v_sFundCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAAFundSDFByFundCode(inValue)
                ' Returns the tbl_ fund table type.
                Return retVal.GetTbl_aaAAAFundSDFByFundCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAAFundSDFByFundCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetTbl_aaAAAFundSDFByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetTbl_aaAAAFundSDFByFundCodeResult.
            ''' </summary>
            Public Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest = New SylaNia.RS_Setting.GetTbl_aaAAAFundSDFByFundCodeRequest()
                inValue.v_sFundCode = v_sFundCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAAFundSDFByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares its name with the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetTbl_aaAAASecuritySDF(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest) As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFResponse Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAASecuritySDF
                ' Returns the whole response message.
                Return MyBase.Channel.GetTbl_aaAAASecuritySDF(request)
            End Function

            ''' <summary>
            ''' Returns tbl_aaAAASecuritySDFAllDataTable, which AddGeneralSecurity does not accept.
            ''' </summary>
            Public Function GetTbl_aaAAASecuritySDF() As SylaNia.RS_Setting.dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAASecuritySDF(inValue)
                ' Returns the tbl_ security table type.
                Return retVal.GetTbl_aaAAASecuritySDFResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetTbl_aaAAASecuritySDFAsync(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAASecuritySDFAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetTbl_aaAAASecuritySDFAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetTbl_aaAAASecuritySDFResult.
            ''' </summary>
            Public Function GetTbl_aaAAASecuritySDFAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest = New SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAASecuritySDFAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCode(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest) As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCode
                ' Returns the whole response.
                Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCode(request)
            End Function

            ''' <summary>
            ''' Same type as GetTbl_aaAAASecuritySDF, limited to one stock code.
            ''' </summary>
            Public Function GetTbl_aaAAASecuritySDFByStockCode(ByVal v_sStockCode As String) As SylaNia.RS_Setting.dsSDFTran.tbl_aaAAASecuritySDFAllDataTable
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest()
                ' The stock code is sent verbatim.
                inValue.v_sStockCode = v_sStockCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCode(inValue)
                ' Returns the tbl_ security table type.
                Return retVal.GetTbl_aaAAASecuritySDFByStockCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetTbl_aaAAASecuritySDFByStockCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetTbl_aaAAASecuritySDFByStockCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetTbl_aaAAASecuritySDFByStockCodeResult.
            ''' </summary>
            Public Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest = New SylaNia.RS_Setting.GetTbl_aaAAASecuritySDFByStockCodeRequest()
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTbl_aaAAASecuritySDFByStockCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetImpRatioByFund(ByVal request As SylaNia.RS_Setting.GetImpRatioByFundRequest) As SylaNia.RS_Setting.GetImpRatioByFundResponse Implements SylaNia.RS_Setting.ISDFTranService.GetImpRatioByFund
                ' Returns the whole response.
                Return MyBase.Channel.GetImpRatioByFund(request)
            End Function

            ''' <summary>
            ''' Reads impure-ratio rows for one fund from dsSDFEquity.
            ''' </summary>
            Public Function GetImpRatioByFund(ByVal v_sFundCode As String) As SylaNia.RS_Setting.dsSDFEquity.aaAAAImpureRatioPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetImpRatioByFundRequest = New SylaNia.RS_Setting.GetImpRatioByFundRequest()
                ' The fund code is sent verbatim.
                inValue.v_sFundCode = v_sFundCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetImpRatioByFundResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetImpRatioByFund(inValue)
                ' Returns the dsSDFEquity ratio table.
                Return retVal.GetImpRatioByFundResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetImpRatioByFundAsync(ByVal request As SylaNia.RS_Setting.GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetImpRatioByFundResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetImpRatioByFundAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetImpRatioByFundAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetImpRatioByFundResult.
            ''' </summary>
            Public Function GetImpRatioByFundAsync(ByVal v_sFundCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetImpRatioByFundResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetImpRatioByFundRequest = New SylaNia.RS_Setting.GetImpRatioByFundRequest()
                inValue.v_sFundCode = v_sFundCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetImpRatioByFundAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw ratio read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetImpRatioByFundStock(ByVal request As SylaNia.RS_Setting.GetImpRatioByFundStockRequest) As SylaNia.RS_Setting.GetImpRatioByFundStockResponse Implements SylaNia.RS_Setting.ISDFTranService.GetImpRatioByFundStock
                ' Returns the whole response message.
                Return MyBase.Channel.GetImpRatioByFundStock(request)
            End Function

            ''' <summary>
            ''' Same table type, narrowed to one fund and stock, fund first.
            ''' </summary>
            Public Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As SylaNia.RS_Setting.dsSDFEquity.aaAAAImpureRatioPdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetImpRatioByFundStockRequest = New SylaNia.RS_Setting.GetImpRatioByFundStockRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the stock code.
                inValue.v_sStockCode = v_sStockCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetImpRatioByFundStockResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetImpRatioByFundStock(inValue)
                ' Returns the same ratio table type as GetImpRatioByFund.
                Return retVal.GetImpRatioByFundStockResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetImpRatioByFundStockAsync(ByVal request As SylaNia.RS_Setting.GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetImpRatioByFundStockResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetImpRatioByFundStockAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetImpRatioByFundStockAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetImpRatioByFundStockResult.
            ''' </summary>
            Public Function GetImpRatioByFundStockAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetImpRatioByFundStockResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetImpRatioByFundStockRequest = New SylaNia.RS_Setting.GetImpRatioByFundStockRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetImpRatioByFundStockAsync(inValue)
            End Function

            ''' <summary>
            ''' Raw form that shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function UpdImpRatio(ByVal request As SylaNia.RS_Setting.UpdImpRatioRequest) As SylaNia.RS_Setting.UpdImpRatioResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdImpRatio
                ' The Task comes from the channel and returns the whole response.
                Return MyBase.Channel.UpdImpRatio(request)
            End Function

            ''' <summary>
            ''' Sets one ratio by fund and stock keys instead of by table, unlike most updates here.
            ''' v_dImpRatio is sent as given with no range check, so negative values, NaN or
            ''' infinity reach the service unchanged. The Boolean comes from UpdImpRatioResult.
            ''' </summary>
            Public Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean
                Dim inValue As SylaNia.RS_Setting.UpdImpRatioRequest = New SylaNia.RS_Setting.UpdImpRatioRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the stock code. A swapped pair updates a different key without any error
                ' here.
                inValue.v_sStockCode = v_sStockCode
                ' Under Option Strict Off a String "0.5" is parsed with the current culture. Where
                ' the comma is the decimal separator it becomes 5, so pass a Double and not text.
                inValue.v_dImpRatio = v_dImpRatio
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.UpdImpRatioResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdImpRatio(inValue)
                ' Returns UpdImpRatioResult. An exception above means it was never produced.
                Return retVal.UpdImpRatioResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function UpdImpRatioAsync(ByVal request As SylaNia.RS_Setting.UpdImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdImpRatioResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdImpRatioAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdImpRatioAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in UpdImpRatioResult once awaited.
            ''' </summary>
            Public Function UpdImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdImpRatioResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdImpRatioRequest = New SylaNia.RS_Setting.UpdImpRatioRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sStockCode = v_sStockCode
                inValue.v_dImpRatio = v_dImpRatio
                ' Returned unawaited, with all three fields set.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdImpRatioAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw delete shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DeleteImpRatio(ByVal request As SylaNia.RS_Setting.DeleteImpRatioRequest) As SylaNia.RS_Setting.DeleteImpRatioResponse Implements SylaNia.RS_Setting.ISDFTranService.DeleteImpRatio
                ' Returns the whole response message.
                Return MyBase.Channel.DeleteImpRatio(request)
            End Function

            ''' <summary>
            ''' Deletes by fund and stock keys, fund first. Both keys are Strings, so a swap
            ''' compiles. The Boolean comes from DeleteImpRatioResult.
            ''' </summary>
            Public Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
                Dim inValue As SylaNia.RS_Setting.DeleteImpRatioRequest = New SylaNia.RS_Setting.DeleteImpRatioRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the stock code.
                inValue.v_sStockCode = v_sStockCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.DeleteImpRatioResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).DeleteImpRatio(inValue)
                ' Returns DeleteImpRatioResult from the reply.
                Return retVal.DeleteImpRatioResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function DeleteImpRatioAsync(ByVal request As SylaNia.RS_Setting.DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DeleteImpRatioResponse) Implements SylaNia.RS_Setting.ISDFTranService.DeleteImpRatioAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.DeleteImpRatioAsync(request)
            End Function

            ''' <summary>
            ''' The flag is in DeleteImpRatioResult once awaited.
            ''' </summary>
            Public Function DeleteImpRatioAsync(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.DeleteImpRatioResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.DeleteImpRatioRequest = New SylaNia.RS_Setting.DeleteImpRatioRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sStockCode = v_sStockCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).DeleteImpRatioAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw Amla update returns the response that the Sub wrapper drops, and its prefix
            ''' keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmla(ByVal request As SylaNia.RS_Setting.UpdateAmlaRequest) As SylaNia.RS_Setting.UpdateAmlaResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmla
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateAmla(request)
            End Function

            ''' <summary>
            ''' Sends the AML table in one request and returns nothing. The type matches
            ''' GetAmlaByFundCode.
            ''' </summary>
            Public Sub UpdateAmla(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAMLAsdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaRequest = New SylaNia.RS_Setting.UpdateAmlaRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmla(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaAsync(ByVal request As SylaNia.RS_Setting.UpdateAmlaRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateAmlaAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateAmlaAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAMLAsdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaRequest = New SylaNia.RS_Setting.UpdateAmlaRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaByFundCode(ByVal request As SylaNia.RS_Setting.GetAmlaByFundCodeRequest) As SylaNia.RS_Setting.GetAmlaByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaByFundCode
                ' Returns the whole response.
                Return MyBase.Channel.GetAmlaByFundCode(request)
            End Function

            ''' <summary>
            ''' Reads AML rows for one fund. The parameter is named v_Code.
            ''' </summary>
            Public Function GetAmlaByFundCode(ByVal v_Code As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAMLAsdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaByFundCodeRequest()
                ' The fund code is sent verbatim.
                inValue.v_Code = v_Code
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaByFundCode(inValue)
                ' Returns the Amla table type that UpdateAmla accepts.
                Return retVal.GetAmlaByFundCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaByFundCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaByFundCodeResult.
            ''' </summary>
            Public Function GetAmlaByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaByFundCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaByFundCodeRequest()
                inValue.v_Code = v_Code
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw tax-payer update returns the response that the Sub wrapper drops, and its
            ''' prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateTaxPayer(ByVal request As SylaNia.RS_Setting.UpdateTaxPayerRequest) As SylaNia.RS_Setting.UpdateTaxPayerResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateTaxPayer
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateTaxPayer(request)
            End Function

            ''' <summary>
            ''' Takes aaAAATaxPayerSdfDataTable, which is not the aaAAAAmlaTaxPayerSdfDataTable that
            ''' UpdateAmlaTaxPayer takes. The two tax-payer tables are not interchangeable.
            ''' </summary>
            Public Sub UpdateTaxPayer(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAATaxPayerSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateTaxPayerRequest = New SylaNia.RS_Setting.UpdateTaxPayerRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateTaxPayer(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateTaxPayerAsync(ByVal request As SylaNia.RS_Setting.UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateTaxPayerResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateTaxPayerAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateTaxPayerAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateTaxPayerAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAATaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateTaxPayerResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateTaxPayerRequest = New SylaNia.RS_Setting.UpdateTaxPayerRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateTaxPayerAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTaxPayerByClientCode(ByVal request As SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest) As SylaNia.RS_Setting.GetTaxPayerByClientCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetTaxPayerByClientCode
                ' Returns the whole response.
                Return MyBase.Channel.GetTaxPayerByClientCode(request)
            End Function

            ''' <summary>
            ''' Reads by client code into the same table type UpdateTaxPayer accepts.
            ''' </summary>
            Public Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As SylaNia.RS_Setting.dsSDFTran.aaAAATaxPayerSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest()
                ' The client code is sent verbatim.
                inValue.v_ClientCode = v_ClientCode
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetTaxPayerByClientCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTaxPayerByClientCode(inValue)
                ' Returns the tax-payer table type.
                Return retVal.GetTaxPayerByClientCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetTaxPayerByClientCodeAsync(ByVal request As SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTaxPayerByClientCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetTaxPayerByClientCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetTaxPayerByClientCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetTaxPayerByClientCodeResult.
            ''' </summary>
            Public Function GetTaxPayerByClientCodeAsync(ByVal v_ClientCode As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetTaxPayerByClientCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest = New SylaNia.RS_Setting.GetTaxPayerByClientCodeRequest()
                inValue.v_ClientCode = v_ClientCode
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetTaxPayerByClientCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw principal update returns the response that the Sub wrapper drops, and its
            ''' prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaPrincipal(ByVal request As SylaNia.RS_Setting.UpdateAmlaPrincipalRequest) As SylaNia.RS_Setting.UpdateAmlaPrincipalResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaPrincipal
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateAmlaPrincipal(request)
            End Function

            ''' <summary>
            ''' Sends principal rows in one request and returns nothing. The type matches every
            ''' GetAmlaPrincipal read.
            ''' </summary>
            Public Sub UpdateAmlaPrincipal(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaPrincipalRequest = New SylaNia.RS_Setting.UpdateAmlaPrincipalRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaPrincipal(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaPrincipalAsync(ByVal request As SylaNia.RS_Setting.UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaPrincipalResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaPrincipalAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateAmlaPrincipalAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateAmlaPrincipalAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaPrincipalResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaPrincipalRequest = New SylaNia.RS_Setting.UpdateAmlaPrincipalRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaPrincipalAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaPrincipalByFundCode(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest) As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalByFundCode
                ' Returns the whole response.
                Return MyBase.Channel.GetAmlaPrincipalByFundCode(request)
            End Function

            ''' <summary>
            ''' Reads all principals for one fund.
            ''' </summary>
            Public Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest()
                ' The fund code is sent verbatim.
                inValue.v_Code = v_Code
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalByFundCode(inValue)
                ' Returns the principal table type.
                Return retVal.GetAmlaPrincipalByFundCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaPrincipalByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalByFundCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaPrincipalByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaPrincipalByFundCodeResult.
            ''' </summary>
            Public Function GetAmlaPrincipalByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeRequest()
                inValue.v_Code = v_Code
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipal(request)
            End Function

            ''' <summary>
            ''' Narrows to one principal. The fund code is first and named v_Code.
            ''' </summary>
            Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
                ' Fund code first.
                inValue.v_Code = v_Code
                ' Then the principal.
                inValue.v_Principal = v_Principal
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipal(inValue)
                ' Returns the principal table type.
                Return retVal.GetAmlaPrincipalByFundCodeAndPrincipalResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipalAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipalAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaPrincipalByFundCodeAndPrincipalResult.
            ''' </summary>
            Public Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal v_Code As String, ByVal v_Principal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
                inValue.v_Code = v_Code
                inValue.v_Principal = v_Principal
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipalAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares its name with the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaPrincipalSdf(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest) As SylaNia.RS_Setting.GetAmlaPrincipalSdfResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalSdf
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaPrincipalSdf(request)
            End Function

            ''' <summary>
            ''' Reads every principal row with an empty request.
            ''' </summary>
            Public Function GetAmlaPrincipalSdf() As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaPrincipalSdfDataTable
                ' The request has no fields.
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest()
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaPrincipalSdfResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalSdf(inValue)
                ' Returns the principal table type.
                Return retVal.GetAmlaPrincipalSdfResult
            End Function

            ''' <summary>
            ''' This raw async overload is distinct from the no-argument wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaPrincipalSdfAsync(ByVal request As SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalSdfResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaPrincipalSdfAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaPrincipalSdfAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaPrincipalSdfResult.
            ''' </summary>
            Public Function GetAmlaPrincipalSdfAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaPrincipalSdfResponse)
                ' A new empty request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest = New SylaNia.RS_Setting.GetAmlaPrincipalSdfRequest()
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaPrincipalSdfAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw tagging update returns the response that the Sub wrapper drops, and its
            ''' prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaTagging(ByVal request As SylaNia.RS_Setting.UpdateAmlaTaggingRequest) As SylaNia.RS_Setting.UpdateAmlaTaggingResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaTagging
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateAmlaTagging(request)
            End Function

            ''' <summary>
            ''' Sends tagging rows in one request and returns nothing.
            ''' </summary>
            Public Sub UpdateAmlaTagging(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaggingSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaTaggingRequest = New SylaNia.RS_Setting.UpdateAmlaTaggingRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaTagging(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaTaggingAsync(ByVal request As SylaNia.RS_Setting.UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaTaggingResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaTaggingAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateAmlaTaggingAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateAmlaTaggingAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaggingSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaTaggingResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaTaggingRequest = New SylaNia.RS_Setting.UpdateAmlaTaggingRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaTaggingAsync(inValue)
            End Function

            ''' <summary>
            ''' The prefixed raw name keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaTaggingByFundCode(ByVal request As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest) As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaggingByFundCode
                ' Returns the whole response.
                Return MyBase.Channel.GetAmlaTaggingByFundCode(request)
            End Function

            ''' <summary>
            ''' Reads tagging rows for one fund.
            ''' </summary>
            Public Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaggingSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest()
                ' The fund code is sent verbatim.
                inValue.v_Code = v_Code
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaggingByFundCode(inValue)
                ' Returns the tagging table type that UpdateAmlaTagging accepts.
                Return retVal.GetAmlaTaggingByFundCodeResult
            End Function

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_GetAmlaTaggingByFundCodeAsync(ByVal request As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaggingByFundCodeResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaggingByFundCodeAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaTaggingByFundCodeAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaTaggingByFundCodeResult.
            ''' </summary>
            Public Function GetAmlaTaggingByFundCodeAsync(ByVal v_Code As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaggingByFundCodeResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest = New SylaNia.RS_Setting.GetAmlaTaggingByFundCodeRequest()
                inValue.v_Code = v_Code
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaggingByFundCodeAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(request)
            End Function

            ''' <summary>
            ''' Three String keys in the order fund, principal, control person. Swaps compile.
            ''' </summary>
            Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaggingSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
                ' The fund code goes in v_Code.
                inValue.v_Code = v_Code
                ' Then the principal.
                inValue.v_sPrincipal = v_sPrincipal
                ' Then the control person.
                inValue.v_sControlPerson = v_sControlPerson
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(inValue)
                ' Returns the tagging table type.
                Return retVal.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult.
            ''' </summary>
            Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
                inValue.v_Code = v_Code
                inValue.v_sPrincipal = v_sPrincipal
                inValue.v_sControlPerson = v_sControlPerson
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw control-person update returns the response that the Sub wrapper drops, and
            ''' its prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaControlPerson(ByVal request As SylaNia.RS_Setting.UpdateAmlaControlPersonRequest) As SylaNia.RS_Setting.UpdateAmlaControlPersonResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaControlPerson
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateAmlaControlPerson(request)
            End Function

            ''' <summary>
            ''' Sends control-person rows in one request and returns nothing.
            ''' </summary>
            Public Sub UpdateAmlaControlPerson(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaControlPersonRequest = New SylaNia.RS_Setting.UpdateAmlaControlPersonRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaControlPerson(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaControlPersonAsync(ByVal request As SylaNia.RS_Setting.UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaControlPersonResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaControlPersonAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateAmlaControlPersonAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateAmlaControlPersonAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaControlPersonResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaControlPersonRequest = New SylaNia.RS_Setting.UpdateAmlaControlPersonRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaControlPersonAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest) As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaControlPersonByFundAndPrincipal
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipal(request)
            End Function

            ''' <summary>
            ''' Reads control persons for one fund and principal, fund first.
            ''' </summary>
            Public Function GetAmlaControlPersonByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the principal.
                inValue.v_sPrincipal = v_sPrincipal
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaControlPersonByFundAndPrincipal(inValue)
                ' Returns the control-person table type that UpdateAmlaControlPerson accepts.
                Return retVal.GetAmlaControlPersonByFundAndPrincipalResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaControlPersonByFundAndPrincipalResult.
            ''' </summary>
            Public Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sPrincipal = v_sPrincipal
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPerson
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPerson(request)
            End Function

            ''' <summary>
            ''' Adds the control person as a third key, in the same order as the tagging read.
            ''' </summary>
            Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaControlPersonSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the principal.
                inValue.v_sPrincipal = v_sPrincipal
                ' Then the control person.
                inValue.v_sControlPerson = v_sControlPerson
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPerson(inValue)
                ' Returns the control-person table type.
                Return retVal.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaControlPersonByFundAndPrincipalAndControlPersonResult.
            ''' </summary>
            Public Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sPrincipal = v_sPrincipal
                inValue.v_sControlPerson = v_sControlPerson
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw Amla tax-payer update returns the response that the Sub wrapper drops, and
            ''' its prefix keeps one-argument calls on the wrapper.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaTaxPayer(ByVal request As SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest) As SylaNia.RS_Setting.UpdateAmlaTaxPayerResponse Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaTaxPayer
                ' Blocks until the reply.
                Return MyBase.Channel.UpdateAmlaTaxPayer(request)
            End Function

            ''' <summary>
            ''' Sends AML tax-payer rows, in the type returned by the three GetAmlaTaxPayer reads,
            ''' and returns nothing.
            ''' </summary>
            Public Sub UpdateAmlaTaxPayer(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable)
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest()
                ' The table goes in as v_DT.
                inValue.v_DT = v_DT
                ' The reply is ignored, but faults propagate.
                CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaTaxPayer(inValue)
            End Sub

            ''' <summary>
            ''' This raw async form is prefixed for the one-argument reason.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function RS_Setting_ISDFTranService_UpdateAmlaTaxPayerAsync(ByVal request As SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaTaxPayerResponse) Implements SylaNia.RS_Setting.ISDFTranService.UpdateAmlaTaxPayerAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.UpdateAmlaTaxPayerAsync(request)
            End Function

            ''' <summary>
            ''' Returns the response message, so completion can be awaited.
            ''' </summary>
            Public Function UpdateAmlaTaxPayerAsync(ByVal v_DT As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.UpdateAmlaTaxPayerResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest = New SylaNia.RS_Setting.UpdateAmlaTaxPayerRequest()
                inValue.v_DT = v_DT
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).UpdateAmlaTaxPayerAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest) As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipal
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipal(request)
            End Function

            ''' <summary>
            ''' Fund first, then principal. The table type matches UpdateAmlaTaxPayer.
            ''' </summary>
            Public Function GetAmlaTaxPayerByFundAndPrincipal(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the principal.
                inValue.v_sPrincipal = v_sPrincipal
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipal(inValue)
                ' Returns the Amla tax-payer table type.
                Return retVal.GetAmlaTaxPayerByFundAndPrincipalResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByFundAndPrincipalAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaTaxPayerByFundAndPrincipalAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaTaxPayerByFundAndPrincipalResult.
            ''' </summary>
            Public Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal v_sFundCode As String, ByVal v_sPrincipal As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndPrincipalRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sPrincipal = v_sPrincipal
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByFundAndPrincipalAsync(inValue)
            End Function

            ''' <summary>
            ''' This raw read shares the wrapper's name and is picked by one request argument.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest) As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonResponse Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByFundAndControlPerson
                ' Returns the whole response message.
                Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPerson(request)
            End Function

            ''' <summary>
            ''' Fund first, then control person. GetAmlaTaxPayerByControlPerson reads by control
            ''' person alone, without a fund.
            ''' </summary>
            Public Function GetAmlaTaxPayerByFundAndControlPerson(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As SylaNia.RS_Setting.dsSDFTran.aaAAAAmlaTaxPayerSdfDataTable
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest()
                ' Fund code first.
                inValue.v_sFundCode = v_sFundCode
                ' Then the control person.
                inValue.v_sControlPerson = v_sControlPerson
                ' Blocking dispatch.
                Dim retVal As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonResponse = CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByFundAndControlPerson(inValue)
                ' Returns the Amla tax-payer table type.
                Return retVal.GetAmlaTaxPayerByFundAndControlPersonResult
            End Function

            ''' <summary>
            ''' This raw async overload shares the wrapper's name.
            ''' </summary>
            <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
            Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonResponse) Implements SylaNia.RS_Setting.ISDFTranService.GetAmlaTaxPayerByFundAndControlPersonAsync
                ' The Task comes from the channel.
                Return MyBase.Channel.GetAmlaTaxPayerByFundAndControlPersonAsync(request)
            End Function

            ''' <summary>
            ''' The table is in GetAmlaTaxPayerByFundAndControlPersonResult.
            ''' </summary>
            Public Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal v_sFundCode As String, ByVal v_sControlPerson As String) As System.Threading.Tasks.Task(Of SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonResponse)
                ' A fresh request per call.
                Dim inValue As SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest = New SylaNia.RS_Setting.GetAmlaTaxPayerByFundAndControlPersonRequest()
                inValue.v_sFundCode = v_sFundCode
                inValue.v_sControlPerson = v_sControlPerson
                ' Returned unawaited.
                Return CType(Me, SylaNia.RS_Setting.ISDFTranService).GetAmlaTaxPayerByFundAndControlPersonAsync(inValue)
            End Function
        End Class
    
End Namespace
