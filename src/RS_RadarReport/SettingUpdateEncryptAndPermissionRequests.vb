' Defines the request messages for five service operations: updating a setting by type, updating
' SODEOD, encrypting a string, decrypting a string and reading a user's item permission. Each
' class is a wrapped message contract, so its public fields become child elements of an element
' named by WrapperName in the tempuri.org namespace. Those children follow the Order values,
' starting at 0. Callers either fill the fields directly or pass every value to the second
' constructor. The message is then handed to the service proxy, which serializes it.
Namespace RS_RadarReport
    
    ''' <summary>
    ''' The body is a single UpdateSettingByType element that holds the type string followed by the
    ''' setting table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingByTypeRequest
        
        ''' <summary>
        ''' Order 0 puts this element first in the wrapper. With IsNullable set, a Nothing value is
        ''' written as an explicit nil element rather than left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_s_Type As String
        
        ''' <summary>
        ''' Order 1 places the table after the type, so the whole typed DataTable travels inside the
        ''' same wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As RS_RadarReport.dsClSetting._SettingDataTable
        
        ''' <summary>
        ''' This parameterless constructor lets the serializer create an empty message before it
        ''' assigns fields from the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored as given, without checks, so Nothing values reach the wire as
        ''' nil elements.
        ''' </summary>
        Public Sub New(ByVal v_s_Type As String, ByVal DT As RS_RadarReport.dsClSetting._SettingDataTable)
            MyBase.New
            Me.v_s_Type = v_s_Type
            Me.DT = DT
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSODEODRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strSODEOD As String
        
        ''' <summary>
        ''' This field is a value type and has no IsNullable setting, so it is always sent. When
        ''' only the parameterless constructor is used, it is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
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
    ''' Wraps the plain string and the key in an EncryptString element, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EncryptStringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' This class has the same field layout as EncryptStringRequest, and only the DecryptString
    ''' wrapper name sets the two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DecryptStringRequest
        
        ''' <summary>
        ''' Order 0 means the string to decrypt always comes before the key. Swapping the Order
        ''' values would reverse the element order that the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' Wraps the user identifier and then the item identifier in a GetUserItemPermission element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserItemPermissionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sItemID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments go straight into the fields, so the user ID must be passed first to match
        ''' Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sItemID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
            Me.v_sItemID = v_sItemID
        End Sub
    End Class
End Namespace
