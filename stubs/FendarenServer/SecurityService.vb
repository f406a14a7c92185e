' Stand-in for the Fendaren server's SecurityService.svc (the real one can't be had), over
' BasicHttpBinding: only the operations the add-in calls, with the Actions, message contracts and
' typed tables of its client (SylaNia.RS_Security), doing the work on the database.
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.Text
Imports SylaNia.RS_Security

''' <summary>
''' Answers the SOAP sign-in and role operations from the database. Authentication decrypts the
''' outer layer with one key, splits the text at the first "@@@" and parses the leading time. It
''' builds the inner key from that time's hour and minute without zero padding, so 09:05 appends
''' "GGG95". The inner text splits at the first "###" into user and password for Accounts.Login, and
''' the result is cast by number to the client's enum. Any failure to decode, split or parse answers
''' ErrorHappened with the exception message. UpdateUserRole inserts nothing when no role has the
''' given name.
''' </summary>
<ServiceContract(Name:="ISecurityService", [Namespace]:="http://tempuri.org/")>
Public Interface ISecurityService

    <OperationContract(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"), XmlSerializerFormat>
    Function GetServerTime() As Date

    <OperationContract(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"), XmlSerializerFormat>
    Function Authentication(request As AuthenticationRequest) As AuthenticationResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"), XmlSerializerFormat>
    Function GetUserFormPermission(request As GetUserFormPermissionRequest) As GetUserFormPermissionResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"), XmlSerializerFormat>
    Function GetDomain(request As GetDomainRequest) As GetDomainResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"), XmlSerializerFormat>
    Function GetRoleSource(request As GetRoleSourceRequest) As GetRoleSourceResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"), XmlSerializerFormat>
    Function ValidateOnePortfolioUser(request As ValidateOnePortfolioUserRequest) As ValidateOnePortfolioUserResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"), XmlSerializerFormat>
    Function UpdateUserRole(request As UpdateUserRoleRequest) As UpdateUserRoleResponse

    <OperationContract(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"), XmlSerializerFormat>
    Function DelUserRoleByUserID(request As DelUserRoleByUserIDRequest) As DelUserRoleByUserIDResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class SecurityService
    Implements ISecurityService

    ' The keys the add-in's SecurityManager encrypts the authentication string with, as they stand there
    Private Const Key1 As String = "<FIRST_LAYER_KEY>"
    Private Const Key2 As String = "<SECOND_LAYER_KEY>"
    ' The format of the server time that leads the authentication string (FendarenCommonLib.MdlGlobal)
    Private Const DateTimeFormat As String = "d-MMM-yyyy HH:mm:ss"

    Public Function GetServerTime() As Date Implements ISecurityService.GetServerTime
        Return Date.Now
    End Function

    ' The string is Encrypt(serverTime & "@@@" & Encrypt(user & "###" & password, Key1 & "GGG" & hour & minute), Key2),
    ' hour and minute those of the server time it leads with
    Public Function Authentication(request As AuthenticationRequest) As AuthenticationResponse Implements ISecurityService.Authentication
        Dim user, password As String
        Try
            Dim outer As String() = Decrypt(request.AuthenticationString, Key2).Split(New String() {"@@@"}, 2, StringSplitOptions.None)
            Dim serverTime As Date = Date.ParseExact(outer(0), DateTimeFormat, CultureInfo.CurrentCulture)
            Dim inner As String() = Decrypt(outer(1), String.Format("{0}GGG{1}{2}", Key1, serverTime.Hour, serverTime.Minute)).Split(New String() {"###"}, 2, StringSplitOptions.None)
            user = inner(0)
            password = inner(1)
        Catch ex As Exception
            Return New AuthenticationResponse(ClassSecurityAuthenticationResult.ErrorHappened, "The authentication string cannot be read: " & ex.Message)
        End Try
        Dim result As LoginResult = Accounts.Login(user, password)
        Return New AuthenticationResponse(CType(result, ClassSecurityAuthenticationResult), If(result = LoginResult.Authorized, "", result.ToString()))
    End Function

    Public Function GetUserFormPermission(request As GetUserFormPermissionRequest) As GetUserFormPermissionResponse Implements ISecurityService.GetUserFormPermission
        Return New GetUserFormPermissionResponse With {
            .GetUserFormPermissionResult = Database.Fill(New dsClSecurity.v_UserRolePermissionDataTable(),
                "SELECT qItemID, PropertyName, PropertyValue FROM v_UserRolePermission WHERE U_ID = @p0 AND ModuleName = @p1 ORDER BY qItemID, PropertyName",
                request.UserID, request.FormName)}
    End Function

    Public Function GetDomain(request As GetDomainRequest) As GetDomainResponse Implements ISecurityService.GetDomain
        Return New GetDomainResponse With {.GetDomainResult = Accounts.GetCompanySetting("Domain")}
    End Function

    Public Function GetRoleSource(request As GetRoleSourceRequest) As GetRoleSourceResponse Implements ISecurityService.GetRoleSource
        Return New GetRoleSourceResponse With {.GetRoleSourceResult = Accounts.GetCompanySetting("RoleSource")}
    End Function

    ' A domain account is a valid user when it is one of the server's active users
    Public Function ValidateOnePortfolioUser(request As ValidateOnePortfolioUserRequest) As ValidateOnePortfolioUserResponse Implements ISecurityService.ValidateOnePortfolioUser
        Return New ValidateOnePortfolioUserResponse With {
            .ValidateOnePortfolioUserResult = Database.Query("SELECT 1 FROM _User WHERE U_ID = @p0 AND Status = 'Active'", request.v_sUsername).Rows.Count > 0}
    End Function

    ' Gives the user the role of that name; a domain group that is no role here is passed over
    Public Function UpdateUserRole(request As UpdateUserRoleRequest) As UpdateUserRoleResponse Implements ISecurityService.UpdateUserRole
        Database.Execute("INSERT INTO _User_UserRole (U_ID, RoleID) SELECT u.U_ID, r.RoleID FROM _User u, _UserRole r " &
                         "WHERE u.U_ID = @p0 AND r.RoleName = @p1 ON CONFLICT DO NOTHING", request.v_sUser, request.v_sRole)
        Return New UpdateUserRoleResponse()
    End Function

    Public Function DelUserRoleByUserID(request As DelUserRoleByUserIDRequest) As DelUserRoleByUserIDResponse Implements ISecurityService.DelUserRoleByUserID
        Database.Execute("DELETE FROM _User_UserRole WHERE U_ID = @p0", request.v_sUser)
        Return New DelUserRoleByUserIDResponse()
    End Function

    ' Undoes FendarenCommonLib.CCryptorEngine.Encrypt(text, True, key): Base64, TripleDES ECB PKCS7 under the MD5 of the key
    Private Shared Function Decrypt(cipherText As String, key As String) As String
        Dim cipher As Byte() = Convert.FromBase64String(cipherText)
        Using md5 As New MD5CryptoServiceProvider, tdes As New TripleDESCryptoServiceProvider
            tdes.Key = md5.ComputeHash(Encoding.UTF8.GetBytes(key))
            tdes.Mode = CipherMode.ECB
            tdes.Padding = PaddingMode.PKCS7
            Return Encoding.UTF8.GetString(tdes.CreateDecryptor().TransformFinalBlock(cipher, 0, cipher.Length))
        End Using
    End Function

End Class
