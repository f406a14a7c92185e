Option Strict On
Option Explicit On

'Message contracts of the Setting contract (ISettingService) that the client wrappers fill and read.

Namespace RS_Setting
    
    ''' <summary>
    ''' The request has no body members, so the wrapped body is an empty Get_UserList element and
    ''' the wrapper name alone selects the operation. The EditorBrowsable Advanced setting hides the
    ''' type from default IntelliSense lists. In this file only request classes carry it, so callers
    ''' normally reach it through the generated client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserListRequest
        
        ''' <summary>
        ''' Message-contract deserialization needs a public parameterless constructor so it can
        ''' create the instance empty and then set the body members. DebuggerStepThrough on the
        ''' class makes the debugger step over this body instead of stopping in it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply body is a Get_UserListResponse element in the same XML namespace as the request
    ''' wrapper. XML names are case-sensitive, so the wrapper name must match the service's spelling
    ''' exactly or the reply will not bind to this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserListResponse
        
        ''' <summary>
        ''' The element name comes from the field name, so it must stay Get_UserListResult to match
        ''' what the service writes. With IsNullable true, a Nothing table is written as an element
        ''' marked xsi:nil rather than being left out. A receiver can therefore tell a nil result
        ''' from an empty table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserListResult As SylaNia.RS_Setting.dsClSecurity._UserDataTable
        
        ''' <summary>
        ''' When a reply is read, the instance is created through this constructor with the table
        ''' still Nothing. The field is assigned only if the body carries a non-nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A DataTable is a reference type, so this stores the caller's table itself and does not
        ''' copy it. Rows added to that table after construction still appear when the message is
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal Get_UserListResult As SylaNia.RS_Setting.dsClSecurity._UserDataTable)
            MyBase.New
            Me.Get_UserListResult = Get_UserListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Fetches one user. The body is a Get_UserByUserID wrapper holding a single v_UserID element
    ''' at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserByUserIDRequest
        
        ''' <summary>
        ''' The v_UserID field name is the element name on the wire and must keep this exact
        ''' spelling and case to match the service's parameter. A Nothing value is sent as a nil
        ''' element, which differs from an empty string, so the two reach the service as different
        ''' inputs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_UserID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the only body member in one step; it is otherwise the same as creating the message
        ''' empty and setting v_UserID afterwards.
        ''' </summary>
        Public Sub New(ByVal v_UserID As String)
            MyBase.New
            Me.v_UserID = v_UserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the same user DataTable type as Get_UserList, so rows from a single-user lookup and
    ''' from the full list share one schema and can be handled by the same code. This class only
    ''' mirrors whatever the reply carries, whether a nil element or a table with zero or more rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserByUserIDResponse
        
        ''' <summary>
        ''' Reading the result needs a check for Nothing before touching Rows, because IsNullable
        ''' allows the service to send a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserByUserIDResult As SylaNia.RS_Setting.dsClSecurity._UserDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserByUserIDResult As SylaNia.RS_Setting.dsClSecurity._UserDataTable)
            MyBase.New
            Me.Get_UserByUserIDResult = Get_UserByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a whole user DataTable in one body member, so the caller decides what the service
    ''' receives by what the table holds when the message is serialized. A DataTable writes its own
    ''' XML, including its schema, through its XML serialization support.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRequest
        
        ''' <summary>
        ''' Several update requests below name their member v_DT, each with a different table type.
        ''' Only the wrapper element tells the service which operation and which table shape it is
        ''' receiving.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._UserDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is held by reference. Changing it between construction and the client call
        ''' changes what is sent.
        ''' </summary>
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._UserDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply has no body members. Receiving this empty Update_UserResponse wrapper tells the
    ''' caller only that the service answered normally, since a failed call arrives as a fault
    ''' instead of this message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes no arguments; the empty Get_UserSessions wrapper is the whole request body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserSessions", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserSessionsRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike most replies in this file, the result here is an array of UserSecurityInfo objects
    ''' rather than a typed DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserSessionsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserSessionsResponse
        
        ''' <summary>
        ''' XmlArray writes the array as one wrapper element with a child element per item. With
        ''' IsNullable true, a Nothing array is sent as a nil element, while a zero-length array is
        ''' sent as an empty wrapper. After reading, callers can therefore get either Nothing or an
        ''' empty array and should handle both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Get_UserSessionsResult() As SylaNia.RS_Setting.UserSecurityInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types in VB, so the field shares the caller's array. Changing one
        ''' of its elements before the message is serialized changes what is sent.
        ''' </summary>
        Public Sub New(ByVal Get_UserSessionsResult As SylaNia.RS_Setting.UserSecurityInfo())
            MyBase.New
            Me.Get_UserSessionsResult = Get_UserSessionsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Because the message is wrapped, the body is a single RemoveUserSession element in the
    ''' tempuri namespace. It holds UserId and then clientIpAddress in the Order sequence. Renaming
    ''' either field changes the element name on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionRequest
        
        ''' <summary>
        ''' Both members are strings and either may be Nothing. A Nothing member is still written,
        ''' as a nil element, so the receiver always sees two elements in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientIpAddress As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameterless constructor above is what serialization uses. This one fills both body
        ''' members in one step.
        ''' </summary>
        Public Sub New(ByVal UserId As String, ByVal clientIpAddress As String)
            MyBase.New
            Me.UserId = UserId
            Me.clientIpAddress = clientIpAddress
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply's body holds the Boolean outcome of the session removal in a
    ''' RemoveUserSessionResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionResponse
        
        ''' <summary>
        ''' The field is a value type, so it has no IsNullable setting and the element is always
        ''' written. A message built with the parameterless constructor, or one whose element was
        ''' never assigned, holds False, and that cannot be told apart from a genuine False reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RemoveUserSessionResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Boolean result directly; with the parameterless constructor the field would
        ''' stay at its default of False.
        ''' </summary>
        Public Sub New(ByVal RemoveUserSessionResult As Boolean)
            MyBase.New
            Me.RemoveUserSessionResult = RemoveUserSessionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the role list with an empty body, in the same way as Get_UserList.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Role replies use their own DataTable type, distinct from the user table, so user and role
    ''' results cannot be assigned to each other's fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleListResponse
        
        ''' <summary>
        ''' A nil element leaves this field Nothing, so callers reading Rows need a null check
        ''' first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserRoleListResult As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserRoleListResult As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable)
            MyBase.New
            Me.Get_UserRoleListResult = Get_UserRoleListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Fetches roles by one role ID sent in the v_sRoleID element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleByRoleIDRequest
        
        ''' <summary>
        ''' The role ID travels as a string and nothing in this class checks its format. Any parsing
        ''' or validation happens wherever the service reads the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRoleID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRoleID As String)
            MyBase.New
            Me.v_sRoleID = v_sRoleID
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the same role table type as Get_UserRoleList, so a single-role lookup and the full
    ''' list can be handled by the same code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRoleByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRoleByRoleIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserRoleByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given role table by reference so that it can be returned to the caller
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal Get_UserRoleByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable)
            MyBase.New
            Me.Get_UserRoleByRoleIDResult = Get_UserRoleByRoleIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a role DataTable in v_DT. It shares the member name with the other update requests but
    ''' has the role table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRoleRequest
        
        ''' <summary>
        ''' The element is named v_DT, and the wrapper Update_UserRole is what tells it apart from
        ''' the user, permission and other updates that use the same member name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._UserRoleDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply; a normal return carries no data beyond the fact that the service answered.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRoleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests role permissions by role ID. The v_sRoleID element name also appears in the role
    ''' and user-role lookups, so only this wrapper name routes the call to the permission query.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByRoleIDRequest
        
        ''' <summary>
        ''' Must keep the exact name v_sRoleID. A different casing would be a different XML element
        ''' and would not match the service's parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRoleID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRoleID As String)
            MyBase.New
            Me.v_sRoleID = v_sRoleID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries a role-permission DataTable in a Get_User_RolePermissionByRoleIDResult
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByRoleIDResponse
        
        ''' <summary>
        ''' This role-permission table type is also returned by the item-ID lookup, so results from
        ''' both queries share columns and can go into the same handling code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_RolePermissionByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_RolePermissionByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable)
            MyBase.New
            Me.Get_User_RolePermissionByRoleIDResult = Get_User_RolePermissionByRoleIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same permission query keyed by an item ID instead of a role ID; the argument goes in a
    ''' v_sItemID element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByItemID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByItemIDRequest
        
        ''' <summary>
        ''' The item ID is a string; passing Nothing sends a nil element rather than an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sItemID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sItemID As String)
            MyBase.New
            Me.v_sItemID = v_sItemID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the item-ID lookup; it is structurally the same as the role-ID response, and
    ''' only the wrapper and result element names differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_RolePermissionByItemIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_RolePermissionByItemIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_RolePermissionByItemIDResult As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the permission table, so the caller and the message share one table
        ''' object.
        ''' </summary>
        Public Sub New(ByVal Get_User_RolePermissionByItemIDResult As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable)
            MyBase.New
            Me.Get_User_RolePermissionByItemIDResult = Get_User_RolePermissionByItemIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Writes back a role-permission table through v_DT. It is the counterpart of the two
    ''' permission lookups, which return the same table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_RolePermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_RolePermissionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._User_RolePermissionDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply body for the permission update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_RolePermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_RolePermissionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Looks up UserFundGrp rows by one string argument carried in the v_sID element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByIDRequest
        
        ''' <summary>
        ''' The element is v_sID, not v_sUserID or v_sRoleID. Each request's element name is fixed
        ''' independently and must match its own operation's parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sID As String)
            MyBase.New
            Me.v_sID = v_sID
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds a UserFundGrp DataTable in a Get_User_UserFundGrpByIDResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserFundGrpByIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_UserFundGrpByIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable)
            MyBase.New
            Me.Get_User_UserFundGrpByIDResult = Get_User_UserFundGrpByIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply has its own wrapper, Get_User_UserFundGrpByID_FundGrpResponse, while carrying the
    ''' same table type as the ByID reply. Because the wrapper names differ, the two response
    ''' classes cannot be swapped even though their payloads match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpByID_FundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpByID_FundGrpResponse
        
        ''' <summary>
        ''' The result element name includes the _FundGrp suffix and has to keep it for the reply to
        ''' bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserFundGrpByID_FundGrpResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_UserFundGrpByID_FundGrpResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable)
            MyBase.New
            Me.Get_User_UserFundGrpByID_FundGrpResult = Get_User_UserFundGrpByID_FundGrpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests all UserFundGrp rows with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The table type matches the two keyed lookups above, so the full list and the filtered
    ''' results can share handling code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserFundGrpResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserFundGrpResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_UserFundGrpResult As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable)
            MyBase.New
            Me.Get_User_UserFundGrpResult = Get_User_UserFundGrpResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a UserFundGrp table for the service to apply, using the common v_DT member name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserFundGrpRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._User_UserFundGrpDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the UserFundGrp update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserFundGrpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' User-role query by role ID. Its v_sRoleID member shares the name used by the role and
    ''' permission lookups, and the wrapper selects this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByRoleID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByRoleIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRoleID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sRoleID As String)
            MyBase.New
            Me.v_sRoleID = v_sRoleID
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a User_UserRole table in a Get_User_UserRoleByRoleIDResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByRoleIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByRoleIDResponse
        
        ''' <summary>
        ''' The lookups by role ID and by user ID both produce this type, so their results can be
        ''' combined or compared directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserRoleByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_UserRoleByRoleIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable)
            MyBase.New
            Me.Get_User_UserRoleByRoleIDResult = Get_User_UserRoleByRoleIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The same user-role query keyed by user.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByUserIDRequest
        
        ''' <summary>
        ''' This member is named UserID, without the v_ prefix used by most other requests here. The
        ''' element on the wire is therefore UserID, and renaming it to match the others would break
        ''' the match with the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets UserID in one step; with the parameterless constructor the member would stay
        ''' Nothing and be sent as a nil element.
        ''' </summary>
        Public Sub New(ByVal UserID As String)
            MyBase.New
            Me.UserID = UserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors the role-ID response, differing only in the wrapper and result element names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_UserRoleByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_UserRoleByUserIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_UserRoleByUserIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_UserRoleByUserIDResult As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable)
            MyBase.New
            Me.Get_User_UserRoleByUserIDResult = Get_User_UserRoleByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a User_UserRole table through v_DT for the service to apply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserRole", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserRoleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._User_UserRoleDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the user-role update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_UserRoleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_UserRoleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Dashboard reply for a lookup by ID and type, returning a User_DashBoard table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_TypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_TypeResponse
        
        ''' <summary>
        ''' The result element name keeps the _Type suffix, which separates it from the _Item
        ''' variant below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_DashBoardByID_TypeResult As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_DashBoardByID_TypeResult As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable)
            MyBase.New
            Me.Get_User_DashBoardByID_TypeResult = Get_User_DashBoardByID_TypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The same table type as the _Type reply under a different wrapper name. A reply meant for one
    ''' class will not bind to the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_DashBoardByID_ItemResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_DashBoardByID_ItemResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_DashBoardByID_ItemResult As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_DashBoardByID_ItemResult As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable)
            MyBase.New
            Me.Get_User_DashBoardByID_ItemResult = Get_User_DashBoardByID_ItemResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a User_DashBoard table through v_DT; the lookup replies above return the same table
    ''' type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_DashBoard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_DashBoardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._User_DashBoardDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the dashboard update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_User_DashBoardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_User_DashBoardResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the permission list with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPermission", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPermissionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Its UserPermission table type is separate from the role-permission table returned by the
    ''' permission lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPermissionResponse
        
        ''' <summary>
        ''' A nil element leaves the field Nothing, so readers must check for Nothing before
        ''' enumerating rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserPermissionResult As SylaNia.RS_Setting.dsClSecurity._UserPermissionDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserPermissionResult As SylaNia.RS_Setting.dsClSecurity._UserPermissionDataTable)
            MyBase.New
            Me.Get_UserPermissionResult = Get_UserPermissionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Password-history lookup by user. The string argument is carried in a v_sUserID element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDRequest
        
        ''' <summary>
        ''' Note the s in v_sUserID. It differs from v_UserID in Get_UserByUserIDRequest, and each
        ''' must keep its own spelling to match its operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a UserPasswordHst table in a Get_UserPasswordHstByUserIDResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserPasswordHstByUserIDResult As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserPasswordHstByUserIDResult As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable)
            MyBase.New
            Me.Get_UserPasswordHstByUserIDResult = Get_UserPasswordHstByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' It has the same shape as Get_UserPasswordHstByUserIDRequest, with one v_sUserID string. Only
    ''' the wrapper name, ending in All, tells the service which query to run.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDAll", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDAllRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    ''' <summary>
    ''' Same table type as the non-All reply, so rows from both can be handled alike, while the
    ''' wrapper names keep the two replies apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserPasswordHstByUserIDAllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserPasswordHstByUserIDAllResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserPasswordHstByUserIDAllResult As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserPasswordHstByUserIDAllResult As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable)
            MyBase.New
            Me.Get_UserPasswordHstByUserIDAllResult = Get_UserPasswordHstByUserIDAllResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a UserPasswordHst table back through v_DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserPasswordHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserPasswordHstRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._UserPasswordHstDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the password-history update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserPasswordHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserPasswordHstResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the restricted-password list with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRestrictedPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRestrictedPasswordRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a UserRestrictedPassword table in a Get_UserRestrictedPasswordResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_UserRestrictedPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_UserRestrictedPasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_UserRestrictedPasswordResult As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_UserRestrictedPasswordResult As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable)
            MyBase.New
            Me.Get_UserRestrictedPasswordResult = Get_UserRestrictedPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Lookup by name in the restricted-password data. The single string argument travels in an
    ''' element called Pass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSTPasswordByName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSTPasswordByNameRequest
        
        ''' <summary>
        ''' The element name is Pass, so this member must not be renamed even if the argument's
        ''' meaning is clearer under another name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Pass As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Pass As String)
            MyBase.New
            Me.Pass = Pass
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the same UserRestrictedPassword table type as Get_UserRestrictedPassword, so a
    ''' filtered lookup and the full list share one schema.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSTPasswordByNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSTPasswordByNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRSTPasswordByNameResult As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRSTPasswordByNameResult As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable)
            MyBase.New
            Me.GetRSTPasswordByNameResult = GetRSTPasswordByNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Writes back a UserRestrictedPassword table. Unlike most update requests here, the member is
    ''' named DT rather than v_DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRestrictedPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRestrictedPasswordRequest
        
        ''' <summary>
        ''' The element on the wire is DT, and it must stay so. Aligning it with the v_DT members
        ''' used elsewhere would change the element name the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As SylaNia.RS_Setting.dsClSecurity._UserRestrictedPasswordDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the restricted-password update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserRestrictedPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserRestrictedPasswordResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a UserAuthenticationLog table through v_DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserAuthenticationLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserAuthenticationLogRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply; the caller learns only that the service answered, not what it stored.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_UserAuthenticationLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Update_UserAuthenticationLogResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Authentication-log reply for the query by user ID and event type. It returns the same table
    ''' type that the log update request sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AuthenticationLogByU_ID_Event_TypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AuthenticationLogByU_ID_Event_TypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_AuthenticationLogByU_ID_Event_TypeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_AuthenticationLogByU_ID_Event_TypeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable)
            MyBase.New
            Me.Get_User_AuthenticationLogByU_ID_Event_TypeResult = Get_User_AuthenticationLogByU_ID_Event_TypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper and result names spell AUthentication with two capitals. XML names are
    ''' case-sensitive, so this casing must stay exactly as written to match the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByU_ID_DateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByU_ID_DateRangeResponse
        
        ''' <summary>
        ''' The field name carries the same AUthentication casing because it is also the result
        ''' element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_AUthenticationLogByU_ID_DateRangeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_AUthenticationLogByU_ID_DateRangeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable)
            MyBase.New
            Me.Get_User_AUthenticationLogByU_ID_DateRangeResult = Get_User_AUthenticationLogByU_ID_DateRangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' A date-range-only log query that returns the same UserAuthenticationLog table. Like the
    ''' reply above, its names keep the AUthentication casing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_User_AUthenticationLogByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_User_AUthenticationLogByDateRangeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_User_AUthenticationLogByDateRangeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_User_AUthenticationLogByDateRangeResult As SylaNia.RS_Setting.dsClSecurity._UserAuthenticationLogDataTable)
            MyBase.New
            Me.Get_User_AUthenticationLogByDateRangeResult = Get_User_AUthenticationLogByDateRangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Audit-log reply for a date-range query. Its table type comes from the dsSDFGeneral dataset
    ''' rather than the security or setting datasets, so changes to that dataset affect all four
    ''' audit replies below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeResponse
        
        ''' <summary>
        ''' With IsNullable true, a Nothing result arrives as a nil element and leaves this field
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaAAAAuditLogByDateRangeResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaAAAAuditLogByDateRangeResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable)
            MyBase.New
            Me.GetaaAAAAuditLogByDateRangeResult = GetaaAAAAuditLogByDateRangeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same audit table type as the plain date-range reply; only the wrapper and result element
    ''' names, with the added User suffix, differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaAAAAuditLogByDateRangeUserResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaAAAAuditLogByDateRangeUserResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable)
            MyBase.New
            Me.GetaaAAAAuditLogByDateRangeUserResult = GetaaAAAAuditLogByDateRangeUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The UserTable variant carries the same table type. Its distinct wrapper name keeps its reply
    ''' from binding to the other audit classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeUserTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeUserTableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaAAAAuditLogByDateRangeUserTableResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaAAAAuditLogByDateRangeUserTableResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable)
            MyBase.New
            Me.GetaaAAAAuditLogByDateRangeUserTableResult = GetaaAAAAuditLogByDateRangeUserTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The fourth audit reply shares the table type. As with the others, its names must match the
    ''' service exactly, since nothing else tells these replies apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaAAAAuditLogByDateRangeTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetaaAAAAuditLogByDateRangeTableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaAAAAuditLogByDateRangeTableResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaAAAAuditLogByDateRangeTableResult As SylaNia.dsSDFGeneral.aaAAAAuditLogDataTable)
            MyBase.New
            Me.GetaaAAAAuditLogByDateRangeTableResult = GetaaAAAAuditLogByDateRangeTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests cycle details for one integer cycle number.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsRequest
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so there is no IsNullable setting and the element is
        ''' always sent. A request built with the parameterless constructor sends 0, which the
        ''' service receives as a real value rather than as a missing argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the cycle number directly; this is the way to avoid sending the default 0.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns an aaAAACycleSdf table from the dsClSetting dataset, which is separate from the
    ''' dsClSecurity tables used by the user and role calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleDetailsResult As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCycleDetailsResult As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable)
            MyBase.New
            Me.GetCycleDetailsResult = GetCycleDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The cycle-sequence update reply has no body members, so it carries nothing beyond the fact
    ''' that the service answered.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleSequenceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleSequenceResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the cycle list with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same cycle table type as GetCycleDetails, so the full list and the single-cycle result share
    ''' columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleResult As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCycleResult As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable)
            MyBase.New
            Me.GetCycleResult = GetCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a cycle table through v_DT for the service to apply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As SylaNia.RS_Setting.dsClSetting._aaAAACycleSdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the cycle update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateCycleResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the full setting list with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a Setting table from dsClSetting; the by-name, by-type and email setting queries
    ''' below all return this same type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.GetSettingResult = GetSettingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Looks up settings by name. The name goes in a v_sSettingName element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingBySettingName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingBySettingNameRequest
        
        ''' <summary>
        ''' This element is v_sSettingName, with an s, while GetSettingOptionRequest uses
        ''' v_SettingName. The two are different XML names and neither may be changed to match the
        ''' other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettingName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sSettingName As String)
            MyBase.New
            Me.v_sSettingName = v_sSettingName
        End Sub
    End Class
    
    ''' <summary>
    ''' The by-name result is the same Setting table as the full list, so the same handling code
    ''' fits both.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingBySettingNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingBySettingNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingBySettingNameResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingBySettingNameResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.GetSettingBySettingNameResult = GetSettingBySettingNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests setting categories for one type string, sent in v_sType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SettingCategoryByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SettingCategoryByTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sType As String)
            MyBase.New
            Me.v_sType = v_sType
        End Sub
    End Class
    
    ''' <summary>
    ''' Categories come back as a SettingCategory table, a different type from the Setting table
    ''' even though the request uses the same v_sType member name as GetSettingByTypeRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_SettingCategoryByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Get_SettingCategoryByTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_SettingCategoryByTypeResult As SylaNia.RS_Setting.dsClSetting._SettingCategoryDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_SettingCategoryByTypeResult As SylaNia.RS_Setting.dsClSetting._SettingCategoryDataTable)
            MyBase.New
            Me.Get_SettingCategoryByTypeResult = Get_SettingCategoryByTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Looks up settings by type with a v_sType string. It shares the member name with the category
    ''' request but uses a different wrapper and returns a different table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingByTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sType As String)
            MyBase.New
            Me.v_sType = v_sType
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a Setting table, the same type as the other setting queries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingByTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingByTypeResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingByTypeResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.GetSettingByTypeResult = GetSettingByTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests email settings with an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingForEmail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingForEmailRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The email query returns the general Setting table type, so its rows have the same columns as
    ''' any other setting lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingForEmailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingForEmailResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingForEmailResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingForEmailResult As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.GetSettingForEmailResult = GetSettingForEmailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Requests the options for one setting, named in v_SettingName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingOption", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingOptionRequest
        
        ''' <summary>
        ''' The element is v_SettingName, without the s used in GetSettingBySettingNameRequest. It
        ''' has to match this operation's parameter as spelled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_SettingName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_SettingName As String)
            MyBase.New
            Me.v_SettingName = v_SettingName
        End Sub
    End Class
    
    ''' <summary>
    ''' Options come back as a SettingOption table, separate from the Setting table itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettingOptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSettingOptionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettingOptionResult As SylaNia.RS_Setting.dsClSetting._SettingOptionDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingOptionResult As SylaNia.RS_Setting.dsClSetting._SettingOptionDataTable)
            MyBase.New
            Me.GetSettingOptionResult = GetSettingOptionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply for the setting update by type has no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingByTypeResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Writes back a Setting table through a member named DT, like
    ''' Update_UserRestrictedPasswordRequest and unlike the v_DT updates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingRequest
        
        ''' <summary>
        ''' The element is DT. A Nothing table is sent as a nil element, so the service receives an
        ''' explicit null rather than a missing member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As SylaNia.RS_Setting.dsClSetting._SettingDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As SylaNia.RS_Setting.dsClSetting._SettingDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the setting update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSettingResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The SOD/EOD update reply carries no data in its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSODEODResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateSODEODResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries the string result of the encryption call in an EncryptStringResult
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EncryptStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EncryptStringResponse
        
        ''' <summary>
        ''' With IsNullable true, a Nothing result is written as a nil element. After reading, the
        ''' field is Nothing in that case and an empty string when the element is empty, so callers
        ''' should check both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EncryptStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EncryptStringResult As String)
            MyBase.New
            Me.EncryptStringResult = EncryptStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Counterpart of EncryptStringResponse, with the string result carried in a
    ''' DecryptStringResult element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DecryptStringResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DecryptStringResponse
        
        ''' <summary>
        ''' The same nil-versus-empty distinction applies here, so a Nothing result and an empty
        ''' string reach the caller as different values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DecryptStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DecryptStringResult As String)
            MyBase.New
            Me.DecryptStringResult = DecryptStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries a Boolean permission result for the item check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserItemPermissionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserItemPermissionResponse
        
        ''' <summary>
        ''' As a value type it is always written and never nil. A response that was never assigned
        ''' holds False, the same as an explicit denial, so False alone does not show that the
        ''' service actually returned a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetUserItemPermissionResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserItemPermissionResult As Boolean)
            MyBase.New
            Me.GetUserItemPermissionResult = GetUserItemPermissionResult
        End Sub
    End Class
    
End Namespace
