Imports System.ServiceModel
Imports System.CodeDom.Compiler

Namespace CTM_WCFService
    
    ''' <summary>
    ''' Declares the client-side contract for the e-mail service. Every operation is request/reply:
    ''' ReplyAction is set and IsOneWay is not, so each Sub blocks until the service answers or
    ''' faults, even though nothing is returned. ConfigurationName is the contract name that a
    ''' client endpoint entry in configuration must use to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://tempuri.org/", ConfigurationName:="CTM_WCFService.EmailService")>  _
    Public Interface EmailService
        
        ''' <summary>
        ''' The Action string is the SOAP action that the service dispatches on, so it must match
        ''' the service character for character. The request goes out as the SendMail wrapper
        ''' message defined below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailService/SendMail", ReplyAction:="http://tempuri.org/EmailService/SendMailResponse")>  _
        Sub SendMail(ByVal request As SylaNia.CTM_WCFService.SendMailRequest)
        
        ''' <summary>
        ''' Uses the same request/reply pattern as SendMail, but the body carries two BIC strings in
        ''' place of an e-mail address.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailService/SendMail_TradeMatching", ReplyAction:="http://tempuri.org/EmailService/SendMail_TradeMatchingResponse")>  _
        Sub SendMail_TradeMatching(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatchingRequest)
        
        ''' <summary>
        ''' Has the same three-field body shape as SendMail; only the wrapper name and the Action
        ''' differ, and those alone tell the service which operation is meant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailService/SendMail_Exception", ReplyAction:="http://tempuri.org/EmailService/SendMail_ExceptionResponse")>  _
        Sub SendMail_Exception(ByVal request As SylaNia.CTM_WCFService.SendMail_ExceptionRequest)
        
        ''' <summary>
        ''' Takes the same four fields as SendMail_TradeMatching, under its own wrapper name and
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailService/SendMail_TradeMatching_Reminder", ReplyAction:="http://tempuri.org/EmailService/SendMail_TradeMatching_ReminderResponse")>  _
        Sub SendMail_TradeMatching_Reminder(ByVal request As SylaNia.CTM_WCFService.SendMail_TradeMatching_ReminderRequest)
    End Interface
    
    ''' <summary>
    ''' IsWrapped makes the SOAP body a single element named SendMail, with each field as a child
    ''' element in the namespace shown. Renaming the wrapper or a field changes the XML that the
    ''' service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMailRequest
        
        ''' <summary>
        ''' Order fixes the position of the child element in the wrapper: address 0, header 1, body
        ''' 2. Reordering these values changes the wire format. IsNullable makes a Nothing value be
        ''' written as a nil element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmailAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHeader As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBody As String
        
        ''' <summary>
        ''' Leaves all three fields as Nothing, which are then sent as nil elements unless they are
        ''' set before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, so positional callers pass
        ''' address, header and then body.
        ''' </summary>
        Public Sub New(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            MyBase.New
            Me.v_sEmailAddress = v_sEmailAddress
            Me.v_sHeader = v_sHeader
            Me.v_sBody = v_sBody
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors SendMailRequest, but its wrapper holds four elements: broker BIC at 0, client BIC at
    ''' 1, header at 2 and body at 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_TradeMatching", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_TradeMatchingRequest
        
        ''' <summary>
        ''' Swapping the BIC fields or their Order values would silently exchange the broker and
        ''' client values on the wire, because both are plain strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientBIC As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHeader As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBody As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes broker then client, the same sequence as Order 0 and 1. Mixing up the two string
        ''' arguments compiles without error.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_sClientBIC = v_sClientBIC
            Me.v_sHeader = v_sHeader
            Me.v_sBody = v_sBody
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same field layout and nil handling as SendMailRequest. Only WrapperName separates
    ''' the two on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_Exception", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_ExceptionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmailAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHeader As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBody As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            MyBase.New
            Me.v_sEmailAddress = v_sEmailAddress
            Me.v_sHeader = v_sHeader
            Me.v_sBody = v_sBody
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same field layout as SendMail_TradeMatchingRequest, wrapped in an element named
    ''' SendMail_TradeMatching_Reminder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMail_TradeMatching_Reminder", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendMail_TradeMatching_ReminderRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientBIC As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHeader As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBody As String
        
        ''' <summary>
        ''' Leaves all four fields as Nothing, so each is sent as a nil element unless it is
        ''' assigned first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is broker BIC, client BIC, header, body, matching Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_sClientBIC = v_sClientBIC
            Me.v_sHeader = v_sHeader
            Me.v_sBody = v_sBody
        End Sub
    End Class
End Namespace
