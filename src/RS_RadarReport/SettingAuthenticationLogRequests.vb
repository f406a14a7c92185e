' Defines three request message contracts for an authentication-log service: one filters by user
' and event type, one by user and date range, and one by date range alone. Each class is wrapped,
' so its public fields are sent as child elements of one wrapper element named by WrapperName, in
' ascending Order. The classes share no state: a caller fills one through its field constructor
' and sends it to the operation that matches its wrapper name.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' The wrapper name and namespace set the element that encloses the body, and they are sent
    ''' exactly as written, including letter case.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeRequest
        
        ''' <summary>
        ''' Order 0 puts the user ahead of the event type. Under XML serialization, IsNullable makes
        ''' Nothing go out as an explicit nil element rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventType As String
        
        ''' <summary>
        ''' Leaves both fields Nothing, which gives a serializer an empty object to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because the parameters share the field names and would otherwise shadow
        ''' them.
        ''' </summary>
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Date is a value type, so it takes no nullable marking, and an unset field is sent as
        ''' midnight on 1 January of year 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_DtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_DTEnd As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        ''' With no user field, the start date takes Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_DtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_DTEnd As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the range exactly as given, without checking that the start date comes before the
        ''' end date.
        ''' </summary>
        Public Sub New(ByVal v_DtStart As Date, ByVal v_DTEnd As Date)
            MyBase.New
            Me.v_DtStart = v_DtStart
            Me.v_DTEnd = v_DTEnd
        End Sub
    End Class
    
End Namespace
