Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Security
    
    ''' <summary>
    ''' Wrapped message contract: the body goes inside a GetUserFormPermission element in the
    ''' tempuri.org namespace, and that name must match the operation the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserFormPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserFormPermissionRequest
        
        ''' <summary>
        ''' Order fixes the element sequence inside the wrapper, so swapping Order values changes
        ''' the message and the service may not bind the fields. IsNullable sends Nothing as an
        ''' element marked xsi:nil instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        ''' <summary>
        ''' FormName has Order 1, so it follows UserID inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FormName As String
        
        ''' <summary>
        ''' XmlSerializer requires a parameterless constructor for the type, so keep this one.
        ''' </summary>
        Public Sub New()
            ' Chains to Object's constructor, so both fields start as Nothing. A request sent
            ' without setting them carries nil UserID and FormName elements.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a ready-to-send request in one step. The two arguments map one to one onto the
        ''' two body members.
        ''' </summary>
        Public Sub New(ByVal UserID As String, ByVal FormName As String)
            MyBase.New
            ' The parameters share the field names, so the Me. qualifier is what sends each value
            ' to its field. Without it the parameter would be assigned to itself and the field
            ' would stay Nothing.
            Me.UserID = UserID
            Me.FormName = FormName
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps four string members under the ValidateOnePortfolioUser operation name. The service's
    ''' reply comes back as ValidateOnePortfolioUserResponse, which holds a single Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOnePortfolioUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateOnePortfolioUserRequest
        
        ''' <summary>
        ''' Field names become the XML element names, so renaming one, even changing its casing,
        ''' changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUsername As String
        
        ''' <summary>
        ''' Order 1 places the email directly after the username inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEmail As String
        
        ''' <summary>
        ''' With Order 2 the first name is the third element. Its capital N differs from the
        ''' lowercase n in v_sLastname, and the service matches each name exactly as written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFirstName As String
        
        ''' <summary>
        ''' Order 3 makes the last name the final element of the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLastname As String
        
        ''' <summary>
        ''' Needed so the serializer can create the object. All four fields start as Nothing until
        ''' they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, so a positional call fills username, email,
        ''' first name and last name in that sequence.
        ''' </summary>
        Public Sub New(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String)
            MyBase.New
            ' As in GetUserFormPermissionRequest, Me. tells each field apart from the parameter
            ' that shares its name.
            Me.v_sUsername = v_sUsername
            Me.v_sEmail = v_sEmail
            Me.v_sFirstName = v_sFirstName
            Me.v_sLastname = v_sLastname
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper name must match the UpdateUserRole operation, and v_sUser is sent before
    ''' v_sRole.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUserRoleRequest
        
        ''' <summary>
        ''' v_sUser is also the element name in DelUserRoleByUserIDRequest. The two do not clash
        ''' because each sits inside its own wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Order 1 keeps the role as the second and last element of the UpdateUserRole body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRole As String
        
        ''' <summary>
        ''' Leaves both v_sUser and v_sRole as Nothing until the caller assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes user then role, the same order as the elements on the wire.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String, ByVal v_sRole As String)
            MyBase.New
            Me.v_sUser = v_sUser
            Me.v_sRole = v_sRole
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single AuthenticationString under the UpdateSession operation name. The matching
    ''' reply, UpdateSessionResponse, carries no data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSessionRequest
        
        ''' <summary>
        ''' The only body member of this request. It is sent as the caller supplied it, and nothing
        ''' in this class checks or changes its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AuthenticationString As String
        
        ''' <summary>
        ''' Parameterless form for the serializer. AuthenticationString stays Nothing until it is
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut that fills the single body member.
        ''' </summary>
        Public Sub New(ByVal AuthenticationString As String)
            MyBase.New
            Me.AuthenticationString = AuthenticationString
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply is just an empty wrapper element. Receiving it tells the
    ''' caller only that the operation finished.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSessionResponse
        
        ''' <summary>
        ''' There is nothing to initialize, but the serializer still needs this constructor to
        ''' create the reply object when reading it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetUserFormPermissionRequest. Its result element is the operation name with a
    ''' Result suffix, the pattern that every reply carrying data in this file follows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserFormPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserFormPermissionResponse
        
        ''' <summary>
        ''' A typed DataTable from dsClSecurity, carried through XML serialization. A nil element
        ''' comes back as Nothing rather than as an empty table, so a reader has to tell those two
        ''' cases apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserFormPermissionResult As RS_Security.dsClSecurity.v_UserRolePermissionDataTable
        
        ''' <summary>
        ''' Parameterless constructor used when the reply is deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as given. No copy is made, so later changes to that table
        ''' show through this reply.
        ''' </summary>
        Public Sub New(ByVal GetUserFormPermissionResult As RS_Security.dsClSecurity.v_UserRolePermissionDataTable)
            MyBase.New
            Me.GetUserFormPermissionResult = GetUserFormPermissionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the operation is picked by the wrapper name alone. An empty
    ''' GetClientAppVersion element is still sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientAppVersion", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetClientAppVersionRequest
        
        ''' <summary>
        ''' There is nothing to set. The constructor exists so the request can be created and
        ''' serialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetClientAppVersionRequest, holding one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientAppVersionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetClientAppVersionResponse
        
        ''' <summary>
        ''' The version arrives as a plain string. Nothing in this class parses it or compares it
        ''' with anything.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientAppVersionResult As String
        
        ''' <summary>
        ''' Used when the reply is read off the wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single result field directly.
        ''' </summary>
        Public Sub New(ByVal GetClientAppVersionResult As String)
            MyBase.New
            Me.GetClientAppVersionResult = GetClientAppVersionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same empty-body shape as GetClientAppVersionRequest, under the GetServerName
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetServerNameRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetServerNameRequest. Its one string element can arrive nil, which gives Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetServerNameResponse
        
        ''' <summary>
        ''' The sole member at Order 0, so it is the only child of the GetServerNameResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetServerNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetServerNameResult As String)
            MyBase.New
            Me.GetServerNameResult = GetServerNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty request under the GetServerLocal wrapper name, because the operation takes no input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerLocal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetServerLocalRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply paired with GetServerLocalRequest. Its one field has to stay named
    ''' GetServerLocalResult to match the element the service returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerLocalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetServerLocalResponse
        
        ''' <summary>
        ''' A nil element in the reply deserializes to Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetServerLocalResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetServerLocalResult As String)
            MyBase.New
            Me.GetServerLocalResult = GetServerLocalResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetDomain takes no input, so the wrapper element is sent with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDomain", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDomainRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding a single GetDomainResult string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDomainResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDomainResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDomainResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDomainResult As String)
            MyBase.New
            Me.GetDomainResult = GetDomainResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty request under the GetRoleSource wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRoleSource", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRoleSourceRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding a single GetRoleSourceResult string. Like the other string replies, it can
    ''' hold Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRoleSourceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRoleSourceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRoleSourceResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRoleSourceResult As String)
            MyBase.New
            Me.GetRoleSourceResult = GetRoleSourceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ValidateOnePortfolioUserRequest. Its one member is a Boolean rather than a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateOnePortfolioUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ValidateOnePortfolioUserResponse
        
        ''' <summary>
        ''' Boolean is a value type and cannot be Nothing, so this member has no IsNullable setting.
        ''' If the element is missing from the reply, the field keeps its default of False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ValidateOnePortfolioUserResult As Boolean
        
        ''' <summary>
        ''' With this constructor the result starts as False until deserialization or the caller
        ''' sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateOnePortfolioUserResult As Boolean)
            MyBase.New
            Me.ValidateOnePortfolioUserResult = ValidateOnePortfolioUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply, because UpdateUserRole returns no data, only completion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUserRoleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped under DelUserRoleByUserID with a single body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelUserRoleByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DelUserRoleByUserIDRequest
        
        ''' <summary>
        ''' The sole member, so it is the only child element of the DelUserRoleByUserID wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request around one user value.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String)
            MyBase.New
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply, so a call returns nothing the caller can inspect beyond the fact that it
    ''' completed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelUserRoleByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DelUserRoleByUserIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
