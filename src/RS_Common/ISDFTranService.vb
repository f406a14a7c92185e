' Declares a WCF service contract: a set of remote operations, named for fund, security, strategy,
' address, fund-group, ratio and Amla records, that a channel or proxy built on this interface
' sends as SOAP messages. Every operation takes exactly one request object and returns exactly one
' response object, so all inputs and outputs travel inside those wrapper types rather than as
' separate parameters. Each operation is declared twice, as a blocking method and as a
' Task-returning Async twin with the same Action and ReplyAction, and WCF treats the pair as one
' operation, so either can be called against the same endpoint. Only the blocking member of each
' pair carries the ServiceFault fault contract and the XmlSerializer format with fault support,
' and the Async twin shares them through the matching Action. The interface holds no state and
' requires no call order of its own.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Common
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract setting in configuration must
    ''' match. Renaming the interface leaves that key unchanged, but editing the key breaks lookup
    ''' of any endpoint configured under the old string. GeneratedCodeAttribute is metadata only and
    ''' changes no runtime behavior.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Common.ISDFTranService")>  _
    Public Interface ISDFTranService
        
        ''' <summary>
        ''' The Action string is the routing key. The service dispatches on it character for
        ''' character, case included, so any drift from the service's value leaves the request
        ''' unroutable and the call ends in a fault instead of reaching a handler. ServiceFault is
        ''' the declared detail, which callers catch as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse
        
        ''' <summary>
        ''' Task form of the call above. Its Action and ReplyAction are identical to the blocking
        ''' member's, which is what makes WCF treat the two members as one operation; if they
        ''' diverge, loading the contract fails. Awaiting returns the same response or throws the
        ''' same fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse")>  _
        Function GetAmlaTaxPayerByControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByControlPersonResponse)
        
        ''' <summary>
        ''' Fault Actions follow one pattern, traced from the strings here: the contract prefix,
        ''' then the operation name UpdateAddress, then the fault Name ServiceFault, then Fault,
        ''' which gives the ending UpdateAddressServiceFaultFault. Name and Namespace identify the
        ''' detail element, so if they differ from what the service writes, the caller gets only a
        ''' plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAddressServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAddress(ByVal request As SylaNia.RS_Common.UpdateAddressRequest) As SylaNia.RS_Common.UpdateAddressResponse
        
        ''' <summary>
        ''' Async form of UpdateAddress. IsOneWay is left at its default of False, so even this
        ''' update waits for a reply message before the Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse")>  _
        Function UpdateAddressAsync(ByVal request As SylaNia.RS_Common.UpdateAddressRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAddressResponse)
        
        ''' <summary>
        ''' XmlSerializerFormatAttribute makes message bodies use XmlSerializer instead of
        ''' DataContractSerializer. The request and response types are therefore mapped through
        ''' their public read/write members and need public parameterless constructors.
        ''' SupportFaults:=True applies the same serializer to the ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCode(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeRequest) As SylaNia.RS_Common.GetAddressByFundCodeResponse
        
        ''' <summary>
        ''' This twin declares no fault contract or serializer format of its own and gets them by
        ''' pairing with GetAddressByFundCode. Deleting the blocking member would leave this one
        ''' with default serialization and no declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse")>  _
        Function GetAddressByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeResponse)
        
        ''' <summary>
        ''' Every input rides inside the single request object, so a new input means a new member on
        ''' the request type, not a new parameter. XmlSerializer skips elements it does not
        ''' recognise, so a member the service does not know is dropped silently rather than causing
        ''' a failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest) As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Task form. The calling thread is free while the reply is pending, and any exception
        ''' surfaces when the Task is awaited, not when it is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse")>  _
        Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAddressByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' First of five Add...StockSecurityWizard operations, one for each of the prefixes Csh,
        ''' Bnd, Eqt, Pro and Der. They share shape, fault settings and serializer settings, and
        ''' differ only in Action and message types, so the service tells them apart by Action
        ''' alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCshStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddCshStockSecurityWizardRequest) As SylaNia.RS_Common.AddCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Several of these adds can be awaited at the same time, but the contract imposes no order
        ''' between requests in flight. If one must land before another, await it before sending the
        ''' next.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse")>  _
        Function AddCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Bnd counterpart. Its request type is separate from the Csh one, so passing another
        ''' prefix's request is a compile error rather than a misrouted message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBndStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddBndStockSecurityWizardRequest) As SylaNia.RS_Common.AddBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Awaiting yields AddBndStockSecurityWizardResponse, or throws FaultException(Of
        ''' ServiceFault) with the fault object in its Detail property.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse")>  _
        Function AddBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Eqt counterpart. A declared ServiceFault leaves a proxy's channel usable. A transport
        ''' failure or an undeclared exception moves the channel to the Faulted state, after which
        ''' the proxy has to be aborted and recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEqtStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest) As SylaNia.RS_Common.AddEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Takes no CancellationToken, so an abandoned call keeps running until the reply arrives
        ''' or the binding's send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse")>  _
        Function AddEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Pro counterpart. Action and ReplyAction are plain strings, so a typo compiles fine and
        ''' shows up only at run time, as a failed dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddProStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddProStockSecurityWizardRequest) As SylaNia.RS_Common.AddProStockSecurityWizardResponse
        
        ''' <summary>
        ''' Shares its Action with AddProStockSecurityWizard, so any change to that string must be
        ''' made on both members in the same edit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse")>  _
        Function AddProStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddProStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Der counterpart, last of the adds. ReplyAction is the request Action with Response
        ''' appended: AddDerStockSecurityWizard becomes AddDerStockSecurityWizardResponse, which is
        ''' the Action header the reply message carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddDerStockSecurityWizard(ByVal request As SylaNia.RS_Common.AddDerStockSecurityWizardRequest) As SylaNia.RS_Common.AddDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Blocking and Task forms may be mixed on one proxy; each call is an independent
        ''' request-reply exchange, with no state shared through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse")>  _
        Function AddDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' First of the Dup...StockSecurityWizard operations. Dup forms are declared for the Csh,
        ''' Bnd, Eqt and Der prefixes; this contract declares none with the Pro prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupCshStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupCshStockSecurityWizardRequest) As SylaNia.RS_Common.DupCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Async form of the Csh Dup. Like every Async twin here, it is declared with
        ''' OperationContractAttribute alone and relies on the shared Action for everything else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse")>  _
        Function DupCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Bnd Dup. Dup and Add have separate request and response types even for the same prefix,
        ''' so a result from one family cannot be treated as the other's type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupBndStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupBndStockSecurityWizardRequest) As SylaNia.RS_Common.DupBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task form of the Bnd Dup. Await it to get the response, or the declared fault raised as
        ''' an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse")>  _
        Function DupBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Eqt Dup. The fault Name is ServiceFault on every operation in this contract, so one
        ''' catch for FaultException(Of ServiceFault) covers declared faults from any call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupEqtStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest) As SylaNia.RS_Common.DupEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task form of the Eqt Dup, matched to it by the shared Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse")>  _
        Function DupEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Der Dup, last of the family. The order of members in the interface has no effect on the
        ''' wire, because each message is routed by its Action, so members can be regrouped freely.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupDerStockSecurityWizard(ByVal request As SylaNia.RS_Common.DupDerStockSecurityWizardRequest) As SylaNia.RS_Common.DupDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task form of the Der Dup. Reading .Result on the returned Task blocks the caller just as
        ''' the synchronous member would.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse")>  _
        Function DupDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Common.DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Start of the stock-code lookups for the Bnd, Csh, Eqt and Der prefixes. The lookup for
        ''' the Pro prefix is GetaaProSecurityPdfByStockCode further down; it is named on a
        ''' different pattern, and its Action must be kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest) As SylaNia.RS_Common.GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of the Bnd lookup. Like its twin, it returns the whole response object, never
        ''' a bare value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse")>  _
        Function GetBndSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBndSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Csh lookup, same shape as the Bnd one. By default the service selects a handler by the
        ''' message's Action and not by its body layout, so the Action is the only thing that
        ''' separates these sibling lookups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest) As SylaNia.RS_Common.GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of the Csh lookup. A ServiceFault detail surfaces when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse")>  _
        Function GetCshSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetCshSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Eqt lookup. On a ClientBase proxy, a synchronous call like this blocks until the reply
        ''' arrives or the binding's SendTimeout elapses, in which case it raises TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest) As SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of the Eqt lookup. The same SendTimeout bounds it, and on expiry the Task
        ''' faults with TimeoutException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse")>  _
        Function GetEqtSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetEqtSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Der lookup, last of the four prefixed ones. A lookup for another prefix would need a new
        ''' Action, both members of the pair, and new request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest) As SylaNia.RS_Common.GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of the Der lookup, tied to it by the identical Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse")>  _
        Function GetDerSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetDerSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Pro lookup by stock code. The lower-case aa and the Pdf part belong to the Action and to
        ''' the message type names, so they must stay exactly as the service spells them; Action
        ''' matching is case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaProSecurityPdfByStockCode(ByVal request As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest) As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetaaProSecurityPdfByStockCode, carrying the same case-sensitive Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse")>  _
        Function GetaaProSecurityPdfByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetaaProSecurityPdfByStockCodeResponse)
        
        ''' <summary>
        ''' Opens the strategy operations. No transaction flow is declared anywhere in this
        ''' contract, so an update and a later read are separate exchanges with no transaction
        ''' linking them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategy(ByVal request As SylaNia.RS_Common.UpdateStrategyRequest) As SylaNia.RS_Common.UpdateStrategyResponse
        
        ''' <summary>
        ''' Task form of UpdateStrategy. The response object is the only confirmation the contract
        ''' defines for the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse")>  _
        Function UpdateStrategyAsync(ByVal request As SylaNia.RS_Common.UpdateStrategyRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyResponse)
        
        ''' <summary>
        ''' GetStrategySdf. Two WCF rules apply when adding siblings like this one: no two
        ''' operations outside a blocking/Async pair may share an Action, and the Async twin must
        ''' carry its blocking member's name plus the Async suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategySdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategySdf(ByVal request As SylaNia.RS_Common.GetStrategySdfRequest) As SylaNia.RS_Common.GetStrategySdfResponse
        
        ''' <summary>
        ''' Task form of GetStrategySdf, paired with it by name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse")>  _
        Function GetStrategySdfAsync(ByVal request As SylaNia.RS_Common.GetStrategySdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategySdfResponse)
        
        ''' <summary>
        ''' Strategy read by code. By default XmlSerializer leaves out members that are Nothing, so
        ''' an unset string in the request reaches the service as an absent element, not an empty
        ''' one, and the service decides what that absence means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyByCode(ByVal request As SylaNia.RS_Common.GetStrategyByCodeRequest) As SylaNia.RS_Common.GetStrategyByCodeResponse
        
        ''' <summary>
        ''' Task form of GetStrategyByCode; it makes the same single exchange without holding the
        ''' caller's thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse")>  _
        Function GetStrategyByCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyByCodeResponse)
        
        ''' <summary>
        ''' UpdateStrategyStockSdf is a request-reply call, so it returns only after the service
        ''' replies. A response with no fault means the service got through handling the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategyStockSdf(ByVal request As SylaNia.RS_Common.UpdateStrategyStockSdfRequest) As SylaNia.RS_Common.UpdateStrategyStockSdfResponse
        
        ''' <summary>
        ''' Task form of UpdateStrategyStockSdf. The Task completes only when the reply message has
        ''' been received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse")>  _
        Function UpdateStrategyStockSdfAsync(ByVal request As SylaNia.RS_Common.UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateStrategyStockSdfResponse)
        
        ''' <summary>
        ''' Read named alongside UpdateStrategyStockSdf. The two have independent request and
        ''' response types, so data read here has to be copied into an UpdateStrategyStockSdfRequest
        ''' before it can be written back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockSdf(ByVal request As SylaNia.RS_Common.GetStrategyStockSdfRequest) As SylaNia.RS_Common.GetStrategyStockSdfResponse
        
        ''' <summary>
        ''' Task form of GetStrategyStockSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse")>  _
        Function GetStrategyStockSdfAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockSdfResponse)
        
        ''' <summary>
        ''' First of three GetStrategyStockBy... reads; the variants below add StockCode and
        ''' Exchange to the name, and each is its own operation with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCode(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse
        
        ''' <summary>
        ''' Task form of the plain strategy-code read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeResponse)
        
        ''' <summary>
        ''' Variant that is also named for StockCode. It is a separate operation rather than an
        ''' optional field on the previous request, so callers choose the operation, not a flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeStockCode(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse
        
        ''' <summary>
        ''' Task form of the StockCode variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeStockCodeResponse)
        
        ''' <summary>
        ''' Variant named for Exchange. Every Action here grows with the name; following the usual
        ''' pattern, this fault Action ends in
        ''' GetStrategyStockByStrategyCodeExchangeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeExchange(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest) As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse
        
        ''' <summary>
        ''' Task form of the Exchange variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse")>  _
        Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyStockByStrategyCodeExchangeResponse)
        
        ''' <summary>
        ''' Last strategy read. The fault Namespace is the same on every operation in this contract,
        ''' so one XML mapping of ServiceFault serves all of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyPercentage(ByVal request As SylaNia.RS_Common.GetStrategyPercentageRequest) As SylaNia.RS_Common.GetStrategyPercentageResponse
        
        ''' <summary>
        ''' Task form of GetStrategyPercentage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse")>  _
        Function GetStrategyPercentageAsync(ByVal request As SylaNia.RS_Common.GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetStrategyPercentageResponse)
        
        ''' <summary>
        ''' Opens the fund operations. On a ClientBase proxy, the first call opens the channel
        ''' implicitly if Open was not called, so that first call also pays the cost of channel
        ''' setup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByShadowFlag(ByVal request As SylaNia.RS_Common.GetFundByShadowFlagRequest) As SylaNia.RS_Common.GetFundByShadowFlagResponse
        
        ''' <summary>
        ''' Task form of GetFundByShadowFlag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse")>  _
        Function GetFundByShadowFlagAsync(ByVal request As SylaNia.RS_Common.GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByShadowFlagResponse)
        
        ''' <summary>
        ''' One of several fund reads: FundListLookUp, FundLookUp, AllFundList, FundByCode,
        ''' FundByFundPrefix and FundByFundGroup. Each has its own message types, so switching from
        ''' one to another changes both the Action and the request class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundListLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundListLookUp(ByVal request As SylaNia.RS_Common.GetFundListLookUpRequest) As SylaNia.RS_Common.GetFundListLookUpResponse
        
        ''' <summary>
        ''' Task form of GetFundListLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse")>  _
        Function GetFundListLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundListLookUpResponse)
        
        ''' <summary>
        ''' Single-key fund read. XmlSerializer writes and reads only the public members it can both
        ''' get and set, so adding a read-only property to the response type has no effect on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByCode(ByVal request As SylaNia.RS_Common.GetFundByCodeRequest) As SylaNia.RS_Common.GetFundByCodeResponse
        
        ''' <summary>
        ''' Task form of GetFundByCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse")>  _
        Function GetFundByCodeAsync(ByVal request As SylaNia.RS_Common.GetFundByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByCodeResponse)
        
        ''' <summary>
        ''' Fund read by prefix. XmlSerializerFormat leaves Style and Use at their defaults,
        ''' Document and Literal, so bodies are plain XML elements without SOAP encoding attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundPrefix(ByVal request As SylaNia.RS_Common.GetFundByFundPrefixRequest) As SylaNia.RS_Common.GetFundByFundPrefixResponse
        
        ''' <summary>
        ''' Task form of GetFundByFundPrefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse")>  _
        Function GetFundByFundPrefixAsync(ByVal request As SylaNia.RS_Common.GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundPrefixResponse)
        
        ''' <summary>
        ''' Fund write. The reply comes only after the service has produced UpdateFundResponse, so a
        ''' client-side TimeoutException does not show whether the update was applied, and a retry
        ''' may apply it twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFund(ByVal request As SylaNia.RS_Common.UpdateFundRequest) As SylaNia.RS_Common.UpdateFundResponse
        
        ''' <summary>
        ''' Task form of UpdateFund. A faulted Task carries the same uncertainty about whether the
        ''' update was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse")>  _
        Function UpdateFundAsync(ByVal request As SylaNia.RS_Common.UpdateFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundResponse)
        
        ''' <summary>
        ''' Fund lookup. XmlSerializer builds a serializer for each message type the first time that
        ''' type is used, so the first call of each operation in a process is slower than later
        ''' ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLookUp(ByVal request As SylaNia.RS_Common.GetFundLookUpRequest) As SylaNia.RS_Common.GetFundLookUpResponse
        
        ''' <summary>
        ''' Task form of GetFundLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse")>  _
        Function GetFundLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundLookUpResponse)
        
        ''' <summary>
        ''' Whole-list read. The binding's MaxReceivedMessageSize caps the reply, and a larger
        ''' response fails on the client with a CommunicationException instead of arriving
        ''' truncated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAllFundListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFundList(ByVal request As SylaNia.RS_Common.GetAllFundListRequest) As SylaNia.RS_Common.GetAllFundListResponse
        
        ''' <summary>
        ''' Task form of GetAllFundList; the same size cap applies when its Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse")>  _
        Function GetAllFundListAsync(ByVal request As SylaNia.RS_Common.GetAllFundListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAllFundListResponse)
        
        ''' <summary>
        ''' Fund counterpart of the Dup security operations, with the same request-object shape and
        ''' the same ServiceFault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupFund(ByVal request As SylaNia.RS_Common.DupFundRequest) As SylaNia.RS_Common.DupFundResponse
        
        ''' <summary>
        ''' Task form of DupFund.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse")>  _
        Function DupFundAsync(ByVal request As SylaNia.RS_Common.DupFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DupFundResponse)
        
        ''' <summary>
        ''' First of the FundRptGrp operations, which read by fund code, read, add and delete. They
        ''' share no request type, so each call needs its own object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrpByFundCode(ByVal request As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest) As SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse
        
        ''' <summary>
        ''' Task form of GetFundRptGrpByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse")>  _
        Function GetFundRptGrpByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpByFundCodeResponse)
        
        ''' <summary>
        ''' Read named without a key, so any selection it makes is carried in GetFundRptGrpRequest,
        ''' not in the signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrp(ByVal request As SylaNia.RS_Common.GetFundRptGrpRequest) As SylaNia.RS_Common.GetFundRptGrpResponse
        
        ''' <summary>
        ''' Task form of GetFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse")>  _
        Function GetFundRptGrpAsync(ByVal request As SylaNia.RS_Common.GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundRptGrpResponse)
        
        ''' <summary>
        ''' Add operation. Because the call is request-reply, an add retried after a timeout can
        ''' reach the service twice, and only the service can reject the second one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundRptGrp(ByVal request As SylaNia.RS_Common.AddFundRptGrpRequest) As SylaNia.RS_Common.AddFundRptGrpResponse
        
        ''' <summary>
        ''' Task form of AddFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse")>  _
        Function AddFundRptGrpAsync(ByVal request As SylaNia.RS_Common.AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddFundRptGrpResponse)
        
        ''' <summary>
        ''' Delete in the FundRptGrp set. The Del spelling here and the Delete spelling in
        ''' DeleteImpRatio are both literal parts of their Actions, so neither can be changed to
        ''' match the other without the service changing too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DelFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelFundRptGrp(ByVal request As SylaNia.RS_Common.DelFundRptGrpRequest) As SylaNia.RS_Common.DelFundRptGrpResponse
        
        ''' <summary>
        ''' Task form of DelFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse")>  _
        Function DelFundRptGrpAsync(ByVal request As SylaNia.RS_Common.DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DelFundRptGrpResponse)
        
        ''' <summary>
        ''' Fund read by group. The group operations that follow (UpdateFundGroup, GetFundGroup,
        ''' GetFundGroupLookUp, GetFundGroupByFundGrpType, GetFundGroupByDARUserID) each have their
        ''' own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundGroup(ByVal request As SylaNia.RS_Common.GetFundByFundGroupRequest) As SylaNia.RS_Common.GetFundByFundGroupResponse
        
        ''' <summary>
        ''' Task form of GetFundByFundGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse")>  _
        Function GetFundByFundGroupAsync(ByVal request As SylaNia.RS_Common.GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundByFundGroupResponse)
        
        ''' <summary>
        ''' Group write. FaultException derives from CommunicationException, so a catch for
        ''' FaultException(Of ServiceFault) must come before any catch for CommunicationException,
        ''' or the general one takes the fault first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundGroup(ByVal request As SylaNia.RS_Common.UpdateFundGroupRequest) As SylaNia.RS_Common.UpdateFundGroupResponse
        
        ''' <summary>
        ''' Task form of UpdateFundGroup; the same catch order applies around the Await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse")>  _
        Function UpdateFundGroupAsync(ByVal request As SylaNia.RS_Common.UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateFundGroupResponse)
        
        ''' <summary>
        ''' Add operation with no product prefix in its name, unlike the wizard adds above. It still
        ''' takes one request object and shares the ServiceFault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralSecurity(ByVal request As SylaNia.RS_Common.AddGeneralSecurityRequest) As SylaNia.RS_Common.AddGeneralSecurityResponse
        
        ''' <summary>
        ''' Task form of AddGeneralSecurity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse")>  _
        Function AddGeneralSecurityAsync(ByVal request As SylaNia.RS_Common.AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.AddGeneralSecurityResponse)
        
        ''' <summary>
        ''' Read by product type. The spelling Securitys is part of the Action and the message type
        ''' names, and must stay as written for dispatch to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecuritysByProductType(ByVal request As SylaNia.RS_Common.GetSecuritysByProductTypeRequest) As SylaNia.RS_Common.GetSecuritysByProductTypeResponse
        
        ''' <summary>
        ''' Task form of GetSecuritysByProductType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse")>  _
        Function GetSecuritysByProductTypeAsync(ByVal request As SylaNia.RS_Common.GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecuritysByProductTypeResponse)
        
        ''' <summary>
        ''' Stock-code lookup without a prefix. It is kept apart from the prefixed lookups above by
        ''' its Action alone, and GetProductTypeByStockCode below takes a key of the same kind under
        ''' its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByStockCode(ByVal request As SylaNia.RS_Common.GetSecurityByStockCodeRequest) As SylaNia.RS_Common.GetSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetSecurityByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse")>  _
        Function GetSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Product-type read by stock code. The synchronous form holds the calling thread for the
        ''' whole round trip, so a caller making many lookups can start several Async calls and
        ''' await them together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductTypeByStockCode(ByVal request As SylaNia.RS_Common.GetProductTypeByStockCodeRequest) As SylaNia.RS_Common.GetProductTypeByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetProductTypeByStockCode, the form suited to running several lookups at
        ''' once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse")>  _
        Function GetProductTypeByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetProductTypeByStockCodeResponse)
        
        ''' <summary>
        ''' Security lookup. Its ByProductType variant follows as a separate operation, so the
        ''' caller chooses between them instead of setting a field in one shared request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUp(ByVal request As SylaNia.RS_Common.GetSecurityLookUpRequest) As SylaNia.RS_Common.GetSecurityLookUpResponse
        
        ''' <summary>
        ''' Task form of GetSecurityLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse")>  _
        Function GetSecurityLookUpAsync(ByVal request As SylaNia.RS_Common.GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpResponse)
        
        ''' <summary>
        ''' Lookup restricted by product type per its name. Its request type differs from the plain
        ''' lookup's, so the two cannot share one request instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUpByProductType(ByVal request As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest) As SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse
        
        ''' <summary>
        ''' Task form of GetSecurityLookUpByProductType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse")>  _
        Function GetSecurityLookUpByProductTypeAsync(ByVal request As SylaNia.RS_Common.GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityLookUpByProductTypeResponse)
        
        ''' <summary>
        ''' The Inactive99 suffix, digits included, is part of the Action and the message type
        ''' names, so it must stay unchanged for dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByInactive99(ByVal request As SylaNia.RS_Common.GetSecurityByInactive99Request) As SylaNia.RS_Common.GetSecurityByInactive99Response
        
        ''' <summary>
        ''' Task form of GetSecurityByInactive99, with the same suffix in its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response")>  _
        Function GetSecurityByInactive99Async(ByVal request As SylaNia.RS_Common.GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetSecurityByInactive99Response)
        
        ''' <summary>
        ''' Valuation-method read. The contract has no caching, so each call, repeated or not, is a
        ''' full round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetValuationMethodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuationMethod(ByVal request As SylaNia.RS_Common.GetValuationMethodRequest) As SylaNia.RS_Common.GetValuationMethodResponse
        
        ''' <summary>
        ''' Task form of GetValuationMethod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse")>  _
        Function GetValuationMethodAsync(ByVal request As SylaNia.RS_Common.GetValuationMethodRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetValuationMethodResponse)
        
        ''' <summary>
        ''' Pricing-field read. The ByGroupID variant next differs only in Action and request type,
        ''' and shares the fault and serializer setup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingField(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest) As SylaNia.RS_Common.GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' Task form of GetBoAAAUPricingField.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse")>  _
        Function GetBoAAAUPricingFieldAsync(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldResponse)
        
        ''' <summary>
        ''' Variant named for GroupID. The upper-case ID is part of the Action and the type names
        ''' and must stay that way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingFieldByGroupID(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest) As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse
        
        ''' <summary>
        ''' Task form of GetBoAAAUPricingFieldByGroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse")>  _
        Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetBoAAAUPricingFieldByGroupIDResponse)
        
        ''' <summary>
        ''' Fund-type read. This interface exposes no lifetime members, so a channel created by
        ''' ChannelFactory is cast to ICommunicationObject to Close or Abort it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundType(ByVal request As SylaNia.RS_Common.GetFundTypeRequest) As SylaNia.RS_Common.GetFundTypeResponse
        
        ''' <summary>
        ''' Task form of GetFundType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse")>  _
        Function GetFundTypeAsync(ByVal request As SylaNia.RS_Common.GetFundTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundTypeResponse)
        
        ''' <summary>
        ''' Fund-group read; the LookUp, ByFundGrpType and ByDARUserID variants follow as separate
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroup(ByVal request As SylaNia.RS_Common.GetFundGroupRequest) As SylaNia.RS_Common.GetFundGroupResponse
        
        ''' <summary>
        ''' Task form of GetFundGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse")>  _
        Function GetFundGroupAsync(ByVal request As SylaNia.RS_Common.GetFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupResponse)
        
        ''' <summary>
        ''' Group lookup. Only ServiceFault is declared, so a fault detail of any other type arrives
        ''' as an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupLookUp(ByVal request As SylaNia.RS_Common.GetFundGroupLookUpRequest) As SylaNia.RS_Common.GetFundGroupLookUpResponse
        
        ''' <summary>
        ''' Task form of GetFundGroupLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse")>  _
        Function GetFundGroupLookUpAsync(ByVal request As SylaNia.RS_Common.GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupLookUpResponse)
        
        ''' <summary>
        ''' Read by group type. The abbreviation Grp in this name differs from Group in the method
        ''' prefix, and both spellings are literal parts of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByFundGrpType(ByVal request As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest) As SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse
        
        ''' <summary>
        ''' Task form of GetFundGroupByFundGrpType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse")>  _
        Function GetFundGroupByFundGrpTypeAsync(ByVal request As SylaNia.RS_Common.GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByFundGrpTypeResponse)
        
        ''' <summary>
        ''' Read by DARUserID. This contract sets no ProtectionLevel, so message protection comes
        ''' entirely from the binding's security settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByDARUserID(ByVal request As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest) As SylaNia.RS_Common.GetFundGroupByDARUserIDResponse
        
        ''' <summary>
        ''' Task form of GetFundGroupByDARUserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse")>  _
        Function GetFundGroupByDARUserIDAsync(ByVal request As SylaNia.RS_Common.GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetFundGroupByDARUserIDResponse)
        
        ''' <summary>
        ''' Write for aaAAA fund-group Sdf data. The lower-case aa prefix is part of the Action
        ''' here, as it is in the Tbl_ reads that follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaAAAFundGrpSdf(ByVal request As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest) As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse
        
        ''' <summary>
        ''' Task form of UpdateaaAAAFundGrpSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse")>  _
        Function UpdateaaAAAFundGrpSdfAsync(ByVal request As SylaNia.RS_Common.UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateaaAAAFundGrpSdfResponse)
        
        ''' <summary>
        ''' Read whose name includes Tbl_ and spells SDF in upper case, unlike the Sdf used
        ''' elsewhere. Actions are matched exactly, so the two casings cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDF(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest) As SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse
        
        ''' <summary>
        ''' Task form of GetTbl_aaAAAFundSDF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse")>  _
        Function GetTbl_aaAAAFundSDFAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFResponse)
        
        ''' <summary>
        ''' Fund-code variant of the previous read; it differs only in its Action suffix and its
        ''' message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDFByFundCode(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest) As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse
        
        ''' <summary>
        ''' Task form of GetTbl_aaAAAFundSDFByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse")>  _
        Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAAFundSDFByFundCodeResponse)
        
        ''' <summary>
        ''' Security counterpart of the fund SDF read, with a ByStockCode variant next.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDF(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest) As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse
        
        ''' <summary>
        ''' Task form of GetTbl_aaAAASecuritySDF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse")>  _
        Function GetTbl_aaAAASecuritySDFAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFResponse)
        
        ''' <summary>
        ''' Stock-code variant. Following the usual pattern, its fault Action ends in
        ''' GetTbl_aaAAASecuritySDFByStockCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDFByStockCode(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest) As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetTbl_aaAAASecuritySDFByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse")>  _
        Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTbl_aaAAASecuritySDFByStockCodeResponse)
        
        ''' <summary>
        ''' First ImpRatio operation. The reads are by fund and by fund plus stock, followed by
        ''' UpdImpRatio and DeleteImpRatio for writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFund(ByVal request As SylaNia.RS_Common.GetImpRatioByFundRequest) As SylaNia.RS_Common.GetImpRatioByFundResponse
        
        ''' <summary>
        ''' Task form of GetImpRatioByFund.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse")>  _
        Function GetImpRatioByFundAsync(ByVal request As SylaNia.RS_Common.GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundResponse)
        
        ''' <summary>
        ''' Read named for both fund and stock. Like every operation here, it returns exactly one
        ''' response object per call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFundStock(ByVal request As SylaNia.RS_Common.GetImpRatioByFundStockRequest) As SylaNia.RS_Common.GetImpRatioByFundStockResponse
        
        ''' <summary>
        ''' Task form of GetImpRatioByFundStock.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse")>  _
        Function GetImpRatioByFundStockAsync(ByVal request As SylaNia.RS_Common.GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetImpRatioByFundStockResponse)
        
        ''' <summary>
        ''' Write using the Upd spelling rather than the Update prefix used elsewhere. Renaming it
        ''' would change its Action and break dispatch on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdImpRatio(ByVal request As SylaNia.RS_Common.UpdImpRatioRequest) As SylaNia.RS_Common.UpdImpRatioResponse
        
        ''' <summary>
        ''' Task form of UpdImpRatio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse")>  _
        Function UpdImpRatioAsync(ByVal request As SylaNia.RS_Common.UpdImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdImpRatioResponse)
        
        ''' <summary>
        ''' Delete. As a request-reply call, a lost reply leaves the caller unsure whether the
        ''' delete happened, and the ImpRatio reads above are the contract's only way to check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteImpRatio(ByVal request As SylaNia.RS_Common.DeleteImpRatioRequest) As SylaNia.RS_Common.DeleteImpRatioResponse
        
        ''' <summary>
        ''' Task form of DeleteImpRatio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse")>  _
        Function DeleteImpRatioAsync(ByVal request As SylaNia.RS_Common.DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.DeleteImpRatioResponse)
        
        ''' <summary>
        ''' Opens the Amla operations, which come as Update and Get groups for the base record,
        ''' principal, tagging, control person and tax payer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmla(ByVal request As SylaNia.RS_Common.UpdateAmlaRequest) As SylaNia.RS_Common.UpdateAmlaResponse
        
        ''' <summary>
        ''' Task form of UpdateAmla.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse")>  _
        Function UpdateAmlaAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaResponse)
        
        ''' <summary>
        ''' Read by fund code for the base Amla record; UpdateAmla above is its write partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaByFundCodeRequest) As SylaNia.RS_Common.GetAmlaByFundCodeResponse
        
        ''' <summary>
        ''' Task form of GetAmlaByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse")>  _
        Function GetAmlaByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaByFundCodeResponse)
        
        ''' <summary>
        ''' Tax-payer write outside the Amla group. UpdateAmlaTaxPayer near the end is a different
        ''' operation, with its own Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTaxPayer(ByVal request As SylaNia.RS_Common.UpdateTaxPayerRequest) As SylaNia.RS_Common.UpdateTaxPayerResponse
        
        ''' <summary>
        ''' Task form of UpdateTaxPayer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse")>  _
        Function UpdateTaxPayerAsync(ByVal request As SylaNia.RS_Common.UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateTaxPayerResponse)
        
        ''' <summary>
        ''' Read by client code. The Amla tax-payer reads further down are keyed by fund with
        ''' principal or control person instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxPayerByClientCode(ByVal request As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest) As SylaNia.RS_Common.GetTaxPayerByClientCodeResponse
        
        ''' <summary>
        ''' Task form of GetTaxPayerByClientCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse")>  _
        Function GetTaxPayerByClientCodeAsync(ByVal request As SylaNia.RS_Common.GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetTaxPayerByClientCodeResponse)
        
        ''' <summary>
        ''' Principal write. Updates from several callers are separate exchanges, and the contract
        ''' declares no conflict handling, so any such rule has to live in the service or in request
        ''' fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaPrincipal(ByVal request As SylaNia.RS_Common.UpdateAmlaPrincipalRequest) As SylaNia.RS_Common.UpdateAmlaPrincipalResponse
        
        ''' <summary>
        ''' Task form of UpdateAmlaPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse")>  _
        Function UpdateAmlaPrincipalAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaPrincipalResponse)
        
        ''' <summary>
        ''' Principal read by fund code; the next operation adds principal to the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest) As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse
        
        ''' <summary>
        ''' Task form of GetAmlaPrincipalByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse")>  _
        Function GetAmlaPrincipalByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeResponse)
        
        ''' <summary>
        ''' Read keyed by fund code and principal. Both keys go into one request object, so a key
        ''' left unset is sent with its element absent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Task form of GetAmlaPrincipalByFundCodeAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse")>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' Sdf read for principals. It stands beside the Strategy and aaAAA Sdf operations, each
        ''' with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalSdf(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest) As SylaNia.RS_Common.GetAmlaPrincipalSdfResponse
        
        ''' <summary>
        ''' Task form of GetAmlaPrincipalSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse")>  _
        Function GetAmlaPrincipalSdfAsync(ByVal request As SylaNia.RS_Common.GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaPrincipalSdfResponse)
        
        ''' <summary>
        ''' Tagging write. Its reads are by fund code, and by fund code, principal and control
        ''' person together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTagging(ByVal request As SylaNia.RS_Common.UpdateAmlaTaggingRequest) As SylaNia.RS_Common.UpdateAmlaTaggingResponse
        
        ''' <summary>
        ''' Task form of UpdateAmlaTagging.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse")>  _
        Function UpdateAmlaTaggingAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaggingResponse)
        
        ''' <summary>
        ''' Broad tagging read, keyed by fund code only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCode(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest) As SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' Task form of GetAmlaTaggingByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse")>  _
        Function GetAmlaTaggingByFundCodeAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeResponse)
        
        ''' <summary>
        ''' Three-key tagging read. The Action, ReplyAction and fault Action all embed the full
        ''' operation name, so these strings are long but must match the service in full.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Task form of the three-key tagging read, repeating the same long Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse")>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' Control-person write. Its reads follow: by fund and principal, and by fund, principal
        ''' and control person.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaControlPerson(ByVal request As SylaNia.RS_Common.UpdateAmlaControlPersonRequest) As SylaNia.RS_Common.UpdateAmlaControlPersonResponse
        
        ''' <summary>
        ''' Task form of UpdateAmlaControlPerson.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse")>  _
        Function UpdateAmlaControlPersonAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaControlPersonResponse)
        
        ''' <summary>
        ''' Two-key control-person read. Its name says Fund rather than FundCode, and the Action
        ''' keeps that wording.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task form of GetAmlaControlPersonByFundAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' Three-key control-person read, the same shape as the two-key form with one more key in
        ''' the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Task form of the three-key control-person read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' Amla tax-payer write. Its reads follow, by fund and principal and by fund and control
        ''' person; the read by control person alone is the first operation in the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTaxPayer(ByVal request As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest) As SylaNia.RS_Common.UpdateAmlaTaxPayerResponse
        
        ''' <summary>
        ''' Task form of UpdateAmlaTaxPayer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse")>  _
        Function UpdateAmlaTaxPayerAsync(ByVal request As SylaNia.RS_Common.UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.UpdateAmlaTaxPayerResponse)
        
        ''' <summary>
        ''' Tax-payer read by fund and principal; its request type is distinct from the
        ''' control-person form that follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task form of GetAmlaTaxPayerByFundAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse")>  _
        Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' Last operation. A new operation added after it needs a blocking and an Async member
        ''' sharing one unique Action, with the ServiceFault FaultContract and XmlSerializerFormat
        ''' on the blocking member, to behave like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Common.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest) As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse
        
        ''' <summary>
        ''' Task form of the last read, following the same pairing as every operation above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse")>  _
        Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Common.GetAmlaTaxPayerByFundAndControlPersonResponse)
        
    End Interface
    
End Namespace
