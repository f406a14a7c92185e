' Gives client code access to a remote security service over WCF. SecurityServiceClient wraps a
' ClientBase channel and offers most operations in two forms: a request/response message method,
' and a plain-parameter overload. That overload packs its arguments into a request object, sends
' it through the interface and unpacks the result. Every call, blocking or task-returning, ends at
' MyBase.Channel, so all operations on one instance share its endpoint, binding and channel state.
' UserSecurityInfo is an XML-serialized data object that reports each property change.
' RemoveUserSessionRequest is a wrapped message body with two ordered string members.
Namespace RS_RadarReport
    
    ''' <summary>
    ''' Proxy over one channel for the security contract; every method below uses that channel, so
    ''' once the channel is faulted or closed, none of them can be used until a new client is
    ''' created.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.RS_RadarReport.ISecurityService)
        Implements SylaNia.RS_RadarReport.ISecurityService
        
        ''' <summary>
        ''' Reads binding and address from the application configuration for this contract; this
        ''' form relies on there being a single matching client endpoint there.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, so one configuration file can hold
        ''' several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration endpoint but replaces its address with
        ''' the given URI string, so the server location can be chosen at run time.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but with an EndpointAddress object, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Direct pass-through: this operation already uses a plain return type, so no request
        ''' wrapper is needed, and the call blocks until the reply arrives.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements SylaNia.RS_RadarReport.ISecurityService.GetAuthenticationPeriod
            Return MyBase.Channel.GetAuthenticationPeriod
        End Function
        
        ''' <summary>
        ''' Returns the channel's task without awaiting it; the caller sees the value, or any
        ''' communication failure, only when it awaits the task.
        ''' </summary>
        Public Function GetAuthenticationPeriodAsync() As System.Threading.Tasks.Task(Of Integer) Implements SylaNia.RS_RadarReport.ISecurityService.GetAuthenticationPeriodAsync
            Return MyBase.Channel.GetAuthenticationPeriodAsync
        End Function
        
        ''' <summary>
        ''' Returns the time as reported by the server rather than the local clock, using the same
        ''' blocking pass-through as GetAuthenticationPeriod.
        ''' </summary>
        Public Function GetServerTime() As Date Implements SylaNia.RS_RadarReport.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime
        End Function
        
        Public Function GetServerTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements SylaNia.RS_RadarReport.ISecurityService.GetServerTimeAsync
            Return MyBase.Channel.GetServerTimeAsync
        End Function
        
        ''' <summary>
        ''' Message-level UpdateSession, bound to the interface member and hidden from ordinary
        ''' editor member lists; it is the one place where the synchronous UpdateSession call
        ''' reaches the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_ISecurityService_UpdateSession(ByVal request As SylaNia.RS_RadarReport.UpdateSessionRequest) As SylaNia.RS_RadarReport.UpdateSessionResponse Implements SylaNia.RS_RadarReport.ISecurityService.UpdateSession
            Return MyBase.Channel.UpdateSession(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: wraps the authentication string in a request and discards the
        ''' response, so callers get no result and learn of failure only through an exception.
        ''' </summary>
        Public Sub UpdateSession(ByVal AuthenticationString As String)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSessionRequest = New SylaNia.RS_RadarReport.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            ' The cast routes the call through the interface, so it lands on the message-level
            ' method above rather than on this Sub of the same interface name.
            CType(Me,SylaNia.RS_RadarReport.ISecurityService).UpdateSession(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level async form; the public overload below carries the interface name
        ''' UpdateSessionAsync but not this method name, so only the interface cast reaches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_ISecurityService_UpdateSessionAsync(ByVal request As SylaNia.RS_RadarReport.UpdateSessionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSessionResponse) Implements SylaNia.RS_RadarReport.ISecurityService.UpdateSessionAsync
            Return MyBase.Channel.UpdateSessionAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the Sub above, this returns the task of the full response, so callers can await
        ''' completion and observe errors.
        ''' </summary>
        Public Function UpdateSessionAsync(ByVal AuthenticationString As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateSessionResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateSessionRequest = New SylaNia.RS_RadarReport.UpdateSessionRequest()
            inValue.AuthenticationString = AuthenticationString
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).UpdateSessionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level Authentication; the brackets escape the name, and it shares that name with
        ''' the overload below, which is told apart only by its parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function [Authentication](ByVal request As SylaNia.RS_RadarReport.AuthenticationRequest) As SylaNia.RS_RadarReport.AuthenticationResponse Implements SylaNia.RS_RadarReport.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' Flattens an authentication request into five parameters; r_sErrMesg is ByRef so that the
        ''' service's error text can flow back to the caller as an out-style argument.
        ''' </summary>
        Public Function [Authentication](ByVal AuthenticationString As String, ByVal v_sIPAddress As String, ByVal v_sMachineName As String, ByRef r_sErrMesg As String, ByVal v_sClientAppVersion As String) As SylaNia.RS_RadarReport.ClassSecurityAuthenticationResult
            Dim inValue As SylaNia.RS_RadarReport.AuthenticationRequest = New SylaNia.RS_RadarReport.AuthenticationRequest()
            inValue.AuthenticationString = AuthenticationString
            inValue.v_sIPAddress = v_sIPAddress
            inValue.v_sMachineName = v_sMachineName
            ' The caller's current error string is also sent, which mirrors a by-reference
            ' parameter on the service side: whatever the caller passes in reaches the server.
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_sClientAppVersion = v_sClientAppVersion
            ' Blocks until the service replies; the whole response is kept because two values come
            ' back from it.
            Dim retVal As SylaNia.RS_RadarReport.AuthenticationResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).Authentication(inValue)
            ' Overwrites the caller's variable with the server's value, including Nothing if the
            ' response carries none; e.g. passing an empty string and receiving a message leaves
            ' that message in the caller's variable, next to the returned result object.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.AuthenticationResult
        End Function
        
        ''' <summary>
        ''' Authentication has only this message-level async form, so callers must fill an
        ''' AuthenticationRequest themselves. They then read both AuthenticationResult and
        ''' r_sErrMesg from the awaited response, since no ByRef argument is written back here.
        ''' </summary>
        Public Function AuthenticationAsync(ByVal request As SylaNia.RS_RadarReport.AuthenticationRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.AuthenticationResponse) Implements SylaNia.RS_RadarReport.ISecurityService.AuthenticationAsync
            Return MyBase.Channel.AuthenticationAsync(request)
        End Function
        
        ''' <summary>
        ''' Message-level form; it has the same name as the two-string overload below and is
        ''' distinguished only by its single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserFormPermission(ByVal request As SylaNia.RS_RadarReport.GetUserFormPermissionRequest) As SylaNia.RS_RadarReport.GetUserFormPermissionResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' Returns the permission rows for a user and form name as the typed data table carried in
        ''' the response; the dataset type defines what the rows mean.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal UserID As String, ByVal FormName As String) As SylaNia.RS_RadarReport.dsClSecurity.v_UserRolePermissionDataTable
            Dim inValue As SylaNia.RS_RadarReport.GetUserFormPermissionRequest = New SylaNia.RS_RadarReport.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            ' The interface cast ensures the request overload is chosen rather than this string
            ' overload.
            Dim retVal As SylaNia.RS_RadarReport.GetUserFormPermissionResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetUserFormPermission(inValue)
            Return retVal.GetUserFormPermissionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserFormPermissionAsync(ByVal request As SylaNia.RS_RadarReport.GetUserFormPermissionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserFormPermissionResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetUserFormPermissionAsync
            Return MyBase.Channel.GetUserFormPermissionAsync(request)
        End Function
        
        ''' <summary>
        ''' Async counterpart that returns the whole response task; callers read
        ''' GetUserFormPermissionResult after awaiting it.
        ''' </summary>
        Public Function GetUserFormPermissionAsync(ByVal UserID As String, ByVal FormName As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetUserFormPermissionResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetUserFormPermissionRequest = New SylaNia.RS_RadarReport.GetUserFormPermissionRequest()
            inValue.UserID = UserID
            inValue.FormName = FormName
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetUserFormPermissionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form with an empty request; the request object exists only because the
        ''' contract is message-based.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientAppVersion(ByVal request As SylaNia.RS_RadarReport.GetClientAppVersionRequest) As SylaNia.RS_RadarReport.GetClientAppVersionResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetClientAppVersion
            Return MyBase.Channel.GetClientAppVersion(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request, since the operation takes no inputs, and returns the string
        ''' result from the response.
        ''' </summary>
        Public Function GetClientAppVersion() As String
            Dim inValue As SylaNia.RS_RadarReport.GetClientAppVersionRequest = New SylaNia.RS_RadarReport.GetClientAppVersionRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetClientAppVersionResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetClientAppVersion(inValue)
            Return retVal.GetClientAppVersionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientAppVersionAsync(ByVal request As SylaNia.RS_RadarReport.GetClientAppVersionRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetClientAppVersionResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetClientAppVersionAsync
            Return MyBase.Channel.GetClientAppVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Parameterless async form; the message-level method still needs the empty request object.
        ''' </summary>
        Public Function GetClientAppVersionAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetClientAppVersionResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetClientAppVersionRequest = New SylaNia.RS_RadarReport.GetClientAppVersionRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetClientAppVersionAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerName(ByVal request As SylaNia.RS_RadarReport.GetServerNameRequest) As SylaNia.RS_RadarReport.GetServerNameResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetServerName
            Return MyBase.Channel.GetServerName(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetClientAppVersion: an empty request goes in and a single string comes
        ''' out.
        ''' </summary>
        Public Function GetServerName() As String
            Dim inValue As SylaNia.RS_RadarReport.GetServerNameRequest = New SylaNia.RS_RadarReport.GetServerNameRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetServerNameResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetServerName(inValue)
            Return retVal.GetServerNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerNameAsync(ByVal request As SylaNia.RS_RadarReport.GetServerNameRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetServerNameResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetServerNameAsync
            Return MyBase.Channel.GetServerNameAsync(request)
        End Function
        
        Public Function GetServerNameAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetServerNameResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetServerNameRequest = New SylaNia.RS_RadarReport.GetServerNameRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetServerNameAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerLocal(ByVal request As SylaNia.RS_RadarReport.GetServerLocalRequest) As SylaNia.RS_RadarReport.GetServerLocalResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetServerLocal
            Return MyBase.Channel.GetServerLocal(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern as GetServerName, returning the string result unchanged.
        ''' </summary>
        Public Function GetServerLocal() As String
            Dim inValue As SylaNia.RS_RadarReport.GetServerLocalRequest = New SylaNia.RS_RadarReport.GetServerLocalRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetServerLocalResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetServerLocal(inValue)
            Return retVal.GetServerLocalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerLocalAsync(ByVal request As SylaNia.RS_RadarReport.GetServerLocalRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetServerLocalResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetServerLocalAsync
            Return MyBase.Channel.GetServerLocalAsync(request)
        End Function
        
        Public Function GetServerLocalAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetServerLocalResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetServerLocalRequest = New SylaNia.RS_RadarReport.GetServerLocalRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetServerLocalAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDomain(ByVal request As SylaNia.RS_RadarReport.GetDomainRequest) As SylaNia.RS_RadarReport.GetDomainResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetDomain
            Return MyBase.Channel.GetDomain(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern; the returned string is whatever the service reports.
        ''' </summary>
        Public Function GetDomain() As String
            Dim inValue As SylaNia.RS_RadarReport.GetDomainRequest = New SylaNia.RS_RadarReport.GetDomainRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetDomainResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetDomain(inValue)
            Return retVal.GetDomainResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDomainAsync(ByVal request As SylaNia.RS_RadarReport.GetDomainRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDomainResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetDomainAsync
            Return MyBase.Channel.GetDomainAsync(request)
        End Function
        
        Public Function GetDomainAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetDomainResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetDomainRequest = New SylaNia.RS_RadarReport.GetDomainRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetDomainAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRoleSource(ByVal request As SylaNia.RS_RadarReport.GetRoleSourceRequest) As SylaNia.RS_RadarReport.GetRoleSourceResponse Implements SylaNia.RS_RadarReport.ISecurityService.GetRoleSource
            Return MyBase.Channel.GetRoleSource(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern, returning the service's string result.
        ''' </summary>
        Public Function GetRoleSource() As String
            Dim inValue As SylaNia.RS_RadarReport.GetRoleSourceRequest = New SylaNia.RS_RadarReport.GetRoleSourceRequest()
            Dim retVal As SylaNia.RS_RadarReport.GetRoleSourceResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetRoleSource(inValue)
            Return retVal.GetRoleSourceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRoleSourceAsync(ByVal request As SylaNia.RS_RadarReport.GetRoleSourceRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRoleSourceResponse) Implements SylaNia.RS_RadarReport.ISecurityService.GetRoleSourceAsync
            Return MyBase.Channel.GetRoleSourceAsync(request)
        End Function
        
        Public Function GetRoleSourceAsync() As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.GetRoleSourceResponse)
            Dim inValue As SylaNia.RS_RadarReport.GetRoleSourceRequest = New SylaNia.RS_RadarReport.GetRoleSourceRequest()
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).GetRoleSourceAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ValidateOnePortfolioUser(ByVal request As SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest) As SylaNia.RS_RadarReport.ValidateOnePortfolioUserResponse Implements SylaNia.RS_RadarReport.ISecurityService.ValidateOnePortfolioUser
            Return MyBase.Channel.ValidateOnePortfolioUser(request)
        End Function
        
        ''' <summary>
        ''' Packs four user fields into the request and returns the service's Boolean verdict; any
        ''' of them may be Nothing and is sent as-is, with no local checks.
        ''' </summary>
        Public Function ValidateOnePortfolioUser(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As Boolean
            Dim inValue As SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest = New SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Dim retVal As SylaNia.RS_RadarReport.ValidateOnePortfolioUserResponse = CType(Me,SylaNia.RS_RadarReport.ISecurityService).ValidateOnePortfolioUser(inValue)
            Return retVal.ValidateOnePortfolioUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ValidateOnePortfolioUserAsync(ByVal request As SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ValidateOnePortfolioUserResponse) Implements SylaNia.RS_RadarReport.ISecurityService.ValidateOnePortfolioUserAsync
            Return MyBase.Channel.ValidateOnePortfolioUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form of the four-field validation; the Boolean is read from
        ''' ValidateOnePortfolioUserResult on the awaited response.
        ''' </summary>
        Public Function ValidateOnePortfolioUserAsync(ByVal v_sUsername As String, ByVal v_sEmail As String, ByVal v_sFirstName As String, ByVal v_sLastname As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.ValidateOnePortfolioUserResponse)
            Dim inValue As SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest = New SylaNia.RS_RadarReport.ValidateOnePortfolioUserRequest()
            inValue.v_sUsername = v_sUsername
            inValue.v_sEmail = v_sEmail
            inValue.v_sFirstName = v_sFirstName
            inValue.v_sLastname = v_sLastname
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).ValidateOnePortfolioUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form; it and the Sub below are both named UpdateUserRole and are told
        ''' apart by their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserRole(ByVal request As SylaNia.RS_RadarReport.UpdateUserRoleRequest) As SylaNia.RS_RadarReport.UpdateUserRoleResponse Implements SylaNia.RS_RadarReport.ISecurityService.UpdateUserRole
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' Sends the user and role and discards the response; failures surface only as exceptions
        ''' from the blocking call.
        ''' </summary>
        Public Sub UpdateUserRole(ByVal v_sUser As String, ByVal v_sRole As String)
            Dim inValue As SylaNia.RS_RadarReport.UpdateUserRoleRequest = New SylaNia.RS_RadarReport.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            CType(Me,SylaNia.RS_RadarReport.ISecurityService).UpdateUserRole(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserRoleAsync(ByVal request As SylaNia.RS_RadarReport.UpdateUserRoleRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateUserRoleResponse) Implements SylaNia.RS_RadarReport.ISecurityService.UpdateUserRoleAsync
            Return MyBase.Channel.UpdateUserRoleAsync(request)
        End Function
        
        Public Function UpdateUserRoleAsync(ByVal v_sUser As String, ByVal v_sRole As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.UpdateUserRoleResponse)
            Dim inValue As SylaNia.RS_RadarReport.UpdateUserRoleRequest = New SylaNia.RS_RadarReport.UpdateUserRoleRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sRole = v_sRole
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).UpdateUserRoleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level delete keyed by user; the distinct method name avoids a clash with the
        ''' public Sub that carries the interface name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_ISecurityService_DelUserRoleByUserID(ByVal request As SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest) As SylaNia.RS_RadarReport.DelUserRoleByUserIDResponse Implements SylaNia.RS_RadarReport.ISecurityService.DelUserRoleByUserID
            Return MyBase.Channel.DelUserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' Sends one user value and ignores the response, so the caller gets no indication of what
        ''' was removed.
        ''' </summary>
        Public Sub DelUserRoleByUserID(ByVal v_sUser As String)
            Dim inValue As SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest = New SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            CType(Me,SylaNia.RS_RadarReport.ISecurityService).DelUserRoleByUserID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarReport_ISecurityService_DelUserRoleByUserIDAsync(ByVal request As SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DelUserRoleByUserIDResponse) Implements SylaNia.RS_RadarReport.ISecurityService.DelUserRoleByUserIDAsync
            Return MyBase.Channel.DelUserRoleByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form that returns the response task, so callers can observe completion and errors.
        ''' </summary>
        Public Function DelUserRoleByUserIDAsync(ByVal v_sUser As String) As System.Threading.Tasks.Task(Of SylaNia.RS_RadarReport.DelUserRoleByUserIDResponse)
            Dim inValue As SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest = New SylaNia.RS_RadarReport.DelUserRoleByUserIDRequest()
            inValue.v_sUser = v_sUser
            Return CType(Me,SylaNia.RS_RadarReport.ISecurityService).DelUserRoleByUserIDAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Data object for XML serialization under the service's data namespace; Serializable also
    ''' allows runtime serialization of its private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     Serializable()>  _
    Public Class UserSecurityInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field of type Date, a value type, so before any assignment it holds Date's
        ''' default value rather than Nothing.
        ''' </summary>
        Private nextAuthenticationTimeField As Date
        
        ''' <summary>
        ''' Paired flag for the field above; XmlSerializer writes NextAuthenticationTime only when
        ''' this is True, and sets it to True when it reads that element.
        ''' </summary>
        Private nextAuthenticationTimeFieldSpecified As Boolean
        
        Private passwordField As String
        
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        Private u_IDField As String
        
        Private clientIPAddressField As String
        
        ''' <summary>
        ''' Order 0 places this element first in the serialized sequence; the setter raises
        ''' PropertyChanged on every assignment, even when the value is unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NextAuthenticationTime() As Date
            Get
                Return Me.nextAuthenticationTimeField
            End Get
            Set
                Me.nextAuthenticationTimeField = value
                Me.RaisePropertyChanged("NextAuthenticationTime")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer recognizes the Specified
        ''' suffix and uses the flag to decide whether to write the Date element, so callers must
        ''' set it True for the time to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NextAuthenticationTimeSpecified() As Boolean
            Get
                Return Me.nextAuthenticationTimeFieldSpecified
            End Get
            Set
                Me.nextAuthenticationTimeFieldSpecified = value
                Me.RaisePropertyChanged("NextAuthenticationTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing password serialize as an explicit nil element instead of
        ''' being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2; like NextAuthenticationTime, it is written only when its Specified flag,
        ''' RequestTimeSpecified, is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
                Me.RaisePropertyChanged("RequestTime")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True along with RequestTime for that value to reach the XML; after
        ''' deserialization it shows whether the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
                Me.RaisePropertyChanged("RequestTimeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 and nullable, so Nothing becomes a nil element rather than an absent one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property U_ID() As String
            Get
                Return Me.u_IDField
            End Get
            Set
                Me.u_IDField = value
                Me.RaisePropertyChanged("U_ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places it last; the lower-case property name is also the XML element name, so
        ''' renaming the property changes the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property clientIPAddress() As String
            Get
                Return Me.clientIPAddressField
            End Get
            Set
                Me.clientIPAddressField = value
                Me.RaisePropertyChanged("clientIPAddress")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter raises this with the property's own name, so bound views can refresh one
        ''' property at a time.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters also work with no
        ''' subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped message body: both members are serialized inside one RemoveUserSession element, in
    ''' the order their Order values give.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoveUserSessionRequest
        
        ''' <summary>
        ''' First body member and nullable, so Nothing is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserId As String
        
        ''' <summary>
        ''' Second body member, placed after UserId and also nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public clientIpAddress As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an instance before it fills the
        ''' public fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both body members in one step.
        ''' </summary>
        Public Sub New(ByVal UserId As String, ByVal clientIpAddress As String)
            MyBase.New
            Me.UserId = UserId
            Me.clientIpAddress = clientIpAddress
        End Sub
    End Class
End Namespace
