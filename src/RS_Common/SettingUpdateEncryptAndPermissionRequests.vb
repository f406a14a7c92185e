' Defines the request messages for five service operations: updating settings by type,
' UpdateSODEOD with a cycle number, encrypting and decrypting a string with a key, and looking up
' a user's permission on an item. Each class is a wrapped message contract, so its public fields
' become child elements of one wrapper element named after the operation, in the sequence set by
' each field's Order. The classes share no state and call nothing else. The parameterless
' constructor lets the serializer create an empty instance and fill its fields, and the second
' constructor lets callers set every body field in one step.
Imports SylaNia.FendarenCommon
Namespace RS_Common
    ''' <summary>
    ''' The UpdateSettingByType wrapper holds the type string first and the setting table second,
    ''' and the debugger steps over this class's members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateSettingByTypeRequest

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_s_Type As String

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public DT As dsClSetting._SettingDataTable

        ''' <summary>
        ''' Leaves both fields Nothing; with IsNullable set, the XML serializer writes them as nil
        ''' elements instead of leaving them out.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameters share the field names, so Me is needed to reach the fields. The table is
        ''' stored as the same reference the caller passed.
        ''' </summary>
        Public Sub New(ByVal v_s_Type As String, ByVal DT As dsClSetting._SettingDataTable)
            MyBase.New()
            Me.v_s_Type = v_s_Type
            Me.DT = DT
        End Sub
    End Class
    ''' <summary>
    ''' The UpdateSODEOD wrapper carries the string first and the cycle number second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEOD", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateSODEODRequest

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_strSODEOD As String

        ''' <summary>
        ''' Unlike the string fields, this Integer has no nullable setting and cannot be nil, so an
        ''' instance built with the parameterless constructor sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)> _
        Public v_iCycle As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' For New("x", 2), the wrapper holds the element with "x" at Order 0, then the element
        ''' with 2 at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_strSODEOD As String, ByVal v_iCycle As Integer)
            MyBase.New()
            Me.v_strSODEOD = v_strSODEOD
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    ''' <summary>
    ''' Has the same field layout as DecryptStringRequest, and the two messages differ only in their
    ''' wrapper name, EncryptString or DecryptString.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class EncryptStringRequest

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sString As String

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sKey As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores both arguments as given; an empty or Nothing string or key is not checked here
        ''' and goes to the service unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sString As String, ByVal v_sKey As String)
            MyBase.New()
            Me.v_sString = v_sString
            Me.v_sKey = v_sKey
        End Sub
    End Class
    ''' <summary>
    ''' Uses the DecryptString wrapper with the string at Order 0 and the key at Order 1, matching
    ''' EncryptStringRequest field for field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptString", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class DecryptStringRequest

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sString As String

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sKey As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Both parameters are strings, so swapping the string and key arguments still compiles but
        ''' sends each value in the other's element.
        ''' </summary>
        Public Sub New(ByVal v_sString As String, ByVal v_sKey As String)
            MyBase.New()
            Me.v_sString = v_sString
            Me.v_sKey = v_sKey
        End Sub
    End Class
    ''' <summary>
    ''' The GetUserItemPermission wrapper carries the user ID first and the item ID second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetUserItemPermissionRequest

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sUserID As String

        '''<summary>
        '''Optional field
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sItemID As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Both IDs are strings, so passing them in the wrong order compiles but sends the item ID
        ''' as the user ID.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String, ByVal v_sItemID As String)
            MyBase.New()
            Me.v_sUserID = v_sUserID
            Me.v_sItemID = v_sItemID
        End Sub
    End Class

End Namespace
