Option Strict On
Option Explicit On


Namespace RS_Common
    
    ''' <summary>
    ''' Wraps its body in one GetUserFormPermission element in the tempuri namespace, so changing
    ''' WrapperName or WrapperNamespace changes what the service receives. The debugger steps over
    ''' its members, and the editor hides the class from default completion lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserFormPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserFormPermissionRequest
        
        
        ''' <summary>
        ''' Order sets the element sequence inside the wrapper, and the field name becomes the
        ''' element name. Changing either one changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        ''' <summary>
        ''' Sent second, after UserID. IsNullable makes a Nothing value appear as an element marked
        ''' nil rather than being left out, when this class goes through the XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FormName As String
        
        ''' <summary>
        ''' Leaves both fields Nothing, so both go out as nil elements unless the caller sets them
        ''' first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Values are stored as given, with no checks. A Nothing argument is sent as a nil element.
        ''' </summary>
        Public Sub New(ByVal UserID As String, ByVal FormName As String)
            MyBase.New
            Me.UserID = UserID
            Me.FormName = FormName
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the four fields in a ValidateOnePortfolioUser element in the tempuri namespace, with
    ''' the same debugger and editor attributes as the other request classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOnePortfolioUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateOnePortfolioUserRequest
        
        
        ''' <summary>
        ''' The four body elements go in this fixed order: user name, e-mail, first name, last name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUsername As String
        
        ''' <summary>
        ''' Order 1 places the e-mail element directly after the user name element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFirstName As String
        
        ''' <summary>
        ''' This field is spelled with a lowercase n, unlike v_sFirstName. Because the field name
        ''' becomes the element name, keep that spelling as it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLastname As String
        
        ''' <summary>
        ''' Leaves all four fields Nothing, so any field left unset goes out as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are copied into the fields in parameter order with no checks. All four are
        ''' String, so swapped arguments still compile and are sent under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String)
            MyBase.New
            Me.v_sUsername = v_sUsername
            Me.v_sEmail = v_sEmail
            Me.v_sFirstName = v_sFirstName
            Me.v_sLastname = v_sLastname
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the user and role values in an UpdateUserRole element in the tempuri namespace.
    ''' Renaming the class leaves the message on the wire unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUserRoleRequest
        
        
        ''' <summary>
        ''' The user element comes first and the role second, both in the tempuri namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Sent second, and written as a nil element when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRole As String
        
        ''' <summary>
        ''' Leaves both fields Nothing until the caller sets them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both values as given. Since both are String, passing the role first still
        ''' compiles and would send the values swapped.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_sRole As String)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_sRole = v_sRole
        End Sub
    End Class
    
End Namespace
