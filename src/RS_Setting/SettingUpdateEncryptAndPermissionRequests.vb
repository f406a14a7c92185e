' Defines the request messages for five operations of a remote setting service: updating settings
' of a given type from a data table, updating a start/end-of-day value with a cycle number,
' encrypting and decrypting a string with a key, and looking up a user's permission on an item.
' Each class is a wrapped message contract. Its public fields are serialized as child elements of
' a wrapper element named after the operation, in the Order given on each field. Each class has a
' parameterless constructor for the serializer and a second constructor that fills every field in
' the same order as the body members.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' IsWrapped makes the wrapper name the outer element of the message body, so it must match the
    ''' operation the service expects; renaming it changes the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class UpdateSettingByTypeRequest
        
        ''' <summary>
        ''' Order 0 places this element first inside the wrapper. IsNullable makes a Nothing value
        ''' go out as an element marked nil rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_s_Type As String
        
        ''' <summary>
        ''' The whole typed settings table travels as the second body element, so that table's
        ''' schema is part of this message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public DT As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        ''' <summary>
        ''' The serializer needs this constructor to create an instance before it sets the fields
        ''' one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both fields are assigned as given with no checks, so Nothing arguments pass straight
        ''' through and are sent as nil elements.
        ''' </summary>
        Public Sub New(ByVal v_s_Type As String, ByVal DT As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.v_s_Type = v_s_Type
            Me.DT = DT
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class UpdateSODEODRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_strSODEOD As String
        
        ''' <summary>
        ''' Integer is a value type, so there is no IsNullable here, and an unset field is sent as
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public v_iCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_strSODEOD = v_strSODEOD
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same layout as the decrypt request, with the string first and the key second;
    ''' the two requests differ only in their wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class EncryptStringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sKey As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the body member Order values, so positional callers must give
        ''' the text before the key.
        ''' </summary>
        Public Sub New(ByVal v_sString As String, ByVal v_sKey As String)
            MyBase.New
            Me.v_sString = v_sString
            Me.v_sKey = v_sKey
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class DecryptStringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sKey As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sString As String, ByVal v_sKey As String)
            MyBase.New
            Me.v_sString = v_sString
            Me.v_sKey = v_sKey
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)> _
    Public Class GetUserItemPermissionRequest
        
        ''' <summary>
        ''' The user identifier is element 0 and the item identifier is element 1. Both are strings,
        ''' so swapping the constructor arguments would send them in the wrong roles without raising
        ''' any error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sUserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public v_sItemID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUserID As String, ByVal v_sItemID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
            Me.v_sItemID = v_sItemID
        End Sub
    End Class
    
End Namespace
