' Stand-in for the Fendaren server (the real one can't be had): its users and passwords, shared by
' the REST API and the WCF services.
Imports System.Security.Cryptography
Imports System.Text

' What a login answers, numbered as the add-in's ClassSecurityAuthenticationResult
Public Enum LoginResult
    WrongUserPass = 0
    Authorized = 1
    UserLocked = 2
    UserInActive = 3
    UserNotInValidPeriod = 4 ' the add-in reads 4 as "User Name invalid": answered for an unknown user
End Enum

Public Class Accounts

    ' The form a password is stored in: Base64 of SHA-256 over the UTF-8 bytes of the user id followed by the password
    Public Shared Function EncryptString(password As String, userId As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(userId & password)))
        End Using
    End Function

    ' A wrong password is answered before the user's state
    Public Shared Function Login(userId As String, password As String) As LoginResult
        Dim user As DataTable = Database.Query("SELECT Password, Status FROM _User WHERE U_ID = @p0", userId)
        If user.Rows.Count = 0 Then Return LoginResult.UserNotInValidPeriod
        If user.Rows(0)("Password") <> EncryptString(password, userId) Then Return LoginResult.WrongUserPass
        Select Case user.Rows(0)("Status")
            Case "Locked" : Return LoginResult.UserLocked
            Case "Inactive" : Return LoginResult.UserInActive
        End Select
        Return LoginResult.Authorized
    End Function

    ' Stores the new password, and it in the history, when the old one matches
    Public Shared Function ChangePassword(userId As String, oldPassword As String, newPassword As String) As Boolean
        Return Database.Execute("WITH u AS (UPDATE _User SET Password = @p2, Reset = false, LastPasswordChange = localtimestamp " &
                                "WHERE U_ID = @p0 AND Password = @p1 RETURNING U_ID, Password) " &
                                "INSERT INTO _UserPasswordHst (U_ID, Password, KeyInDate) SELECT U_ID, Password, localtimestamp FROM u",
                                userId, EncryptString(oldPassword, userId), EncryptString(newPassword, userId)) = 1
    End Function

    ' Stores a generated temporary password (PasswordMinLength letters and digits), mails it to the user (SentMail) and
    ' answers it; Nothing for an unknown user
    Public Shared Function ResetPassword(userId As String) As String
        Const Chars As String = "0123456789abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim length As Integer = CInt(GetCompanySetting("PasswordMinLength"))
        Dim password As New StringBuilder
        Dim random(0) As Byte
        Using rng As New RNGCryptoServiceProvider()
            While password.Length < length
                rng.GetBytes(random)
                If random(0) < 4 * Chars.Length Then password.Append(Chars(random(0) Mod Chars.Length))
            End While
        End Using
        If Database.Execute("UPDATE _User SET Password = @p1, Reset = true WHERE U_ID = @p0", userId, EncryptString(password.ToString(), userId)) = 0 Then
            Return Nothing
        End If
        Database.Execute("INSERT INTO SentMail (MailTo, Subject, Body) SELECT Email, 'Fendaren OnePortFolio Password Reset', @p1 FROM _User WHERE U_ID = @p0",
                         userId, "Your password has been reset. Your temporary password is " & password.ToString())
        Return password.ToString()
    End Function

    Public Shared Function GetCompanySetting(name As String) As String
        Dim setting As DataTable = Database.Query("SELECT SettingValue FROM _CompanySetting WHERE SettingName = @p0", name)
        Return If(setting.Rows.Count = 0, "", CStr(setting.Rows(0)(0)))
    End Function

End Class
