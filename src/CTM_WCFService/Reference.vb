' Client proxy for a remote mail and log service. EmailServiceClient inherits ClientBase over
' IEmailService and offers each operation in four forms: synchronous or asynchronous, taking
' either a request object or flat parameters. Request-object forms pass straight to the inner
' channel. Flat forms fill a new request object and call the matching interface member through
' CType(Me, IEmailService), so every call ends in a request-object form. Synchronous flat mail
' forms discard the response, synchronous flat LOGIFY forms return its single result field, and
' asynchronous flat forms return the whole response task.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace CTM_WCFService
    
    ''' <summary>
    ''' Both body members are written inside one wrapper element named LOGIFY_GetClientList, in
    ''' ascending Order, so changing an Order value changes the element sequence the service
    ''' receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_GetClientList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_GetClientListRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApplicationName As String
        
        ''' <summary>
        ''' Date is a value type and carries no nullable marker, so this member always has a value;
        ''' if it is never set, it goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' Leaves v_sApplicationName as Nothing and v_dtDate at Date.MinValue until the caller
        ''' fills the public fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is needed because the parameters share the field names; without it, each assignment
        ''' would write the parameter to itself and leave the fields unset.
        ''' </summary>
        Public Sub New(ByVal v_sApplicationName As String, ByVal v_dtDate As Date)
            MyBase.New
            Me.v_sApplicationName = v_sApplicationName
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Three body members travel inside the LOGIFY_GetDataByAppDateClient wrapper in the order
    ''' application, date, client, matching the Order values 0, 1 and 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LOGIFY_GetDataByAppDateClient", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LOGIFY_GetDataByAppDateClientRequest
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApplication As String
        
        ''' <summary>
        ''' Like the other date member, this cannot be Nothing; an unset value is sent as
        ''' Date.MinValue rather than omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dDate As Date
        
        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClient As String
        
        ''' <summary>
        ''' After this constructor both strings are Nothing and the date is Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. separates each field from the parameter of the same name.
        ''' </summary>
        Public Sub New(ByVal v_sApplication As String, ByVal v_dDate As Date, ByVal v_sClient As String)
            MyBase.New
            Me.v_sApplication = v_sApplication
            Me.v_dDate = v_dDate
            Me.v_sClient = v_sClient
        End Sub
    End Class
    
    ''' <summary>
    ''' Every operation of IEmailService is implemented here by forwarding to MyBase.Channel. The
    ''' extra public overloads only build request objects, so each remote call passes through one of
    ''' the Implements methods.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EmailServiceClient
        Inherits System.ServiceModel.ClientBase(Of CTM_WCFService.IEmailService)
        Implements CTM_WCFService.IEmailService
        
        ''' <summary>
        ''' Uses the default client endpoint for IEmailService from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration endpoint but overrides its address
        ''' with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but the address is an EndpointAddress object instead
        ''' of a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration lookup for binding or address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request object unchanged over the channel; the flat SendMail overload below
        ''' ends up here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail(ByVal request As CTM_WCFService.SendMailRequest) As CTM_WCFService.SendMailResponse Implements CTM_WCFService.IEmailService.SendMail
            Return MyBase.Channel.SendMail(request)
        End Function
        
        ''' <summary>
        ''' Copies the three strings into a SendMailRequest, then calls through the interface so the
        ''' Implements method above sends it; the returned SendMailResponse is dropped, so nothing
        ''' from the reply reaches the caller.
        ''' </summary>
        Public Sub SendMail(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Dim inValue As CTM_WCFService.SendMailRequest = New CTM_WCFService.SendMailRequest()
            inValue.v_sEmailAddress = v_sEmailAddress
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            CType(Me,CTM_WCFService.IEmailService).SendMail(inValue)
        End Sub
        
        ''' <summary>
        ''' Returns the channel's task directly, so failures appear when the task is awaited, not
        ''' when this method returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailAsync(ByVal request As CTM_WCFService.SendMailRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMailResponse) Implements CTM_WCFService.IEmailService.SendMailAsync
            Return MyBase.Channel.SendMailAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this one hands back the full SendMailResponse task
        ''' instead of discarding the response.
        ''' </summary>
        Public Function SendMailAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMailResponse)
            Dim inValue As CTM_WCFService.SendMailRequest = New CTM_WCFService.SendMailRequest()
            inValue.v_sEmailAddress = v_sEmailAddress
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            Return CType(Me,CTM_WCFService.IEmailService).SendMailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form of the trade-matching mail, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_TradeMatching(ByVal request As CTM_WCFService.SendMail_TradeMatchingRequest) As CTM_WCFService.SendMail_TradeMatchingResponse Implements CTM_WCFService.IEmailService.SendMail_TradeMatching
            Return MyBase.Channel.SendMail_TradeMatching(request)
        End Function
        
        ''' <summary>
        ''' Addresses are not passed in; the request carries the broker and client BIC values in
        ''' their place, plus header and body, and the response is discarded.
        ''' </summary>
        Public Sub SendMail_TradeMatching(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Dim inValue As CTM_WCFService.SendMail_TradeMatchingRequest = New CTM_WCFService.SendMail_TradeMatchingRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_sClientBIC = v_sClientBIC
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            CType(Me,CTM_WCFService.IEmailService).SendMail_TradeMatching(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous request-object form; the returned task comes straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_TradeMatchingAsync(ByVal request As CTM_WCFService.SendMail_TradeMatchingRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_TradeMatchingResponse) Implements CTM_WCFService.IEmailService.SendMail_TradeMatchingAsync
            Return MyBase.Channel.SendMail_TradeMatchingAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same four fields as the synchronous overload and returns the response task for
        ''' the caller to await.
        ''' </summary>
        Public Function SendMail_TradeMatchingAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_TradeMatchingResponse)
            Dim inValue As CTM_WCFService.SendMail_TradeMatchingRequest = New CTM_WCFService.SendMail_TradeMatchingRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_sClientBIC = v_sClientBIC
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            Return CType(Me,CTM_WCFService.IEmailService).SendMail_TradeMatchingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form of the exception mail, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_Exception(ByVal request As CTM_WCFService.SendMail_ExceptionRequest) As CTM_WCFService.SendMail_ExceptionResponse Implements CTM_WCFService.IEmailService.SendMail_Exception
            Return MyBase.Channel.SendMail_Exception(request)
        End Function
        
        ''' <summary>
        ''' Has the same three-string shape as SendMail but builds a SendMail_ExceptionRequest, so
        ''' it reaches a separate service operation; the response is discarded.
        ''' </summary>
        Public Sub SendMail_Exception(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Dim inValue As CTM_WCFService.SendMail_ExceptionRequest = New CTM_WCFService.SendMail_ExceptionRequest()
            inValue.v_sEmailAddress = v_sEmailAddress
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            CType(Me,CTM_WCFService.IEmailService).SendMail_Exception(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous request-object form of the exception mail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_ExceptionAsync(ByVal request As CTM_WCFService.SendMail_ExceptionRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_ExceptionResponse) Implements CTM_WCFService.IEmailService.SendMail_ExceptionAsync
            Return MyBase.Channel.SendMail_ExceptionAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task instead of discarding it.
        ''' </summary>
        Public Function SendMail_ExceptionAsync(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_ExceptionResponse)
            Dim inValue As CTM_WCFService.SendMail_ExceptionRequest = New CTM_WCFService.SendMail_ExceptionRequest()
            inValue.v_sEmailAddress = v_sEmailAddress
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            Return CType(Me,CTM_WCFService.IEmailService).SendMail_ExceptionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form of the reminder mail, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_TradeMatching_Reminder(ByVal request As CTM_WCFService.SendMail_TradeMatching_ReminderRequest) As CTM_WCFService.SendMail_TradeMatching_ReminderResponse Implements CTM_WCFService.IEmailService.SendMail_TradeMatching_Reminder
            Return MyBase.Channel.SendMail_TradeMatching_Reminder(request)
        End Function
        
        ''' <summary>
        ''' Takes the same BIC, header and body arguments as SendMail_TradeMatching but builds a
        ''' SendMail_TradeMatching_ReminderRequest, so a different service operation receives them.
        ''' </summary>
        Public Sub SendMail_TradeMatching_Reminder(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            Dim inValue As CTM_WCFService.SendMail_TradeMatching_ReminderRequest = New CTM_WCFService.SendMail_TradeMatching_ReminderRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_sClientBIC = v_sClientBIC
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            CType(Me,CTM_WCFService.IEmailService).SendMail_TradeMatching_Reminder(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous request-object form of the reminder mail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMail_TradeMatching_ReminderAsync(ByVal request As CTM_WCFService.SendMail_TradeMatching_ReminderRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_TradeMatching_ReminderResponse) Implements CTM_WCFService.IEmailService.SendMail_TradeMatching_ReminderAsync
            Return MyBase.Channel.SendMail_TradeMatching_ReminderAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the reminder response task for the caller to await.
        ''' </summary>
        Public Function SendMail_TradeMatching_ReminderAsync(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String) As System.Threading.Tasks.Task(Of CTM_WCFService.SendMail_TradeMatching_ReminderResponse)
            Dim inValue As CTM_WCFService.SendMail_TradeMatching_ReminderRequest = New CTM_WCFService.SendMail_TradeMatching_ReminderRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_sClientBIC = v_sClientBIC
            inValue.v_sHeader = v_sHeader
            inValue.v_sBody = v_sBody
            Return CType(Me,CTM_WCFService.IEmailService).SendMail_TradeMatching_ReminderAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form; the caller gets the whole response, not just its table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_GetClientList(ByVal request As CTM_WCFService.LOGIFY_GetClientListRequest) As CTM_WCFService.LOGIFY_GetClientListResponse Implements CTM_WCFService.IEmailService.LOGIFY_GetClientList
            Return MyBase.Channel.LOGIFY_GetClientList(request)
        End Function
        
        ''' <summary>
        ''' Unwraps the reply and returns only LOGIFY_GetClientListResult, so the caller sees
        ''' whatever the response holds in that field, including Nothing.
        ''' </summary>
        Public Function LOGIFY_GetClientList(ByVal v_sApplicationName As String, ByVal v_dtDate As Date) As LOGIFY.RunTime_ClientListDataTable
            Dim inValue As CTM_WCFService.LOGIFY_GetClientListRequest = New CTM_WCFService.LOGIFY_GetClientListRequest()
            inValue.v_sApplicationName = v_sApplicationName
            inValue.v_dtDate = v_dtDate
            Dim retVal As CTM_WCFService.LOGIFY_GetClientListResponse = CType(Me,CTM_WCFService.IEmailService).LOGIFY_GetClientList(inValue)
            Return retVal.LOGIFY_GetClientListResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request-object form of the client-list query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_GetClientListAsync(ByVal request As CTM_WCFService.LOGIFY_GetClientListRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_GetClientListResponse) Implements CTM_WCFService.IEmailService.LOGIFY_GetClientListAsync
            Return MyBase.Channel.LOGIFY_GetClientListAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, nothing is unwrapped here; after awaiting, the caller
        ''' reads LOGIFY_GetClientListResult from the response.
        ''' </summary>
        Public Function LOGIFY_GetClientListAsync(ByVal v_sApplicationName As String, ByVal v_dtDate As Date) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_GetClientListResponse)
            Dim inValue As CTM_WCFService.LOGIFY_GetClientListRequest = New CTM_WCFService.LOGIFY_GetClientListRequest()
            inValue.v_sApplicationName = v_sApplicationName
            inValue.v_dtDate = v_dtDate
            Return CType(Me,CTM_WCFService.IEmailService).LOGIFY_GetClientListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form of the parameterless table query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_Table(ByVal request As CTM_WCFService.LOGIFY_TableRequest) As CTM_WCFService.LOGIFY_TableResponse Implements CTM_WCFService.IEmailService.LOGIFY_Table
            Return MyBase.Channel.LOGIFY_Table(request)
        End Function
        
        ''' <summary>
        ''' The operation takes no arguments, but an empty LOGIFY_TableRequest is still built
        ''' because the contract member requires a request object.
        ''' </summary>
        Public Function LOGIFY_Table() As LOGIFY.EventTrnDataTable
            Dim inValue As CTM_WCFService.LOGIFY_TableRequest = New CTM_WCFService.LOGIFY_TableRequest()
            Dim retVal As CTM_WCFService.LOGIFY_TableResponse = CType(Me,CTM_WCFService.IEmailService).LOGIFY_Table(inValue)
            Return retVal.LOGIFY_TableResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request-object form of the table query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_TableAsync(ByVal request As CTM_WCFService.LOGIFY_TableRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_TableResponse) Implements CTM_WCFService.IEmailService.LOGIFY_TableAsync
            Return MyBase.Channel.LOGIFY_TableAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the response task, not the table.
        ''' </summary>
        Public Function LOGIFY_TableAsync() As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_TableResponse)
            Dim inValue As CTM_WCFService.LOGIFY_TableRequest = New CTM_WCFService.LOGIFY_TableRequest()
            Return CType(Me,CTM_WCFService.IEmailService).LOGIFY_TableAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The interface member LOGIFY_TableById is implemented under this longer public name, so
        ''' the public name LOGIFY_TableById belongs only to the string overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CTM_WCFService_IEmailService_LOGIFY_TableById(ByVal request As CTM_WCFService.LOGIFY_TableByIdRequest) As CTM_WCFService.LOGIFY_TableByIdResponse Implements CTM_WCFService.IEmailService.LOGIFY_TableById
            Return MyBase.Channel.LOGIFY_TableById(request)
        End Function
        
        ''' <summary>
        ''' The CType to IEmailService is what reaches the renamed implementer above; calling
        ''' LOGIFY_TableById directly on the class would resolve to this string overload instead.
        ''' </summary>
        Public Function LOGIFY_TableById(ByVal v_sId As String) As LOGIFY.EventTrnDataTable
            Dim inValue As CTM_WCFService.LOGIFY_TableByIdRequest = New CTM_WCFService.LOGIFY_TableByIdRequest()
            inValue.v_sId = v_sId
            Dim retVal As CTM_WCFService.LOGIFY_TableByIdResponse = CType(Me,CTM_WCFService.IEmailService).LOGIFY_TableById(inValue)
            Return retVal.LOGIFY_TableByIdResult
        End Function
        
        ''' <summary>
        ''' The asynchronous interface member is also implemented under a prefixed name, which keeps
        ''' the public name free for the string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CTM_WCFService_IEmailService_LOGIFY_TableByIdAsync(ByVal request As CTM_WCFService.LOGIFY_TableByIdRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_TableByIdResponse) Implements CTM_WCFService.IEmailService.LOGIFY_TableByIdAsync
            Return MyBase.Channel.LOGIFY_TableByIdAsync(request)
        End Function
        
        ''' <summary>
        ''' Routes through the interface cast to the prefixed implementer and returns the response
        ''' task without unwrapping it.
        ''' </summary>
        Public Function LOGIFY_TableByIdAsync(ByVal v_sId As String) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_TableByIdResponse)
            Dim inValue As CTM_WCFService.LOGIFY_TableByIdRequest = New CTM_WCFService.LOGIFY_TableByIdRequest()
            inValue.v_sId = v_sId
            Return CType(Me,CTM_WCFService.IEmailService).LOGIFY_TableByIdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request-object form of the query by application, date and client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_GetDataByAppDateClient(ByVal request As CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest) As CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse Implements CTM_WCFService.IEmailService.LOGIFY_GetDataByAppDateClient
            Return MyBase.Channel.LOGIFY_GetDataByAppDateClient(request)
        End Function
        
        ''' <summary>
        ''' Sends the three values in wrapper order and returns only
        ''' LOGIFY_GetDataByAppDateClientResult from the reply.
        ''' </summary>
        Public Function LOGIFY_GetDataByAppDateClient(ByVal v_sApplication As String, ByVal v_dDate As Date, ByVal v_sClient As String) As LOGIFY.EventTrnDataTable
            Dim inValue As CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest = New CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest()
            inValue.v_sApplication = v_sApplication
            inValue.v_dDate = v_dDate
            inValue.v_sClient = v_sClient
            Dim retVal As CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse = CType(Me,CTM_WCFService.IEmailService).LOGIFY_GetDataByAppDateClient(inValue)
            Return retVal.LOGIFY_GetDataByAppDateClientResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request-object form of the three-argument query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LOGIFY_GetDataByAppDateClientAsync(ByVal request As CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse) Implements CTM_WCFService.IEmailService.LOGIFY_GetDataByAppDateClientAsync
            Return MyBase.Channel.LOGIFY_GetDataByAppDateClientAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but leaves reading the result field
        ''' to the caller after the task completes.
        ''' </summary>
        Public Function LOGIFY_GetDataByAppDateClientAsync(ByVal v_sApplication As String, ByVal v_dDate As Date, ByVal v_sClient As String) As System.Threading.Tasks.Task(Of CTM_WCFService.LOGIFY_GetDataByAppDateClientResponse)
            Dim inValue As CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest = New CTM_WCFService.LOGIFY_GetDataByAppDateClientRequest()
            inValue.v_sApplication = v_sApplication
            inValue.v_dDate = v_dDate
            inValue.v_sClient = v_sClient
            Return CType(Me,CTM_WCFService.IEmailService).LOGIFY_GetDataByAppDateClientAsync(inValue)
        End Function
    End Class
End Namespace
