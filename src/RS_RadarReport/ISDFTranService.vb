Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarReport.ISDFTranService")>  _
    Public Interface ISDFTranService
        
        ''' <summary>
        ''' Sends the request and blocks the calling thread until the reply or a fault arrives.
        ''' SupportFaults:=true makes the XmlSerializer handle the ServiceFault detail as well as
        ''' the messages, so ServiceFault must be a type the XmlSerializer can read. Worked example:
        ''' the fault Action is ".../GetAmlaTaxPayerByControlPerson" + "ServiceFault" (the fault
        ''' Name) + "Fault", giving ".../GetAmlaTaxPayerByControlPersonServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByControlPerson(ByVal request As GetAmlaTaxPayerByControlPersonRequest) As GetAmlaTaxPayerByControlPersonResponse
        
        ''' <summary>
        ''' This is the Task form of the operation above and takes the same request type. Its Action
        ''' and ReplyAction must stay identical to the blocking method's. WCF merges a method and
        ''' its Task-returning twin with the "Async" suffix into one operation, and it will not load
        ''' the contract if their values differ. The fault contract and serializer format are
        ''' declared only on the blocking twin, so removing that method would leave this one without
        ''' them. The signature takes no cancellation token. A pending call therefore ends only with
        ''' a reply, a fault, the binding's timeout, or closing or aborting the client. A server
        ''' fault surfaces when the returned task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse")>  _
        Function GetAmlaTaxPayerByControlPersonAsync(ByVal request As GetAmlaTaxPayerByControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByControlPersonResponse)
        
        ''' <summary>
        ''' The blocking and Task forms take the same request object. A request built for one can be
        ''' sent through the other without change, and both expect the reply tagged
        ''' ".../UpdateAddressResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAddressServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAddress(ByVal request As UpdateAddressRequest) As UpdateAddressResponse
        
        ''' <summary>
        ''' The name is the blocking method's name plus "Async", which is how WCF pairs the two into
        ''' one operation. If this method were renamed, the contract would hold two operations with
        ''' the same Action, and WCF would reject the contract when the client channel is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse")>  _
        Function UpdateAddressAsync(ByVal request As UpdateAddressRequest) As System.Threading.Tasks.Task(Of UpdateAddressResponse)
        
        ''' <summary>
        ''' Worked example of the ReplyAction rule used throughout: ".../GetAddressByFundCode" +
        ''' "Response" = ".../GetAddressByFundCodeResponse". The client matches a reply to this call
        ''' by that string, so the server's reply Action must equal it exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCode(ByVal request As GetAddressByFundCodeRequest) As GetAddressByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetAddressByFundCode. Calling it returns as soon as the request is handed
        ''' to the channel and does not block. The reply is read into a GetAddressByFundCodeResponse
        ''' when it arrives, through the format declared on the blocking twin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse")>  _
        Function GetAddressByFundCodeAsync(ByVal request As GetAddressByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAddressByFundCodeResponse)
        
        ''' <summary>
        ''' The fault detail must arrive as an element named "ServiceFault" in the ".../FendarenSvc"
        ''' namespace. Only then does WCF map it to the ServiceFault type. A fault whose detail does
        ''' not match reaches the caller as an untyped FaultException, without the ServiceFault
        ''' data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAddressByFundCodeAndPrincipal(ByVal request As GetAddressByFundCodeAndPrincipalRequest) As GetAddressByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Same Action and ReplyAction as GetAddressByFundCodeAndPrincipal, so both methods send
        ''' the same message on the wire. The server cannot tell which of the two the client used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse")>  _
        Function GetAddressByFundCodeAndPrincipalAsync(ByVal request As GetAddressByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAddressByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' Blocking call. The request type is used only by this pair of methods. Fault Action:
        ''' ".../AddCshStockSecurityWizard" + "ServiceFault" + "Fault" =
        ''' ".../AddCshStockSecurityWizardServiceFaultFault". It must match the Action the server
        ''' puts on the fault for the typed fault to be recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCshStockSecurityWizard(ByVal request As AddCshStockSecurityWizardRequest) As AddCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of AddCshStockSecurityWizard. It declares no fault contract of its own and
        ''' relies on the paired blocking method's fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse")>  _
        Function AddCshStockSecurityWizardAsync(ByVal request As AddCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Same shape as the other Add...StockSecurityWizard operations, but with its own request
        ''' and response types. These types cannot be swapped with those of the Csh, Eqt, Pro or Der
        ''' variants, even if their fields look alike, because each Action has its own message
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBndStockSecurityWizard(ByVal request As AddBndStockSecurityWizardRequest) As AddBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of AddBndStockSecurityWizard. The Action string here must match the blocking
        ''' twin's character for character, since WCF compares them exactly when it merges the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse")>  _
        Function AddBndStockSecurityWizardAsync(ByVal request As AddBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Fault Action worked example: ".../AddEqtStockSecurityWizard" + "ServiceFault" + "Fault"
        ''' = ".../AddEqtStockSecurityWizardServiceFaultFault". The blocking call throws when the
        ''' reply is a fault instead of a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEqtStockSecurityWizard(ByVal request As AddEqtStockSecurityWizardRequest) As AddEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of AddEqtStockSecurityWizard. Any timeout set on the binding applies to this
        ''' call as it does to the blocking form, because both travel as the same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse")>  _
        Function AddEqtStockSecurityWizardAsync(ByVal request As AddEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Blocking form of the "Pro" variant of the stock security wizard add. XmlSerializerFormat
        ''' sets the serializer for this whole operation, so the request and response types are read
        ''' and written by the XmlSerializer, not the DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddProStockSecurityWizard(ByVal request As AddProStockSecurityWizardRequest) As AddProStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of AddProStockSecurityWizard. It returns a Task(Of
        ''' AddProStockSecurityWizardResponse) and otherwise shares everything with the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse")>  _
        Function AddProStockSecurityWizardAsync(ByVal request As AddProStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddProStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Last of the five Add...StockSecurityWizard operations. ReplyAction worked example:
        ''' ".../AddDerStockSecurityWizard" + "Response" = ".../AddDerStockSecurityWizardResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddDerStockSecurityWizard(ByVal request As AddDerStockSecurityWizardRequest) As AddDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of AddDerStockSecurityWizard. Its Action must stay equal to the blocking
        ''' twin's, or the contract fails to load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse")>  _
        Function AddDerStockSecurityWizardAsync(ByVal request As AddDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of AddDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' First of the four Dup...StockSecurityWizard operations: Csh, Bnd, Eqt and Der, with no
        ''' "Pro" entry among them. Fault Action: ".../DupCshStockSecurityWizard" +
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupCshStockSecurityWizard(ByVal request As DupCshStockSecurityWizardRequest) As DupCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of DupCshStockSecurityWizard. It takes the same request object, so a caller
        ''' can switch between the blocking and the Task form without changing how the request is
        ''' built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse")>  _
        Function DupCshStockSecurityWizardAsync(ByVal request As DupCshStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupCshStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Blocking call with its own request and response types. These are distinct from
        ''' AddBndStockSecurityWizard's types even though the two operation names differ only in the
        ''' verb.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupBndStockSecurityWizard(ByVal request As DupBndStockSecurityWizardRequest) As DupBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of DupBndStockSecurityWizard. Its Action must match the blocking twin's
        ''' exactly, or WCF will not pair them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse")>  _
        Function DupBndStockSecurityWizardAsync(ByVal request As DupBndStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupBndStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Fault Action worked example: ".../DupEqtStockSecurityWizard" + "ServiceFault" + "Fault"
        ''' = ".../DupEqtStockSecurityWizardServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupEqtStockSecurityWizard(ByVal request As DupEqtStockSecurityWizardRequest) As DupEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of DupEqtStockSecurityWizard. It returns a Task(Of
        ''' DupEqtStockSecurityWizardResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse")>  _
        Function DupEqtStockSecurityWizardAsync(ByVal request As DupEqtStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupEqtStockSecurityWizardResponse)
        
        ''' <summary>
        ''' Blocking call. Its typed fault carries ServiceFault data and is raised to the caller
        ''' only when the fault detail matches the Name and Namespace given here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupDerStockSecurityWizard(ByVal request As DupDerStockSecurityWizardRequest) As DupDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Task twin of DupDerStockSecurityWizard. It shares the operation's Action, ReplyAction
        ''' and serializer settings with the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse")>  _
        Function DupDerStockSecurityWizardAsync(ByVal request As DupDerStockSecurityWizardRequest) As System.Threading.Tasks.Task(Of DupDerStockSecurityWizardResponse)
        
        ''' <summary>
        ''' First of four GetXxxSecurityByStockCode operations for Bnd, Csh, Eqt and Der. Each has
        ''' its own request type, so a request built for one cannot be sent to another. ReplyAction:
        ''' ".../GetBndSecurityByStockCode" + "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetBndSecurityByStockCode. It does not block the caller while the server
        ''' works.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse")>  _
        Function GetBndSecurityByStockCodeAsync(ByVal request As GetBndSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetBndSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Fault Action worked example: ".../GetCshSecurityByStockCode" + "ServiceFault" + "Fault"
        ''' = ".../GetCshSecurityByStockCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshSecurityByStockCode(ByVal request As GetCshSecurityByStockCodeRequest) As GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetCshSecurityByStockCode. It carries the same Action and ReplyAction as
        ''' the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse")>  _
        Function GetCshSecurityByStockCodeAsync(ByVal request As GetCshSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetCshSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. The server dispatches on ".../GetEqtSecurityByStockCode", so the "Eqt"
        ''' casing must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityByStockCode(ByVal request As GetEqtSecurityByStockCodeRequest) As GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetEqtSecurityByStockCode. Renaming it away from the "Async" suffix would
        ''' break the pairing and give the contract a duplicate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse")>  _
        Function GetEqtSecurityByStockCodeAsync(ByVal request As GetEqtSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetEqtSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Last of the four GetXxxSecurityByStockCode operations. Fault Action:
        ''' ".../GetDerSecurityByStockCode" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCode(ByVal request As GetDerSecurityByStockCodeRequest) As GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetDerSecurityByStockCode. It returns a Task(Of
        ''' GetDerSecurityByStockCodeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse")>  _
        Function GetDerSecurityByStockCodeAsync(ByVal request As GetDerSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetDerSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' The lower-case "aa" after "Get" is part of the Action string. Action URIs are compared
        ''' with case, so it must stay exactly as written in both this method and its Task twin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaProSecurityPdfByStockCode(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As GetaaProSecurityPdfByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetaaProSecurityPdfByStockCode. Its ReplyAction
        ''' ".../GetaaProSecurityPdfByStockCodeResponse" must match the blocking twin's, keeping the
        ''' same lower-case letters after "Get".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse")>  _
        Function GetaaProSecurityPdfByStockCodeAsync(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As System.Threading.Tasks.Task(Of GetaaProSecurityPdfByStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction worked example: ".../UpdateStrategy" + "Response" =
        ''' ".../UpdateStrategyResponse". A reply carrying any other Action is not matched to this
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategy(ByVal request As UpdateStrategyRequest) As UpdateStrategyResponse
        
        ''' <summary>
        ''' Task twin of UpdateStrategy. It uses the same UpdateStrategyRequest type as the blocking
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse")>  _
        Function UpdateStrategyAsync(ByVal request As UpdateStrategyRequest) As System.Threading.Tasks.Task(Of UpdateStrategyResponse)
        
        ''' <summary>
        ''' Uses the "Sdf" casing, which differs from the "SDF" in the GetTbl_... operations further
        ''' down. Fault Action: ".../GetStrategySdf" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategySdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategySdf(ByVal request As GetStrategySdfRequest) As GetStrategySdfResponse
        
        ''' <summary>
        ''' Task twin of GetStrategySdf. It shares the operation's Action and the fault contract
        ''' declared on the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategySdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategySdfResponse")>  _
        Function GetStrategySdfAsync(ByVal request As GetStrategySdfRequest) As System.Threading.Tasks.Task(Of GetStrategySdfResponse)
        
        ''' <summary>
        ''' Blocking call with its own request and response types. Fault Action worked example:
        ''' ".../GetStrategyByCode" + "ServiceFault" + "Fault" =
        ''' ".../GetStrategyByCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyByCode(ByVal request As GetStrategyByCodeRequest) As GetStrategyByCodeResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyByCode. It returns a Task(Of GetStrategyByCodeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse")>  _
        Function GetStrategyByCodeAsync(ByVal request As GetStrategyByCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyByCodeResponse)
        
        ''' <summary>
        ''' Blocking call. Its name shares the prefix "UpdateStrategy" with UpdateStrategy, but it
        ''' is a separate Action with separate message types. The server matches the full Action
        ''' string, not a prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStrategyStockSdf(ByVal request As UpdateStrategyStockSdfRequest) As UpdateStrategyStockSdfResponse
        
        ''' <summary>
        ''' Task twin of UpdateStrategyStockSdf. Its Action must equal the blocking twin's exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockSdfResponse")>  _
        Function UpdateStrategyStockSdfAsync(ByVal request As UpdateStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of UpdateStrategyStockSdfResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetStrategyStockSdf" + "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockSdf(ByVal request As GetStrategyStockSdfRequest) As GetStrategyStockSdfResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyStockSdf. It does not block the calling thread while waiting for
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockSdfResponse")>  _
        Function GetStrategyStockSdfAsync(ByVal request As GetStrategyStockSdfRequest) As System.Threading.Tasks.Task(Of GetStrategyStockSdfResponse)
        
        ''' <summary>
        ''' First of three GetStrategyStockByStrategyCode... operations. The other two add
        ''' "StockCode" or "Exchange" to the name, and each has its own Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCode(ByVal request As GetStrategyStockByStrategyCodeRequest) As GetStrategyStockByStrategyCodeResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyStockByStrategyCode. Its Action string does not end in
        ''' "StockCode" or "Exchange", which keeps it distinct from the two longer neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeAsync(ByVal request As GetStrategyStockByStrategyCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeResponse)
        
        ''' <summary>
        ''' Fault Action worked example: ".../GetStrategyStockByStrategyCodeStockCode" +
        ''' "ServiceFault" + "Fault" =
        ''' ".../GetStrategyStockByStrategyCodeStockCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeStockCode(ByVal request As GetStrategyStockByStrategyCodeStockCodeRequest) As GetStrategyStockByStrategyCodeStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyStockByStrategyCodeStockCode. It takes the same request type as
        ''' the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse")>  _
        Function GetStrategyStockByStrategyCodeStockCodeAsync(ByVal request As GetStrategyStockByStrategyCodeStockCodeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetStrategyStockByStrategyCodeExchange" + "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyStockByStrategyCodeExchange(ByVal request As GetStrategyStockByStrategyCodeExchangeRequest) As GetStrategyStockByStrategyCodeExchangeResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyStockByStrategyCodeExchange. It returns a Task(Of
        ''' GetStrategyStockByStrategyCodeExchangeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse")>  _
        Function GetStrategyStockByStrategyCodeExchangeAsync(ByVal request As GetStrategyStockByStrategyCodeExchangeRequest) As System.Threading.Tasks.Task(Of GetStrategyStockByStrategyCodeExchangeResponse)
        
        ''' <summary>
        ''' Blocking call. The XmlSerializer reads GetStrategyPercentageResponse, so the response
        ''' type's element names must match what the server writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStrategyPercentage(ByVal request As GetStrategyPercentageRequest) As GetStrategyPercentageResponse
        
        ''' <summary>
        ''' Task twin of GetStrategyPercentage. It carries the same Action and ReplyAction as the
        ''' blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse")>  _
        Function GetStrategyPercentageAsync(ByVal request As GetStrategyPercentageRequest) As System.Threading.Tasks.Task(Of GetStrategyPercentageResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetFundByShadowFlag" + "ServiceFault" +
        ''' "Fault" = ".../GetFundByShadowFlagServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByShadowFlag(ByVal request As GetFundByShadowFlagRequest) As GetFundByShadowFlagResponse
        
        ''' <summary>
        ''' Task twin of GetFundByShadowFlag. Its Action must stay identical to the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse")>  _
        Function GetFundByShadowFlagAsync(ByVal request As GetFundByShadowFlagRequest) As System.Threading.Tasks.Task(Of GetFundByShadowFlagResponse)
        
        ''' <summary>
        ''' Blocking call. Its name differs from GetFundLookUp only by "List", but the two are
        ''' separate Actions with separate request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundListLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundListLookUp(ByVal request As GetFundListLookUpRequest) As GetFundListLookUpResponse
        
        ''' <summary>
        ''' Task twin of GetFundListLookUp. It does not block the calling thread while the server
        ''' works.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse")>  _
        Function GetFundListLookUpAsync(ByVal request As GetFundListLookUpRequest) As System.Threading.Tasks.Task(Of GetFundListLookUpResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction worked example: ".../GetFundByCode" + "Response" =
        ''' ".../GetFundByCodeResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByCode(ByVal request As GetFundByCodeRequest) As GetFundByCodeResponse
        
        ''' <summary>
        ''' Task twin of GetFundByCode. It returns a Task(Of GetFundByCodeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse")>  _
        Function GetFundByCodeAsync(ByVal request As GetFundByCodeRequest) As System.Threading.Tasks.Task(Of GetFundByCodeResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action: ".../GetFundByFundPrefix" + "ServiceFaultFault". A fault
        ''' with that Action and a matching detail element reaches the caller as a typed
        ''' ServiceFault fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundPrefix(ByVal request As GetFundByFundPrefixRequest) As GetFundByFundPrefixResponse
        
        ''' <summary>
        ''' Task twin of GetFundByFundPrefix. It shares the same request type and Action as the
        ''' blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse")>  _
        Function GetFundByFundPrefixAsync(ByVal request As GetFundByFundPrefixRequest) As System.Threading.Tasks.Task(Of GetFundByFundPrefixResponse)
        
        ''' <summary>
        ''' Blocking call. Its typed fault uses the same Name "ServiceFault" and the same
        ''' ".../FendarenSvc" namespace as the other operations, so a single ServiceFault type
        ''' covers them all on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFund(ByVal request As UpdateFundRequest) As UpdateFundResponse
        
        ''' <summary>
        ''' Task twin of UpdateFund. Its Action ".../UpdateFund" must match the blocking twin's
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse")>  _
        Function UpdateFundAsync(ByVal request As UpdateFundRequest) As System.Threading.Tasks.Task(Of UpdateFundResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetFundLookUp" + "Response". It is kept apart from
        ''' GetFundListLookUp and GetFundGroupLookUp by their full Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLookUp(ByVal request As GetFundLookUpRequest) As GetFundLookUpResponse
        
        ''' <summary>
        ''' Task twin of GetFundLookUp. It returns a Task(Of GetFundLookUpResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse")>  _
        Function GetFundLookUpAsync(ByVal request As GetFundLookUpRequest) As System.Threading.Tasks.Task(Of GetFundLookUpResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetAllFundList" + "ServiceFault" +
        ''' "Fault" = ".../GetAllFundListServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAllFundListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllFundList(ByVal request As GetAllFundListRequest) As GetAllFundListResponse
        
        ''' <summary>
        ''' Task twin of GetAllFundList. It does not block the caller while waiting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse")>  _
        Function GetAllFundListAsync(ByVal request As GetAllFundListRequest) As System.Threading.Tasks.Task(Of GetAllFundListResponse)
        
        ''' <summary>
        ''' Blocking call. It is the only "Dup" operation here with no "StockSecurityWizard" suffix,
        ''' and it has its own DupFundRequest and DupFundResponse types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DupFund(ByVal request As DupFundRequest) As DupFundResponse
        
        ''' <summary>
        ''' Task twin of DupFund. Its Action must equal the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse")>  _
        Function DupFundAsync(ByVal request As DupFundRequest) As System.Threading.Tasks.Task(Of DupFundResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetFundRptGrpByFundCode" + "Response". Its Action
        ''' extends GetFundRptGrp's Action but is matched as a separate string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrpByFundCode(ByVal request As GetFundRptGrpByFundCodeRequest) As GetFundRptGrpByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetFundRptGrpByFundCode. It takes the same request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse")>  _
        Function GetFundRptGrpByFundCodeAsync(ByVal request As GetFundRptGrpByFundCodeRequest) As System.Threading.Tasks.Task(Of GetFundRptGrpByFundCodeResponse)
        
        ''' <summary>
        ''' Blocking call with its own GetFundRptGrpRequest type, separate from the ByFundCode
        ''' variant above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundRptGrp(ByVal request As GetFundRptGrpRequest) As GetFundRptGrpResponse
        
        ''' <summary>
        ''' Task twin of GetFundRptGrp. It returns a Task(Of GetFundRptGrpResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse")>  _
        Function GetFundRptGrpAsync(ByVal request As GetFundRptGrpRequest) As System.Threading.Tasks.Task(Of GetFundRptGrpResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../AddFundRptGrp" + "ServiceFault" +
        ''' "Fault" = ".../AddFundRptGrpServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundRptGrp(ByVal request As AddFundRptGrpRequest) As AddFundRptGrpResponse
        
        ''' <summary>
        ''' Task twin of AddFundRptGrp. It shares the operation's Action and the blocking twin's
        ''' fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse")>  _
        Function AddFundRptGrpAsync(ByVal request As AddFundRptGrpRequest) As System.Threading.Tasks.Task(Of AddFundRptGrpResponse)
        
        ''' <summary>
        ''' Blocking call. "Del" is the abbreviation the server routes on. Fault Action:
        ''' ".../DelFundRptGrp" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DelFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelFundRptGrp(ByVal request As DelFundRptGrpRequest) As DelFundRptGrpResponse
        
        ''' <summary>
        ''' Task twin of DelFundRptGrp. Its Action must keep the short "Del" spelling to match the
        ''' blocking twin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse")>  _
        Function DelFundRptGrpAsync(ByVal request As DelFundRptGrpRequest) As System.Threading.Tasks.Task(Of DelFundRptGrpResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetFundByFundGroup" + "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundByFundGroup(ByVal request As GetFundByFundGroupRequest) As GetFundByFundGroupResponse
        
        ''' <summary>
        ''' Task twin of GetFundByFundGroup. It returns a Task(Of GetFundByFundGroupResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse")>  _
        Function GetFundByFundGroupAsync(ByVal request As GetFundByFundGroupRequest) As System.Threading.Tasks.Task(Of GetFundByFundGroupResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../UpdateFundGroup" + "ServiceFault" +
        ''' "Fault" = ".../UpdateFundGroupServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundGroup(ByVal request As UpdateFundGroupRequest) As UpdateFundGroupResponse
        
        ''' <summary>
        ''' Task twin of UpdateFundGroup. It uses the same request type and Action as the blocking
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse")>  _
        Function UpdateFundGroupAsync(ByVal request As UpdateFundGroupRequest) As System.Threading.Tasks.Task(Of UpdateFundGroupResponse)
        
        ''' <summary>
        ''' Blocking call. The XmlSerializer writes AddGeneralSecurityRequest, so the element names
        ''' in that type define what the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddGeneralSecurity(ByVal request As AddGeneralSecurityRequest) As AddGeneralSecurityResponse
        
        ''' <summary>
        ''' Task twin of AddGeneralSecurity. Its Action must match the blocking twin's character for
        ''' character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse")>  _
        Function AddGeneralSecurityAsync(ByVal request As AddGeneralSecurityRequest) As System.Threading.Tasks.Task(Of AddGeneralSecurityResponse)
        
        ''' <summary>
        ''' "Securitys" is the operation name the server routes on. Renaming the method or changing
        ''' the spelling in the Action would stop the call from reaching its handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecuritysByProductType(ByVal request As GetSecuritysByProductTypeRequest) As GetSecuritysByProductTypeResponse
        
        ''' <summary>
        ''' Task twin of GetSecuritysByProductType. It shares the request type
        ''' GetSecuritysByProductTypeRequest, which keeps the same spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse")>  _
        Function GetSecuritysByProductTypeAsync(ByVal request As GetSecuritysByProductTypeRequest) As System.Threading.Tasks.Task(Of GetSecuritysByProductTypeResponse)
        
        ''' <summary>
        ''' Blocking call. Its name differs from GetSecuritysByProductType and GetSecurityLookUp,
        ''' and each is its own Action. Fault Action: ".../GetSecurityByStockCode" +
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByStockCode(ByVal request As GetSecurityByStockCodeRequest) As GetSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetSecurityByStockCode. It returns a Task(Of
        ''' GetSecurityByStockCodeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse")>  _
        Function GetSecurityByStockCodeAsync(ByVal request As GetSecurityByStockCodeRequest) As System.Threading.Tasks.Task(Of GetSecurityByStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction worked example: ".../GetProductTypeByStockCode" + "Response"
        ''' = ".../GetProductTypeByStockCodeResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetProductTypeByStockCode(ByVal request As GetProductTypeByStockCodeRequest) As GetProductTypeByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetProductTypeByStockCode. It does not block the calling thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse")>  _
        Function GetProductTypeByStockCodeAsync(ByVal request As GetProductTypeByStockCodeRequest) As System.Threading.Tasks.Task(Of GetProductTypeByStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. Its Action is a prefix of GetSecurityLookUpByProductType's Action, but
        ''' WCF matches whole strings, so the two never collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUp(ByVal request As GetSecurityLookUpRequest) As GetSecurityLookUpResponse
        
        ''' <summary>
        ''' Task twin of GetSecurityLookUp. Its Action must equal the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse")>  _
        Function GetSecurityLookUpAsync(ByVal request As GetSecurityLookUpRequest) As System.Threading.Tasks.Task(Of GetSecurityLookUpResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "ServiceFaultFau" and "lt". Joined, it reads
        ''' ".../GetSecurityLookUpByProductTypeServiceFaultFault", which is the operation Action
        ''' plus the fault Name plus "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityLookUpByProductType(ByVal request As GetSecurityLookUpByProductTypeRequest) As GetSecurityLookUpByProductTypeResponse
        
        ''' <summary>
        ''' The Action here must equal the blocking twin's Action, which is written on one line even
        ''' though that twin's fault Action is broken across two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse")>  _
        Function GetSecurityLookUpByProductTypeAsync(ByVal request As GetSecurityLookUpByProductTypeRequest) As System.Threading.Tasks.Task(Of GetSecurityLookUpByProductTypeResponse)
        
        ''' <summary>
        ''' The digits in "Inactive99" belong to the operation name. They appear in the Action, the
        ''' ReplyAction, the fault Action and the request and response type names, and all of these
        ''' must change together or not at all.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecurityByInactive99(ByVal request As GetSecurityByInactive99Request) As GetSecurityByInactive99Response
        
        ''' <summary>
        ''' Task twin of GetSecurityByInactive99. It returns a Task(Of
        ''' GetSecurityByInactive99Response).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response")>  _
        Function GetSecurityByInactive99Async(ByVal request As GetSecurityByInactive99Request) As System.Threading.Tasks.Task(Of GetSecurityByInactive99Response)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetValuationMethod" + "ServiceFault" +
        ''' "Fault" = ".../GetValuationMethodServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetValuationMethodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuationMethod(ByVal request As GetValuationMethodRequest) As GetValuationMethodResponse
        
        ''' <summary>
        ''' Task twin of GetValuationMethod. It shares the blocking method's Action, ReplyAction and
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse")>  _
        Function GetValuationMethodAsync(ByVal request As GetValuationMethodRequest) As System.Threading.Tasks.Task(Of GetValuationMethodResponse)
        
        ''' <summary>
        ''' "BoAAAU" appears in the Action, ReplyAction and fault Action. All three must keep that
        ''' casing for the server to route the call and for the reply to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingField(ByVal request As GetBoAAAUPricingFieldRequest) As GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' Task twin of GetBoAAAUPricingField. It is a separate operation from
        ''' GetBoAAAUPricingFieldByGroupIDAsync, whose Action only extends this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse")>  _
        Function GetBoAAAUPricingFieldAsync(ByVal request As GetBoAAAUPricingFieldRequest) As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "ServiceFaultF" and "ault". Joined, it reads
        ''' ".../GetBoAAAUPricingFieldByGroupIDServiceFaultFault", with the capitals of "BoAAAU" and
        ''' "ID" as in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAAUPricingFieldByGroupID(ByVal request As GetBoAAAUPricingFieldByGroupIDRequest) As GetBoAAAUPricingFieldByGroupIDResponse
        
        ''' <summary>
        ''' Task twin of GetBoAAAUPricingFieldByGroupID. Its Action is written on one line and must
        ''' equal the blocking twin's, keeping the capital "ID".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse")>  _
        Function GetBoAAAUPricingFieldByGroupIDAsync(ByVal request As GetBoAAAUPricingFieldByGroupIDRequest) As System.Threading.Tasks.Task(Of GetBoAAAUPricingFieldByGroupIDResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetFundType" + "Response". The request and response
        ''' types are used only by this pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundType(ByVal request As GetFundTypeRequest) As GetFundTypeResponse
        
        ''' <summary>
        ''' Task twin of GetFundType. It returns a Task(Of GetFundTypeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse")>  _
        Function GetFundTypeAsync(ByVal request As GetFundTypeRequest) As System.Threading.Tasks.Task(Of GetFundTypeResponse)
        
        ''' <summary>
        ''' Blocking call. It is the shortest of the GetFundGroup... Actions, and each longer one is
        ''' a separate operation. Fault Action: ".../GetFundGroup" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroup(ByVal request As GetFundGroupRequest) As GetFundGroupResponse
        
        ''' <summary>
        ''' Task twin of GetFundGroup. Its Action must match the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse")>  _
        Function GetFundGroupAsync(ByVal request As GetFundGroupRequest) As System.Threading.Tasks.Task(Of GetFundGroupResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetFundGroupLookUp" + "ServiceFault" +
        ''' "Fault" = ".../GetFundGroupLookUpServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupLookUp(ByVal request As GetFundGroupLookUpRequest) As GetFundGroupLookUpResponse
        
        ''' <summary>
        ''' Task twin of GetFundGroupLookUp. It takes the same request type as the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse")>  _
        Function GetFundGroupLookUpAsync(ByVal request As GetFundGroupLookUpRequest) As System.Threading.Tasks.Task(Of GetFundGroupLookUpResponse)
        
        ''' <summary>
        ''' The fault Action ends at the line break and the second piece adds no characters. The
        ''' joined string is ".../GetFundGroupByFundGrpTypeServiceFaultFault", which follows the
        ''' usual Action + "ServiceFault" + "Fault" rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByFundGrpType(ByVal request As GetFundGroupByFundGrpTypeRequest) As GetFundGroupByFundGrpTypeResponse
        
        ''' <summary>
        ''' Task twin of GetFundGroupByFundGrpType. It mixes "Group" and "Grp" in one name, and must
        ''' keep that spelling to match the blocking twin's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse")>  _
        Function GetFundGroupByFundGrpTypeAsync(ByVal request As GetFundGroupByFundGrpTypeRequest) As System.Threading.Tasks.Task(Of GetFundGroupByFundGrpTypeResponse)
        
        ''' <summary>
        ''' Blocking call. "DARUserID" keeps its capitals in the Action, the ReplyAction and the
        ''' fault Action. Fault Action: ".../GetFundGroupByDARUserID" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGroupByDARUserID(ByVal request As GetFundGroupByDARUserIDRequest) As GetFundGroupByDARUserIDResponse
        
        ''' <summary>
        ''' Task twin of GetFundGroupByDARUserID. It returns a Task(Of
        ''' GetFundGroupByDARUserIDResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse")>  _
        Function GetFundGroupByDARUserIDAsync(ByVal request As GetFundGroupByDARUserIDRequest) As System.Threading.Tasks.Task(Of GetFundGroupByDARUserIDResponse)
        
        ''' <summary>
        ''' "UpdateaaAAAFundGrpSdf" mixes lower- and upper-case letters on purpose as far as the
        ''' wire is concerned. The Action, ReplyAction and fault Action must all keep that exact
        ''' casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaAAAFundGrpSdf(ByVal request As UpdateaaAAAFundGrpSdfRequest) As UpdateaaAAAFundGrpSdfResponse
        
        ''' <summary>
        ''' Task twin of UpdateaaAAAFundGrpSdf. Its Action must repeat the blocking twin's mixed
        ''' casing exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdf", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaAAAFundGrpSdfResponse")>  _
        Function UpdateaaAAAFundGrpSdfAsync(ByVal request As UpdateaaAAAFundGrpSdfRequest) As System.Threading.Tasks.Task(Of UpdateaaAAAFundGrpSdfResponse)
        
        ''' <summary>
        ''' "Tbl_", the lower-case "aa" and the upper-case "SDF" are all part of the Action the
        ''' server matches. Other operations write "Sdf", so that casing cannot be copied here. The
        ''' fault Action follows the same spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDF(ByVal request As GetTbl_aaAAAFundSDFRequest) As GetTbl_aaAAAFundSDFResponse
        
        ''' <summary>
        ''' Task twin of GetTbl_aaAAAFundSDF. Its Action is a prefix of the ByFundCode operation
        ''' below, but it is matched as a whole string and stays separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFResponse")>  _
        Function GetTbl_aaAAAFundSDFAsync(ByVal request As GetTbl_aaAAAFundSDFRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "ServiceFaultF" and "ault". Joined, it reads
        ''' ".../GetTbl_aaAAAFundSDFByFundCodeServiceFaultFault", with the underscore and letter
        ''' case kept from the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAAFundSDFByFundCode(ByVal request As GetTbl_aaAAAFundSDFByFundCodeRequest) As GetTbl_aaAAAFundSDFByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetTbl_aaAAAFundSDFByFundCode. Its Action is on one line and must equal the
        ''' blocking twin's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAAFundSDFByFundCodeResponse")>  _
        Function GetTbl_aaAAAFundSDFByFundCodeAsync(ByVal request As GetTbl_aaAAAFundSDFByFundCodeRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAAFundSDFByFundCodeResponse)
        
        ''' <summary>
        ''' Blocking call. Uses the same "Tbl_", "aa" and "SDF" spelling as the fund operations
        ''' above. Fault Action: ".../GetTbl_aaAAASecuritySDF" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDF(ByVal request As GetTbl_aaAAASecuritySDFRequest) As GetTbl_aaAAASecuritySDFResponse
        
        ''' <summary>
        ''' Task twin of GetTbl_aaAAASecuritySDF. It returns a Task(Of
        ''' GetTbl_aaAAASecuritySDFResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDF", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFResponse")>  _
        Function GetTbl_aaAAASecuritySDFAsync(ByVal request As GetTbl_aaAAASecuritySDFRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "Service" and "FaultFault". Joined, it reads
        ''' ".../GetTbl_aaAAASecuritySDFByStockCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTbl_aaAAASecuritySDFByStockCode(ByVal request As GetTbl_aaAAASecuritySDFByStockCodeRequest) As GetTbl_aaAAASecuritySDFByStockCodeResponse
        
        ''' <summary>
        ''' Task twin of GetTbl_aaAAASecuritySDFByStockCode. Its Action has no line break and must
        ''' equal the blocking twin's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaAAASecuritySDFByStockCodeResponse")>  _
        Function GetTbl_aaAAASecuritySDFByStockCodeAsync(ByVal request As GetTbl_aaAAASecuritySDFByStockCodeRequest) As System.Threading.Tasks.Task(Of GetTbl_aaAAASecuritySDFByStockCodeResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction worked example: ".../GetImpRatioByFund" + "Response" =
        ''' ".../GetImpRatioByFundResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFund(ByVal request As GetImpRatioByFundRequest) As GetImpRatioByFundResponse
        
        ''' <summary>
        ''' Task twin of GetImpRatioByFund. Its Action is a prefix of GetImpRatioByFundStock's but
        ''' is matched in full, so the two stay separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse")>  _
        Function GetImpRatioByFundAsync(ByVal request As GetImpRatioByFundRequest) As System.Threading.Tasks.Task(Of GetImpRatioByFundResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetImpRatioByFundStock" +
        ''' "ServiceFault" + "Fault" = ".../GetImpRatioByFundStockServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImpRatioByFundStock(ByVal request As GetImpRatioByFundStockRequest) As GetImpRatioByFundStockResponse
        
        ''' <summary>
        ''' Task twin of GetImpRatioByFundStock. It takes the same request type as the blocking
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse")>  _
        Function GetImpRatioByFundStockAsync(ByVal request As GetImpRatioByFundStockRequest) As System.Threading.Tasks.Task(Of GetImpRatioByFundStockResponse)
        
        ''' <summary>
        ''' This operation is named "UpdImpRatio", while its neighbours use "Get" and "Delete". The
        ''' abbreviated form is the Action the server routes on and must not be expanded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdImpRatio(ByVal request As UpdImpRatioRequest) As UpdImpRatioResponse
        
        ''' <summary>
        ''' Task twin of UpdImpRatio. Its name is "UpdImpRatio" plus "Async", which is what WCF
        ''' needs to pair the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse")>  _
        Function UpdImpRatioAsync(ByVal request As UpdImpRatioRequest) As System.Threading.Tasks.Task(Of UpdImpRatioResponse)
        
        ''' <summary>
        ''' "DeleteImpRatio" is spelled out in full, unlike "UpdImpRatio" above. Each name must
        ''' match its own server operation exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteImpRatio(ByVal request As DeleteImpRatioRequest) As DeleteImpRatioResponse
        
        ''' <summary>
        ''' Task twin of DeleteImpRatio. It returns a Task(Of DeleteImpRatioResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse")>  _
        Function DeleteImpRatioAsync(ByVal request As DeleteImpRatioRequest) As System.Threading.Tasks.Task(Of DeleteImpRatioResponse)
        
        ''' <summary>
        ''' Blocking call. Its Action ".../UpdateAmla" is a prefix of several longer UpdateAmla...
        ''' Actions, each of which is a separate operation. Fault Action: ".../UpdateAmla" +
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmla(ByVal request As UpdateAmlaRequest) As UpdateAmlaResponse
        
        ''' <summary>
        ''' Task twin of UpdateAmla. Its Action must equal the blocking twin's exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse")>  _
        Function UpdateAmlaAsync(ByVal request As UpdateAmlaRequest) As System.Threading.Tasks.Task(Of UpdateAmlaResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../GetAmlaByFundCode" + "Response". The request type is
        ''' used only by this pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaByFundCode(ByVal request As GetAmlaByFundCodeRequest) As GetAmlaByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaByFundCode. It does not block the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse")>  _
        Function GetAmlaByFundCodeAsync(ByVal request As GetAmlaByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaByFundCodeResponse)
        
        ''' <summary>
        ''' Blocking call. It is separate from UpdateAmlaTaxPayer further down; the two Actions
        ''' differ by "Amla". Fault Action: ".../UpdateTaxPayer" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTaxPayer(ByVal request As UpdateTaxPayerRequest) As UpdateTaxPayerResponse
        
        ''' <summary>
        ''' Task twin of UpdateTaxPayer. It shares the blocking twin's Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse")>  _
        Function UpdateTaxPayerAsync(ByVal request As UpdateTaxPayerRequest) As System.Threading.Tasks.Task(Of UpdateTaxPayerResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetTaxPayerByClientCode" +
        ''' "ServiceFault" + "Fault" = ".../GetTaxPayerByClientCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTaxPayerByClientCode(ByVal request As GetTaxPayerByClientCodeRequest) As GetTaxPayerByClientCodeResponse
        
        ''' <summary>
        ''' Task twin of GetTaxPayerByClientCode. It returns a Task(Of
        ''' GetTaxPayerByClientCodeResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse")>  _
        Function GetTaxPayerByClientCodeAsync(ByVal request As GetTaxPayerByClientCodeRequest) As System.Threading.Tasks.Task(Of GetTaxPayerByClientCodeResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction: ".../UpdateAmlaPrincipal" + "Response". The server
        ''' dispatches on the full Action, so it is not confused with UpdateAmla.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaPrincipal(ByVal request As UpdateAmlaPrincipalRequest) As UpdateAmlaPrincipalResponse
        
        ''' <summary>
        ''' Task twin of UpdateAmlaPrincipal. Its Action must equal the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse")>  _
        Function UpdateAmlaPrincipalAsync(ByVal request As UpdateAmlaPrincipalRequest) As System.Threading.Tasks.Task(Of UpdateAmlaPrincipalResponse)
        
        ''' <summary>
        ''' The fault Action ends at the line break and the second piece adds no characters. The
        ''' joined string is ".../GetAmlaPrincipalByFundCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCode(ByVal request As GetAmlaPrincipalByFundCodeRequest) As GetAmlaPrincipalByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaPrincipalByFundCode. Its Action is on one line, unlike the blocking
        ''' twin's fault Action, and it must equal the blocking twin's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse")>  _
        Function GetAmlaPrincipalByFundCodeAsync(ByVal request As GetAmlaPrincipalByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "Servic" and "eFaultFault". Joined, it reads
        ''' ".../GetAmlaPrincipalByFundCodeAndPrincipalServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As GetAmlaPrincipalByFundCodeAndPrincipalRequest) As GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaPrincipalByFundCodeAndPrincipal. It takes the same request type as
        ''' the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse")>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipalAsync(ByVal request As GetAmlaPrincipalByFundCodeAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalByFundCodeAndPrincipalResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../GetAmlaPrincipalSdf" + "ServiceFault" +
        ''' "Fault" = ".../GetAmlaPrincipalSdfServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaPrincipalSdf(ByVal request As GetAmlaPrincipalSdfRequest) As GetAmlaPrincipalSdfResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaPrincipalSdf. It returns a Task(Of GetAmlaPrincipalSdfResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdf", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalSdfResponse")>  _
        Function GetAmlaPrincipalSdfAsync(ByVal request As GetAmlaPrincipalSdfRequest) As System.Threading.Tasks.Task(Of GetAmlaPrincipalSdfResponse)
        
        ''' <summary>
        ''' Blocking call. ReplyAction worked example: ".../UpdateAmlaTagging" + "Response" =
        ''' ".../UpdateAmlaTaggingResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTagging(ByVal request As UpdateAmlaTaggingRequest) As UpdateAmlaTaggingResponse
        
        ''' <summary>
        ''' Task twin of UpdateAmlaTagging. It shares the operation's Action and the blocking twin's
        ''' fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse")>  _
        Function UpdateAmlaTaggingAsync(ByVal request As UpdateAmlaTaggingRequest) As System.Threading.Tasks.Task(Of UpdateAmlaTaggingResponse)
        
        ''' <summary>
        ''' Blocking call. Its Action is a prefix of
        ''' GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson's, but the two are matched as whole
        ''' strings. Fault Action: ".../GetAmlaTaggingByFundCode" + "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCode(ByVal request As GetAmlaTaggingByFundCodeRequest) As GetAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaTaggingByFundCode. Its Action must equal the blocking twin's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse")>  _
        Function GetAmlaTaggingByFundCodeAsync(ByVal request As GetAmlaTaggingByFundCodeRequest) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "ControlPerso" and "nServiceFaultFault". Joined, it
        ''' is this operation's Action followed by "ServiceFaultFault". A break in mid-word is
        ''' harmless, but the joined text must not gain or lose a character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerso"& _ 
            "nServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson. Its Action and
        ''' ReplyAction are each on one line and must equal the blocking twin's joined strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse")>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonAsync(ByVal request As GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' Blocking call. Fault Action worked example: ".../UpdateAmlaControlPerson" +
        ''' "ServiceFault" + "Fault" = ".../UpdateAmlaControlPersonServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaControlPerson(ByVal request As UpdateAmlaControlPersonRequest) As UpdateAmlaControlPersonResponse
        
        ''' <summary>
        ''' Task twin of UpdateAmlaControlPerson. It takes the same request type as the blocking
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse")>  _
        Function UpdateAmlaControlPersonAsync(ByVal request As UpdateAmlaControlPersonRequest) As System.Threading.Tasks.Task(Of UpdateAmlaControlPersonResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "Servic" and "eFaultFault". Joined, it reads
        ''' ".../GetAmlaControlPersonByFundAndPrincipalServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipal(ByVal request As GetAmlaControlPersonByFundAndPrincipalRequest) As GetAmlaControlPersonByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaControlPersonByFundAndPrincipal. Its Action is a prefix of the
        ''' "...AndControlPerson" operation below, but it is matched in full and stays a separate
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAsync(ByVal request As GetAmlaControlPersonByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' Action, ReplyAction and the fault Action are each broken across lines here, at
        ''' "ControlPer" &amp; "son". The pieces are joined into single constant strings. Joined,
        ''' they must read ".../GetAmlaControlPersonByFundAndPrincipalAndControlPerson", the same
        ''' plus "Response", and the same plus "ServiceFaultFault". Any space or character added at
        ''' a break changes the string the server matches on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _ 
            "son", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _ 
            "sonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _ 
            "sonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPerson(ByVal request As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Both strings are broken at "ControlPer" &amp; "son", as on the blocking twin above.
        ''' After joining they must equal that twin's Action and ReplyAction character for
        ''' character, or WCF refuses to pair the two methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _ 
            "son", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByFundAndPrincipalAndControlPer"& _ 
            "sonResponse")>  _
        Function GetAmlaControlPersonByFundAndPrincipalAndControlPersonAsync(ByVal request As GetAmlaControlPersonByFundAndPrincipalAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaControlPersonByFundAndPrincipalAndControlPersonResponse)
        
        ''' <summary>
        ''' Blocking call. It differs from UpdateTaxPayer by "Amla" in the Action, so the two reach
        ''' different server operations. Fault Action: ".../UpdateAmlaTaxPayer" +
        ''' "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAmlaTaxPayer(ByVal request As UpdateAmlaTaxPayerRequest) As UpdateAmlaTaxPayerResponse
        
        ''' <summary>
        ''' Task twin of UpdateAmlaTaxPayer. It returns a Task(Of UpdateAmlaTaxPayerResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse")>  _
        Function UpdateAmlaTaxPayerAsync(ByVal request As UpdateAmlaTaxPayerRequest) As System.Threading.Tasks.Task(Of UpdateAmlaTaxPayerResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "ServiceFau" and "ltFault". Joined, it reads
        ''' ".../GetAmlaTaxPayerByFundAndPrincipalServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndPrincipal(ByVal request As GetAmlaTaxPayerByFundAndPrincipalRequest) As GetAmlaTaxPayerByFundAndPrincipalResponse
        
        ''' <summary>
        ''' Task twin of GetAmlaTaxPayerByFundAndPrincipal. Its Action must equal the blocking
        ''' twin's, which is written on one line.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndPrincipalResponse")>  _
        Function GetAmlaTaxPayerByFundAndPrincipalAsync(ByVal request As GetAmlaTaxPayerByFundAndPrincipalRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndPrincipalResponse)
        
        ''' <summary>
        ''' The fault Action is broken between "Servic" and "eFaultFault". Joined, it reads
        ''' ".../GetAmlaTaxPayerByFundAndControlPersonServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAmlaTaxPayerByFundAndControlPerson(ByVal request As GetAmlaTaxPayerByFundAndControlPersonRequest) As GetAmlaTaxPayerByFundAndControlPersonResponse
        
        ''' <summary>
        ''' Last Task twin in the contract, paired with GetAmlaTaxPayerByFundAndControlPerson. It
        ''' shares that method's Action and ReplyAction, and through it the ServiceFault contract
        ''' and the XmlSerializer format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByFundAndControlPersonResponse")>  _
        Function GetAmlaTaxPayerByFundAndControlPersonAsync(ByVal request As GetAmlaTaxPayerByFundAndControlPersonRequest) As System.Threading.Tasks.Task(Of GetAmlaTaxPayerByFundAndControlPersonResponse)
    End Interface
    
End Namespace
