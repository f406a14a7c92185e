' Defines three wrapped request messages for a service that reads user authentication logs. One
' filters by user and event type, one by user and a date range, and one by a date range alone.
' Each class names the XML wrapper element of its operation and gives its body fields a fixed
' order. A caller fills the fields, usually through the full constructor, and the messaging layer
' writes them as child elements under that wrapper.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace RS_Setting
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeRequest
        
        ''' <summary>
        ''' Order 0 puts the user element first inside the wrapper. IsNullable lets a Nothing value
        ''' be sent as an explicit nil element rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventType As String
        
        ''' <summary>
        ''' Leaves both fields Nothing for the caller to set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUser As String, ByVal v_sEventType As String)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_sEventType = v_sEventType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByU_ID_DateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByU_ID_DateRangeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Date is a value type, so this field always carries a value. If it is left unset, it
        ''' holds Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_DtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_DTEnd As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in the order user, start, end, matching body Order values 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_DtStart As Date, ByVal v_DTEnd As Date)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_DtStart = v_DtStart
            Me.v_DTEnd = v_DTEnd
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByDateRangeRequest
        
        ''' <summary>
        ''' Without a user field, the start date takes Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_DtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_DTEnd As Date
        
        ''' <summary>
        ''' Without arguments both dates stay at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DtStart As Date, ByVal v_DTEnd As Date)
            MyBase.New
            Me.v_DtStart = v_DtStart
            Me.v_DTEnd = v_DTEnd
        End Sub
    End Class
    
End Namespace
