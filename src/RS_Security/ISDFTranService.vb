' Declares the client-side WCF service contract through which this program calls a remote service.
' Its operation names group them into security, strategy, fund, fund group, ratio, address and
' Amla families. Every remote operation appears twice: a blocking method, and a Task-returning
' method with the same name plus Async. Both take one request object and return one response
' object, whose types are named after the operation. A WCF channel built on the interface turns
' each call into a SOAP message stamped with the operation's Action string, then waits for the
' reply carrying the ReplyAction. The interface holds no state and needs no order of calls, since
' each operation is a separate request and reply.
Option Strict On
Option Explicit On


Namespace RS_Security
    
    ''' <summary>
    ''' Marks the interface as a WCF service contract. ConfigurationName is the string that a client
    ''' endpoint's contract setting in the application configuration must give to bind to this
    ''' interface. Renaming the interface in code does not change it. Editing the string here means
    ''' editing the configuration to match. GeneratedCodeAttribute only tags the declaration for
    ''' tools and has no effect on the messages sent. Option Strict and Option Explicit, set above,
    ''' make the compiler reject implicit narrowing conversions, late binding and undeclared
    ''' variables in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Security.ISDFTranService")>  _
    Public Interface ISDFTranService
        
        ''' <summary>
        ''' Every action follows the pattern tempuri.org/ISDFTranService/OperationName, with
        ''' Response appended for the reply. tempuri.org is the WCF default namespace when a
        ''' contract names none, and the service must use the same one. WCF matches messages by
        ''' these strings, not by method names. XmlSerializerFormat makes request and reply bodies
        ''' use XmlSerializer, and SupportFaults:=true makes the ServiceFault detail use it too. The
        ''' fault's XML name and the FendarenSvc namespace must therefore match what the service
        ''' writes. A matching fault surfaces as FaultException(Of ServiceFault); one that does not
        ''' match arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse
        
        ''' <summary>
        ''' Task-based partner of the operation declared just above. Its name is the partner's name
        ''' plus Async, and its Action and ReplyAction are the same strings, so WCF merges the two
        ''' into one operation. Only OperationContract is repeated here. The fault contract and
        ''' XmlSerializer format come from the synchronous declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse")>  _
        Function GetAmlaTaxPayerByControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByControlPersonResponse)
        
        ''' <summary>
        ''' Blocking call for UpdateAddress. Its fault Action is the request Action followed by the
        ''' fault type name ServiceFault and then Fault, so the Action ending in UpdateAddress
        ''' becomes one ending in UpdateAddressServiceFaultFault. Every fault contract below is
        ''' built the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAddressServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAddress(ByVal request As SylaNia.RS_Security.UpdateAddressRequest) As SylaNia.RS_Security.UpdateAddressResponse
        
        ''' <summary>
        ''' Awaiting this Task yields the same UpdateAddressResponse that the blocking call returns.
        ''' The calling thread is not held while the reply is outstanding. A declared fault surfaces
        ''' as the Task's exception when it is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse")>  _
        Function UpdateAddressAsync(ByVal request As SylaNia.RS_Security.UpdateAddressRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAddressResponse)
        
        ''' <summary>
        ''' GetAddressByFundCode and the next operation are separate actions, although one name is a
        ''' prefix of the other. WCF compares the whole Action string, so a message for this
        ''' operation never reaches the AndPrincipal one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCode(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeRequest) As SylaNia.RS_Security.GetAddressByFundCodeResponse
        
        ''' <summary>
        ''' There is no CancellationToken parameter, so this signature offers no way to cancel an
        ''' in-flight call. The call ends when the reply arrives, or when the binding's send timeout
        ''' expires and the Task faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse")>  _
        Function GetAddressByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeResponse)
        
        ''' <summary>
        ''' GetAddressByFundCodeAndPrincipalRequest is a distinct type from the fund-code-only
        ''' request, so each operation's body is serialized against its own type. Its fault Action
        ''' ends in GetAddressByFundCodeAndPrincipalServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest) As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Sends the same wire message as the blocking partner. Both share one Action and WCF
        ''' treats them as one operation, so the service cannot tell which of the two the caller
        ''' used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse")>  _
        Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAddressByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' First of five Add...StockSecurityWizard operations, one for each of the prefixes Csh,
        ''' Bnd, Eqt, Pro and Der. The prefix selects both the operation and its request type. A
        ''' caller therefore picks the variant by method, not by a field inside one shared request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCshStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddCshStockSecurityWizardRequest) As SylaNia.RS_Security.AddCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Returns Task(Of AddCshStockSecurityWizardResponse), the same response type that the
        ''' blocking partner returns. Keeping the two return types alike keeps the pair consistent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse")>  _
        Function AddCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Bnd variant of the wizard add. Its Action, ReplyAction and fault Action differ from the
        ''' Csh ones only in the prefix. Copying a block to make a new variant means changing the
        ''' prefix in all three strings and in both type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBndStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddBndStockSecurityWizardRequest) As SylaNia.RS_Security.AddBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Pairs with AddBndStockSecurityWizard by name and Action. Renaming one of the two without
        ''' the other breaks that pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse")>  _
        Function AddBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Eqt variant. Like each synchronous operation here, it blocks until the reply whose
        ''' ReplyAction ends in AddEqtStockSecurityWizardResponse arrives. It throws instead if the
        ''' binding's timeout passes first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEqtStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest) As SylaNia.RS_Security.AddEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task-returning form of AddEqtStockSecurityWizard. A ServiceFault sent by the service
        ''' reaches the awaiting caller as FaultException(Of ServiceFault), through the fault
        ''' contract on the merged operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse")>  _
        Function AddEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Pro variant of the wizard add. Pro is the one prefix that has an Add operation but no
        ''' Dup operation. Its lookup by stock code is the differently named
        ''' GetaaProSecurityPdfByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddProStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddProStockSecurityWizardRequest) As SylaNia.RS_Security.AddProStockSecurityWizardResponse
        
        ''' <summary>
        ''' Async form of the Pro add. The method takes no argument besides the request, so
        ''' everything the service receives travels inside AddProStockSecurityWizardRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse")>  _
        Function AddProStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddProStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Der variant, the last of the five Add wizards. Its fault Action ends in
        ''' AddDerStockSecurityWizardServiceFaultFault, built as the request Action plus
        ''' ServiceFault plus Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddDerStockSecurityWizard(ByVal request As SylaNia.RS_Security.AddDerStockSecurityWizardRequest) As SylaNia.RS_Security.AddDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Shares AddDerStockSecurityWizard's Action and ReplyAction exactly. Any edit to those
        ''' strings has to be made on both declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse")>  _
        Function AddDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' First of four Dup...StockSecurityWizard operations, covering Csh, Bnd, Eqt and Der. Each
        ''' takes its own request type, separate from the matching Add request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupCshStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupCshStockSecurityWizardRequest) As SylaNia.RS_Security.DupCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Async form of the Csh Dup. Awaiting it yields DupCshStockSecurityWizardResponse without
        ''' blocking the caller's thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse")>  _
        Function DupCshStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Bnd Dup. It declares the same fault type, name and namespace as every other operation
        ''' here, so one catch for FaultException(Of ServiceFault) covers failures from any of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupBndStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupBndStockSecurityWizardRequest) As SylaNia.RS_Security.DupBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task-based Dup for Bnd. It carries only OperationContract, and the serializer choice
        ''' comes from its synchronous partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse")>  _
        Function DupBndStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Eqt Dup. Its Action differs from AddEqtStockSecurityWizard's only in the leading verb,
        ''' and WCF keeps the two apart by the full string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupEqtStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest) As SylaNia.RS_Security.DupEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Async Dup for Eqt. A reply with a ReplyAction other than the one ending in
        ''' DupEqtStockSecurityWizardResponse does not complete this Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse")>  _
        Function DupEqtStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Der Dup, the last of the four Dup operations. The fault Action follows the same recipe
        ''' and ends in DupDerStockSecurityWizardServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupDerStockSecurityWizard(ByVal request As SylaNia.RS_Security.DupDerStockSecurityWizardRequest) As SylaNia.RS_Security.DupDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task-returning partner of DupDerStockSecurityWizard. Awaiting it produces
        ''' DupDerStockSecurityWizardResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse")>  _
        Function DupDerStockSecurityWizardAsync(ByVal request As SylaNia.RS_Security.DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' First of four Get...SecurityByStockCode operations, in the order Bnd, Csh, Eqt, Der. For
        ''' Pro, the matching lookup is GetaaProSecurityPdfByStockCode, further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest) As SylaNia.RS_Security.GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Async Bnd lookup. There is no cancellation parameter, so a slow reply is bounded only by
        ''' the binding's timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse")>  _
        Function GetBndSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBndSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Csh lookup by stock code. Its request and response types are separate from the Bnd ones,
        ''' so the two operations can carry different fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest) As SylaNia.RS_Security.GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task form of the Csh lookup. It sends the same message as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse")>  _
        Function GetCshSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetCshSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Eqt lookup by stock code. The fault Action ends in
        ''' GetEqtSecurityByStockCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest) As SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Async Eqt lookup. Its failures are observed where the returned Task is awaited, not
        ''' where the method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse")>  _
        Function GetEqtSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetEqtSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Der lookup by stock code, the last of the four prefixed lookups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest) As SylaNia.RS_Security.GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task-based Der lookup, merged with its blocking partner through the shared name stem and
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse")>  _
        Function GetDerSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetDerSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' The Pro lookup by stock code. The lower-case aa and the word Pdf are part of the Action
        ''' string, and WCF matches Actions case-sensitively. The name has to stay exactly as
        ''' written on both client and service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaProSecurityPdfByStockCode(ByVal request As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest) As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse
        
        ''' <summary>
        ''' Async form of GetaaProSecurityPdfByStockCode. Its Action keeps the same spelling and
        ''' casing as its partner's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse")>  _
        Function GetaaProSecurityPdfByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetaaProSecurityPdfByStockCodeResponse)
        
        ''' <summary>
        ''' First of the strategy operations. It is the only one with a plain Strategy update. The
        ''' stock-level update is the separate UpdateStrategyStockSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategy(ByVal request As SylaNia.RS_Security.UpdateStrategyRequest) As SylaNia.RS_Security.UpdateStrategyResponse
        
        ''' <summary>
        ''' Task-returning UpdateStrategy. Awaiting it yields UpdateStrategyResponse once the
        ''' service replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse")>  _
        Function UpdateStrategyAsync(ByVal request As SylaNia.RS_Security.UpdateStrategyRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyResponse)
        
        ''' <summary>
        ''' GetStrategySdf takes its own request type. Sdf is written with a capital S and
        ''' lower-case df here, and that casing is part of the Action that is matched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategySdfServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategySdf(ByVal request As SylaNia.RS_Security.GetStrategySdfRequest) As SylaNia.RS_Security.GetStrategySdfResponse
        
        ''' <summary>
        ''' Async GetStrategySdf. It shares the Action string with its partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse")>  _
        Function GetStrategySdfAsync(ByVal request As SylaNia.RS_Security.GetStrategySdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategySdfResponse)
        
        ''' <summary>
        ''' Strategy lookup by code. Its request type GetStrategyByCodeRequest is distinct from
        ''' GetStrategySdfRequest, so the two lookups cannot be swapped by passing one request to
        ''' the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyByCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyByCode(ByVal request As SylaNia.RS_Security.GetStrategyByCodeRequest) As SylaNia.RS_Security.GetStrategyByCodeResponse
        
        ''' <summary>
        ''' Task form of GetStrategyByCode. The fault contract from its partner applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse")>  _
        Function GetStrategyByCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyByCodeResponse)
        
        ''' <summary>
        ''' Stock-level strategy update. Its fault Action ends in
        ''' UpdateStrategyStockSdfServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategyStockSdf(ByVal request As SylaNia.RS_Security.UpdateStrategyStockSdfRequest) As SylaNia.RS_Security.UpdateStrategyStockSdfResponse
        
        ''' <summary>
        ''' Async UpdateStrategyStockSdf. It produces the same wire message as the blocking partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse")>  _
        Function UpdateStrategyStockSdfAsync(ByVal request As SylaNia.RS_Security.UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateStrategyStockSdfResponse)
        
        ''' <summary>
        ''' Read counterpart by name to UpdateStrategyStockSdf. Each has its own request and
        ''' response types, so nothing in the contract ties what one returns to what the other
        ''' accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockSdf(ByVal request As SylaNia.RS_Security.GetStrategyStockSdfRequest) As SylaNia.RS_Security.GetStrategyStockSdfResponse
        
        ''' <summary>
        ''' Task-returning GetStrategyStockSdf, paired with its partner by the Async suffix and
        ''' matching Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse")>  _
        Function GetStrategyStockSdfAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockSdfResponse)
        
        ''' <summary>
        ''' First of three GetStrategyStockByStrategyCode operations. The other two add StockCode or
        ''' Exchange to the name. Because WCF compares Actions in full, each reaches only its own
        ''' service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCode(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse
        
        ''' <summary>
        ''' Async form of the plain strategy-code lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeResponse)
        
        ''' <summary>
        ''' Strategy-code lookup with StockCode appended. Its Action is a longer string that starts
        ''' with the previous operation's Action, yet it is fully separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeStockCode(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetStrategyStockByStrategyCodeStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeStockCodeResponse)
        
        ''' <summary>
        ''' Strategy-code lookup with Exchange appended. It is the third of the trio and has its own
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeExchange(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest) As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse
        
        ''' <summary>
        ''' Async GetStrategyStockByStrategyCodeExchange. Awaiting it yields the Exchange response
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse")>  _
        Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyStockByStrategyCodeExchangeResponse)
        
        ''' <summary>
        ''' GetStrategyPercentage, the last strategy operation. Its fault Action ends in
        ''' GetStrategyPercentageServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentageServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyPercentage(ByVal request As SylaNia.RS_Security.GetStrategyPercentageRequest) As SylaNia.RS_Security.GetStrategyPercentageResponse
        
        ''' <summary>
        ''' Task-returning GetStrategyPercentage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse")>  _
        Function GetStrategyPercentageAsync(ByVal request As SylaNia.RS_Security.GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetStrategyPercentageResponse)
        
        ''' <summary>
        ''' First of the fund operations. ShadowFlag in the name is only a selector for this
        ''' operation; how the flag is carried is set by GetFundByShadowFlagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByShadowFlag(ByVal request As SylaNia.RS_Security.GetFundByShadowFlagRequest) As SylaNia.RS_Security.GetFundByShadowFlagResponse
        
        ''' <summary>
        ''' Async GetFundByShadowFlag. It carries no cancellation parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse")>  _
        Function GetFundByShadowFlagAsync(ByVal request As SylaNia.RS_Security.GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByShadowFlagResponse)
        
        ''' <summary>
        ''' GetFundListLookUp is one of five LookUp operations, the others being GetFundLookUp,
        ''' GetSecurityLookUp, GetSecurityLookUpByProductType and GetFundGroupLookUp. Each has its
        ''' own Action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundListLookUpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundListLookUp(ByVal request As SylaNia.RS_Security.GetFundListLookUpRequest) As SylaNia.RS_Security.GetFundListLookUpResponse
        
        ''' <summary>
        ''' Task form of GetFundListLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse")>  _
        Function GetFundListLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundListLookUpResponse)
        
        ''' <summary>
        ''' Fund lookup by code. It is distinct from GetFundByFundPrefix and GetFundByFundGroup,
        ''' each with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByCode(ByVal request As SylaNia.RS_Security.GetFundByCodeRequest) As SylaNia.RS_Security.GetFundByCodeResponse
        
        ''' <summary>
        ''' Async GetFundByCode. It shares the Action with its partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse")>  _
        Function GetFundByCodeAsync(ByVal request As SylaNia.RS_Security.GetFundByCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByCodeResponse)
        
        ''' <summary>
        ''' GetFundByFundPrefix. Its Action ends in GetFundByFundPrefix, and the fault Action ends
        ''' in GetFundByFundPrefixServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundPrefix(ByVal request As SylaNia.RS_Security.GetFundByFundPrefixRequest) As SylaNia.RS_Security.GetFundByFundPrefixResponse
        
        ''' <summary>
        ''' Task-returning GetFundByFundPrefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse")>  _
        Function GetFundByFundPrefixAsync(ByVal request As SylaNia.RS_Security.GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundPrefixResponse)
        
        ''' <summary>
        ''' UpdateFund, the fund-level write operation. Fund group and report group writes use their
        ''' own operations further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFund(ByVal request As SylaNia.RS_Security.UpdateFundRequest) As SylaNia.RS_Security.UpdateFundResponse
        
        ''' <summary>
        ''' Async UpdateFund. Its outcome, success or fault, is known only once the Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse")>  _
        Function UpdateFundAsync(ByVal request As SylaNia.RS_Security.UpdateFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundResponse)
        
        ''' <summary>
        ''' GetFundLookUp differs from GetFundListLookUp by the word List. The two are entirely
        ''' separate actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundLookUpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLookUp(ByVal request As SylaNia.RS_Security.GetFundLookUpRequest) As SylaNia.RS_Security.GetFundLookUpResponse
        
        ''' <summary>
        ''' Task form of GetFundLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse")>  _
        Function GetFundLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundLookUpResponse)
        
        ''' <summary>
        ''' GetAllFundList is sent with a GetAllFundListRequest object even though its name suggests
        ''' no filter, because every operation here takes exactly one request argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAllFundListServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFundList(ByVal request As SylaNia.RS_Security.GetAllFundListRequest) As SylaNia.RS_Security.GetAllFundListResponse
        
        ''' <summary>
        ''' Async GetAllFundList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse")>  _
        Function GetAllFundListAsync(ByVal request As SylaNia.RS_Security.GetAllFundListRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAllFundListResponse)
        
        ''' <summary>
        ''' DupFund, the fund counterpart to the Dup...StockSecurityWizard operations, with its own
        ''' request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupFundServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupFund(ByVal request As SylaNia.RS_Security.DupFundRequest) As SylaNia.RS_Security.DupFundResponse
        
        ''' <summary>
        ''' Task-returning DupFund.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse")>  _
        Function DupFundAsync(ByVal request As SylaNia.RS_Security.DupFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DupFundResponse)
        
        ''' <summary>
        ''' Report group lookup by fund code. Its Action ends in GetFundRptGrpByFundCode and is
        ''' separate from the plain GetFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrpByFundCode(ByVal request As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest) As SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse
        
        ''' <summary>
        ''' Async GetFundRptGrpByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse")>  _
        Function GetFundRptGrpByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpByFundCodeResponse)
        
        ''' <summary>
        ''' Plain report group read. Its fault Action ends in GetFundRptGrpServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrp(ByVal request As SylaNia.RS_Security.GetFundRptGrpRequest) As SylaNia.RS_Security.GetFundRptGrpResponse
        
        ''' <summary>
        ''' Task form of GetFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse")>  _
        Function GetFundRptGrpAsync(ByVal request As SylaNia.RS_Security.GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundRptGrpResponse)
        
        ''' <summary>
        ''' AddFundRptGrp, one of two report group writes. The other is DelFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddFundRptGrpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundRptGrp(ByVal request As SylaNia.RS_Security.AddFundRptGrpRequest) As SylaNia.RS_Security.AddFundRptGrpResponse
        
        ''' <summary>
        ''' Async AddFundRptGrp. The calling thread is not blocked while the add is in flight.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse")>  _
        Function AddFundRptGrpAsync(ByVal request As SylaNia.RS_Security.AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddFundRptGrpResponse)
        
        ''' <summary>
        ''' The verb here is Del, not Delete, while DeleteImpRatio further down uses the full word.
        ''' Each Action must be spelled exactly as the service declares it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DelFundRptGrpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelFundRptGrp(ByVal request As SylaNia.RS_Security.DelFundRptGrpRequest) As SylaNia.RS_Security.DelFundRptGrpResponse
        
        ''' <summary>
        ''' Task-returning DelFundRptGrp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse")>  _
        Function DelFundRptGrpAsync(ByVal request As SylaNia.RS_Security.DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DelFundRptGrpResponse)
        
        ''' <summary>
        ''' Fund lookup by fund group. It is kept apart from the GetFundGroup operations, which use
        ''' FundGroup as the name's subject rather than its key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroupServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundGroup(ByVal request As SylaNia.RS_Security.GetFundByFundGroupRequest) As SylaNia.RS_Security.GetFundByFundGroupResponse
        
        ''' <summary>
        ''' Async GetFundByFundGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse")>  _
        Function GetFundByFundGroupAsync(ByVal request As SylaNia.RS_Security.GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundByFundGroupResponse)
        
        ''' <summary>
        ''' UpdateFundGroup. Its fault Action ends in UpdateFundGroupServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundGroupServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundGroup(ByVal request As SylaNia.RS_Security.UpdateFundGroupRequest) As SylaNia.RS_Security.UpdateFundGroupResponse
        
        ''' <summary>
        ''' Task form of UpdateFundGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse")>  _
        Function UpdateFundGroupAsync(ByVal request As SylaNia.RS_Security.UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateFundGroupResponse)
        
        ''' <summary>
        ''' AddGeneralSecurity, an add operation without the per-prefix wizard split. It has a
        ''' single request type, AddGeneralSecurityRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurityServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralSecurity(ByVal request As SylaNia.RS_Security.AddGeneralSecurityRequest) As SylaNia.RS_Security.AddGeneralSecurityResponse
        
        ''' <summary>
        ''' Async AddGeneralSecurity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse")>  _
        Function AddGeneralSecurityAsync(ByVal request As SylaNia.RS_Security.AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.AddGeneralSecurityResponse)
        
        ''' <summary>
        ''' The Action ends in GetSecuritysByProductType with that exact spelling. Changing the
        ''' spelling on the client alone would leave messages that the service does not recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecuritysByProductType(ByVal request As SylaNia.RS_Security.GetSecuritysByProductTypeRequest) As SylaNia.RS_Security.GetSecuritysByProductTypeResponse
        
        ''' <summary>
        ''' Task-returning GetSecuritysByProductType. It keeps the same spelling as its partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse")>  _
        Function GetSecuritysByProductTypeAsync(ByVal request As SylaNia.RS_Security.GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecuritysByProductTypeResponse)
        
        ''' <summary>
        ''' Unprefixed lookup by stock code, separate from the four prefixed
        ''' Get...SecurityByStockCode operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByStockCode(ByVal request As SylaNia.RS_Security.GetSecurityByStockCodeRequest) As SylaNia.RS_Security.GetSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Async GetSecurityByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse")>  _
        Function GetSecurityByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' GetProductTypeByStockCode takes a stock-code-keyed request like several lookups above,
        ''' but it returns its own response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductTypeByStockCode(ByVal request As SylaNia.RS_Security.GetProductTypeByStockCodeRequest) As SylaNia.RS_Security.GetProductTypeByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetProductTypeByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse")>  _
        Function GetProductTypeByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetProductTypeByStockCodeResponse)
        
        ''' <summary>
        ''' GetSecurityLookUp. Its fault Action ends in GetSecurityLookUpServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUp(ByVal request As SylaNia.RS_Security.GetSecurityLookUpRequest) As SylaNia.RS_Security.GetSecurityLookUpResponse
        
        ''' <summary>
        ''' Async GetSecurityLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse")>  _
        Function GetSecurityLookUpAsync(ByVal request As SylaNia.RS_Security.GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpResponse)
        
        ''' <summary>
        ''' LookUp variant keyed by product type, the second operation whose name ends in
        ''' ByProductType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUpByProductType(ByVal request As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest) As SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse
        
        ''' <summary>
        ''' Task-returning GetSecurityLookUpByProductType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse")>  _
        Function GetSecurityLookUpByProductTypeAsync(ByVal request As SylaNia.RS_Security.GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityLookUpByProductTypeResponse)
        
        ''' <summary>
        ''' The only operation whose Action contains digits. The 99 is part of the matched string
        ''' and of both type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99ServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByInactive99(ByVal request As SylaNia.RS_Security.GetSecurityByInactive99Request) As SylaNia.RS_Security.GetSecurityByInactive99Response
        
        ''' <summary>
        ''' Async GetSecurityByInactive99. The Async suffix follows the digits, and that is how WCF
        ''' pairs it with its partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response")>  _
        Function GetSecurityByInactive99Async(ByVal request As SylaNia.RS_Security.GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetSecurityByInactive99Response)
        
        ''' <summary>
        ''' GetValuationMethod. Its request and response types are both named after it, as with
        ''' every operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetValuationMethodServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuationMethod(ByVal request As SylaNia.RS_Security.GetValuationMethodRequest) As SylaNia.RS_Security.GetValuationMethodResponse
        
        ''' <summary>
        ''' Task form of GetValuationMethod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse")>  _
        Function GetValuationMethodAsync(ByVal request As SylaNia.RS_Security.GetValuationMethodRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetValuationMethodResponse)
        
        ''' <summary>
        ''' GetBoAAAUPricingField. The mixed-case run is part of the Action and must match the
        ''' service character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingField(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest) As SylaNia.RS_Security.GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' Async GetBoAAAUPricingField.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse")>  _
        Function GetBoAAAUPricingFieldAsync(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldResponse)
        
        ''' <summary>
        ''' Same stem as the previous operation with ByGroupID appended, as its own Action. The
        ''' fault Action ends in GetBoAAAUPricingFieldByGroupIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingFieldByGroupID(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest) As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse
        
        ''' <summary>
        ''' Task-returning GetBoAAAUPricingFieldByGroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse")>  _
        Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetBoAAAUPricingFieldByGroupIDResponse)
        
        ''' <summary>
        ''' GetFundType takes a single request object, like the rest, and its fault comes back as
        ''' the shared ServiceFault type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundTypeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundType(ByVal request As SylaNia.RS_Security.GetFundTypeRequest) As SylaNia.RS_Security.GetFundTypeResponse
        
        ''' <summary>
        ''' Async GetFundType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse")>  _
        Function GetFundTypeAsync(ByVal request As SylaNia.RS_Security.GetFundTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundTypeResponse)
        
        ''' <summary>
        ''' First of four GetFundGroup operations. The others add LookUp, ByFundGrpType or
        ''' ByDARUserID to the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroup(ByVal request As SylaNia.RS_Security.GetFundGroupRequest) As SylaNia.RS_Security.GetFundGroupResponse
        
        ''' <summary>
        ''' Task form of GetFundGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse")>  _
        Function GetFundGroupAsync(ByVal request As SylaNia.RS_Security.GetFundGroupRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupResponse)
        
        ''' <summary>
        ''' GetFundGroupLookUp, the fund group member of the LookUp set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupLookUp(ByVal request As SylaNia.RS_Security.GetFundGroupLookUpRequest) As SylaNia.RS_Security.GetFundGroupLookUpResponse
        
        ''' <summary>
        ''' Async GetFundGroupLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse")>  _
        Function GetFundGroupLookUpAsync(ByVal request As SylaNia.RS_Security.GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupLookUpResponse)
        
        ''' <summary>
        ''' Fund group lookup by FundGrpType. Grp is abbreviated here, while the other GetFundGroup
        ''' operations spell Group out, and both forms are part of exact Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByFundGrpType(ByVal request As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest) As SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse
        
        ''' <summary>
        ''' Task-returning GetFundGroupByFundGrpType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse")>  _
        Function GetFundGroupByFundGrpTypeAsync(ByVal request As SylaNia.RS_Security.GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByFundGrpTypeResponse)
        
        ''' <summary>
        ''' Fund group lookup keyed as ByDARUserID. Its request type is
        ''' GetFundGroupByDARUserIDRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByDARUserID(ByVal request As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest) As SylaNia.RS_Security.GetFundGroupByDARUserIDResponse
        
        ''' <summary>
        ''' Async GetFundGroupByDARUserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse")>  _
        Function GetFundGroupByDARUserIDAsync(ByVal request As SylaNia.RS_Security.GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetFundGroupByDARUserIDResponse)
        
        ''' <summary>
        ''' UpdateaaAAAFundGrpSdf. The lower-case aa directly after Update is part of the Action,
        ''' and WCF will not match a differently cased name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaAAAFundGrpSdf(ByVal request As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest) As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse
        
        ''' <summary>
        ''' Task form of UpdateaaAAAFundGrpSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse")>  _
        Function UpdateaaAAAFundGrpSdfAsync(ByVal request As SylaNia.RS_Security.UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateaaAAAFundGrpSdfResponse)
        
        ''' <summary>
        ''' First of four GetTbl_ operations, the only Actions containing an underscore. SDF is
        ''' upper case here, unlike the Sdf used in other operation names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDF(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest) As SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse
        
        ''' <summary>
        ''' Async GetTbl_aaAAAFundSDF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse")>  _
        Function GetTbl_aaAAAFundSDFAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFResponse)
        
        ''' <summary>
        ''' Fund-code form of GetTbl_aaAAAFundSDF, with a separate Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDFByFundCode(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest) As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse
        
        ''' <summary>
        ''' Task-returning GetTbl_aaAAAFundSDFByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse")>  _
        Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAAFundSDFByFundCodeResponse)
        
        ''' <summary>
        ''' GetTbl_aaAAASecuritySDF. Its fault Action ends in
        ''' GetTbl_aaAAASecuritySDFServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDF(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest) As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse
        
        ''' <summary>
        ''' Async GetTbl_aaAAASecuritySDF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse")>  _
        Function GetTbl_aaAAASecuritySDFAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFResponse)
        
        ''' <summary>
        ''' Stock-code form of GetTbl_aaAAASecuritySDF, the last of the four underscore operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDFByStockCode(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest) As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse
        
        ''' <summary>
        ''' Task form of GetTbl_aaAAASecuritySDFByStockCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse")>  _
        Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTbl_aaAAASecuritySDFByStockCodeResponse)
        
        ''' <summary>
        ''' First of four ImpRatio operations: two reads, GetImpRatioByFund and
        ''' GetImpRatioByFundStock, then UpdImpRatio and DeleteImpRatio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFund(ByVal request As SylaNia.RS_Security.GetImpRatioByFundRequest) As SylaNia.RS_Security.GetImpRatioByFundResponse
        
        ''' <summary>
        ''' Async GetImpRatioByFund.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse")>  _
        Function GetImpRatioByFundAsync(ByVal request As SylaNia.RS_Security.GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundResponse)
        
        ''' <summary>
        ''' GetImpRatioByFundStock extends the previous name with Stock and is matched as its own
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFundStock(ByVal request As SylaNia.RS_Security.GetImpRatioByFundStockRequest) As SylaNia.RS_Security.GetImpRatioByFundStockResponse
        
        ''' <summary>
        ''' Task-returning GetImpRatioByFundStock.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse")>  _
        Function GetImpRatioByFundStockAsync(ByVal request As SylaNia.RS_Security.GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetImpRatioByFundStockResponse)
        
        ''' <summary>
        ''' The verb is abbreviated to Upd here, so the Action ends in UpdImpRatio, not
        ''' UpdateImpRatio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdImpRatioServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdImpRatio(ByVal request As SylaNia.RS_Security.UpdImpRatioRequest) As SylaNia.RS_Security.UpdImpRatioResponse
        
        ''' <summary>
        ''' Async UpdImpRatio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse")>  _
        Function UpdImpRatioAsync(ByVal request As SylaNia.RS_Security.UpdImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdImpRatioResponse)
        
        ''' <summary>
        ''' DeleteImpRatio. Its fault Action ends in DeleteImpRatioServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteImpRatioServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteImpRatio(ByVal request As SylaNia.RS_Security.DeleteImpRatioRequest) As SylaNia.RS_Security.DeleteImpRatioResponse
        
        ''' <summary>
        ''' Task form of DeleteImpRatio. Completion of the Task means the service replied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse")>  _
        Function DeleteImpRatioAsync(ByVal request As SylaNia.RS_Security.DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.DeleteImpRatioResponse)
        
        ''' <summary>
        ''' First of the Amla operations. Each record family below, whether plain Amla, Principal,
        ''' Tagging, ControlPerson or TaxPayer, has an Update operation paired with one or more Get
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmla(ByVal request As SylaNia.RS_Security.UpdateAmlaRequest) As SylaNia.RS_Security.UpdateAmlaResponse
        
        ''' <summary>
        ''' Async UpdateAmla.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse")>  _
        Function UpdateAmlaAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaResponse)
        
        ''' <summary>
        ''' GetAmlaByFundCode, the read operation named for the plain Amla family.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaByFundCodeRequest) As SylaNia.RS_Security.GetAmlaByFundCodeResponse
        
        ''' <summary>
        ''' Task-returning GetAmlaByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse")>  _
        Function GetAmlaByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaByFundCodeResponse)
        
        ''' <summary>
        ''' UpdateTaxPayer has no Amla in its name. Its Action is distinct from UpdateAmlaTaxPayer
        ''' further down, so the two reach different service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayerServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTaxPayer(ByVal request As SylaNia.RS_Security.UpdateTaxPayerRequest) As SylaNia.RS_Security.UpdateTaxPayerResponse
        
        ''' <summary>
        ''' Async UpdateTaxPayer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse")>  _
        Function UpdateTaxPayerAsync(ByVal request As SylaNia.RS_Security.UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateTaxPayerResponse)
        
        ''' <summary>
        ''' TaxPayer lookup by client code. It is the only operation keyed as ByClientCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxPayerByClientCode(ByVal request As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest) As SylaNia.RS_Security.GetTaxPayerByClientCodeResponse
        
        ''' <summary>
        ''' Task form of GetTaxPayerByClientCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse")>  _
        Function GetTaxPayerByClientCodeAsync(ByVal request As SylaNia.RS_Security.GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetTaxPayerByClientCodeResponse)
        
        ''' <summary>
        ''' UpdateAmlaPrincipal. Its fault Action ends in UpdateAmlaPrincipalServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaPrincipal(ByVal request As SylaNia.RS_Security.UpdateAmlaPrincipalRequest) As SylaNia.RS_Security.UpdateAmlaPrincipalResponse
        
        ''' <summary>
        ''' Async UpdateAmlaPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse")>  _
        Function UpdateAmlaPrincipalAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaPrincipalResponse)
        
        ''' <summary>
        ''' Principal lookup by fund code. The next operation extends it with AndPrincipal under a
        ''' separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest) As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse
        
        ''' <summary>
        ''' Task-returning GetAmlaPrincipalByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse")>  _
        Function GetAmlaPrincipalByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeResponse)
        
        ''' <summary>
        ''' Fund-code-and-principal form of the Principal lookup, with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Async GetAmlaPrincipalByFundCodeAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse")>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' GetAmlaPrincipalSdf. Its request type is separate from the two ByFundCode Principal
        ''' requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalSdf(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest) As SylaNia.RS_Security.GetAmlaPrincipalSdfResponse
        
        ''' <summary>
        ''' Task form of GetAmlaPrincipalSdf.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse")>  _
        Function GetAmlaPrincipalSdfAsync(ByVal request As SylaNia.RS_Security.GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaPrincipalSdfResponse)
        
        ''' <summary>
        ''' UpdateAmlaTagging, the write operation for the Tagging family.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTagging(ByVal request As SylaNia.RS_Security.UpdateAmlaTaggingRequest) As SylaNia.RS_Security.UpdateAmlaTaggingResponse
        
        ''' <summary>
        ''' Async UpdateAmlaTagging.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse")>  _
        Function UpdateAmlaTaggingAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaggingResponse)
        
        ''' <summary>
        ''' Tagging lookup by fund code. Its fault Action ends in
        ''' GetAmlaTaggingByFundCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCode(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest) As SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' Task-returning GetAmlaTaggingByFundCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse")>  _
        Function GetAmlaTaggingByFundCodeAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeResponse)
        
        ''' <summary>
        ''' The Tagging lookup with the longest key in its name, and a separate Action from the
        ''' fund-code-only lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Async form of the three-part Tagging lookup. It shares the long Action string with its
        ''' partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse")>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' UpdateAmlaControlPerson, the ControlPerson family's write operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaControlPerson(ByVal request As SylaNia.RS_Security.UpdateAmlaControlPersonRequest) As SylaNia.RS_Security.UpdateAmlaControlPersonResponse
        
        ''' <summary>
        ''' Async UpdateAmlaControlPerson.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse")>  _
        Function UpdateAmlaControlPersonAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaControlPersonResponse)
        
        ''' <summary>
        ''' ControlPerson lookup by fund and principal. The next operation adds AndControlPerson
        ''' under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task form of GetAmlaControlPersonByFundAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' The Action strings are split across lines with the &amp; concatenation operator. VB
        ''' folds constant concatenation at compile time, so the attribute still receives one
        ''' constant, ending in GetAmlaControlPersonByFundAndPrincipalAndControlPerson. A space or
        ''' character added at the split point would change the string that WCF matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _
            "son", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _
            "sonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _
            "sonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' The same split Action and ReplyAction as the partner, joined into identical constants,
        ''' which keeps the two declarations paired.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _
            "son", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _
            "sonResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' UpdateAmlaTaxPayer, distinct from the earlier UpdateTaxPayer by the Amla in its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTaxPayer(ByVal request As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest) As SylaNia.RS_Security.UpdateAmlaTaxPayerResponse
        
        ''' <summary>
        ''' Async UpdateAmlaTaxPayer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse")>  _
        Function UpdateAmlaTaxPayerAsync(ByVal request As SylaNia.RS_Security.UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.UpdateAmlaTaxPayerResponse)
        
        ''' <summary>
        ''' TaxPayer lookup by fund and principal. Its fault Action ends in
        ''' GetAmlaTaxPayerByFundAndPrincipalServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task-returning GetAmlaTaxPayerByFundAndPrincipal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse")>  _
        Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' TaxPayer lookup by fund and control person. It is separate from
        ''' GetAmlaTaxPayerByControlPerson at the top of the interface, which has no fund key in its
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SylaNia.RS_Security.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonServiceFaultFault",  _
            Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest) As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse
        
        ''' <summary>
        ''' Async form of the last operation in the contract. Like every Async method here, it
        ''' carries only OperationContract and relies on its synchronous partner for fault and
        ''' serializer settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse")>  _
        Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_Security.GetAmlaTaxPayerByFundAndControlPersonResponse)
        
    End Interface
    
End Namespace
