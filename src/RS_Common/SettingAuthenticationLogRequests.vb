' Defines three request messages for querying authentication log entries: by user and event type,
' by user and date range, or by date range alone. Each class is a wrapped message contract, so its
' public fields become child elements of one wrapper element in the tempuri namespace, in the
' sequence set by their Order values. Callers fill an instance through either constructor, and it
' is serialized into the SOAP body.
Option Strict On
Option Explicit On


Namespace RS_Common
    
    ''' <summary>
    ''' The wrapper name is sent literally, letter case included. Renaming the class leaves the wire
    ''' name alone, but editing this string changes it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_Type", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeRequest
        
        ''' <summary>
        ''' Order 0 puts the user element first. With IsNullable true, XmlSerializer writes a null
        ''' user as an element marked xsi:nil rather than dropping it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventType As String
        
        ''' <summary>
        ''' Leaves both strings at Nothing, so an unfilled request carries two nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me. is what directs each value to the field
        ''' rather than back to the parameter.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Date is a value type, so these fields are never null and are always written. The
        ''' parameterless constructor leaves them at Date.MinValue.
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
    
    ''' <summary>
    ''' This contract has no user field, so its body holds only the start date at Order 0 and the
    ''' end date at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByDateRangeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_DtStart As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_DTEnd As Date
        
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
