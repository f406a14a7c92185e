' Defines three wrapped SOAP request messages for a service client: one asks for a user's
' permission on a named form, one validates a portfolio user by username, email and names, and one
' assigns a role to a user. WCF wraps each class's public fields in an element named after its
' operation in the tempuri.org namespace, writing them by their Order values. Callers either set
' fields after the parameterless constructor or pass every value to the full one.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserFormPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUserFormPermissionRequest
        
        ''' <summary>
        ''' Order 0 puts UserID first inside the GetUserFormPermission wrapper, and IsNullable makes
        ''' a Nothing value go out as an element marked xsi:nil instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FormName As String
        
        ''' <summary>
        ''' Serializers create the message through this constructor, so both fields stay Nothing
        ''' until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter names match the field names, so the Me qualifier is what stores each value in
        ''' the field instead of back in the parameter.
        ''' </summary>
        Public Sub New(ByVal UserID As String, ByVal FormName As String)
            MyBase.New
            Me.UserID = UserID
            Me.FormName = FormName
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOnePortfolioUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ValidateOnePortfolioUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUsername As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFirstName As String
        
        ''' <summary>
        ''' Order 3 makes the last name the final element of the wrapper, after username, email and
        ''' first name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLastname As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments arrive in their serialized order, so a positional call matches the wire order.
        ''' </summary>
        Public Sub New(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String)
            MyBase.New
            Me.v_sUsername = v_sUsername
            Me.v_sEmail = v_sEmail
            Me.v_sFirstName = v_sFirstName
            Me.v_sLastname = v_sLastname
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUserRoleRequest
        
        ''' <summary>
        ''' An unset user or role is still sent, as a nil element, because both fields are nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRole As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUser As String, ByVal v_sRole As String)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_sRole = v_sRole
        End Sub
    End Class
    
End Namespace
