' Defines three wrapped message contracts, each serialized by the service model as one wrapper
' element whose public string fields become child elements in ascending Order. A caller builds one
' with the all-arguments constructor and passes it to an operation. On receipt, the parameterless
' constructor creates the object and the fields are then filled from the message body. The classes
' share no state and call nothing else.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' IsWrapped makes the body a single GetUserFormPermission element in the tempuri namespace, so
    ''' changing WrapperName or the namespace stops it matching what the other endpoint expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserFormPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserFormPermissionRequest
        
        ''' <summary>
        ''' Order 0 places UserID before FormName (Order 1) inside the wrapper, and changing these
        ''' values changes the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FormName As String
        
        ''' <summary>
        ''' Deserialization uses this empty constructor, and the fields stay Nothing until the body
        ''' is read into them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments exactly as given with no checks, so Nothing or empty strings pass
        ''' straight through.
        ''' </summary>
        Public Sub New(ByVal UserID As String, ByVal FormName As String)
            MyBase.New
            Me.UserID = UserID
            Me.FormName = FormName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOnePortfolioUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateOnePortfolioUserRequest
        
        ''' <summary>
        ''' The four fields are sent in Order 0 to 3: username, email, first name, then last name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUsername As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFirstName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLastname As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument positions follow the Order values, so the second argument, v_sEmail, becomes
        ''' the second body element.
        ''' </summary>
        Public Sub New(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String)
            MyBase.New
            Me.v_sUsername = v_sUsername
            Me.v_sEmail = v_sEmail
            Me.v_sFirstName = v_sFirstName
            Me.v_sLastname = v_sLastname
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUserRoleRequest
        
        ''' <summary>
        ''' v_sUser is written before v_sRole inside the UpdateUserRole wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRole As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both values as given, and nothing here limits the role string to any set of
        ''' allowed values.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_sRole As String)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_sRole = v_sRole
        End Sub
    End Class
    
End Namespace
