Imports SylaNia.ExcelFunction
Imports Xunit

''' <summary>
''' Password changes and resets are checked both in the dialogs and directly in the database through
''' psql, whose -At output prints booleans as t or f.
''' </summary>
Public Class PasswordTests
    Inherits JobTest

    Public Sub New(server As FendarenFixture)
        MyBase.New(server)
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub User_ChangePassword_StoresTheNewPasswordAndItsHistory(url As String)
        Connect(url)
        Assert.True(ClassExcelFunction.User_ChangePassword("alice", "Blue#Fox7", "Mint#Tea3"))
        Assert.Contains("[Information] Password successfully changed.", Dialogs())
        ' The tripled quotes wrap the SQL in double quotes on the psql command line, so it arrives
        ' as a single -c argument. Alice starts with 2 history rows, and a successful change adds
        ' one, giving 3.
        Assert.Equal("3", FendarenFixture.Db("-c", """SELECT COUNT(*) FROM _UserPasswordHst WHERE U_ID = 'alice'"""))
        Assert.Equal("f", FendarenFixture.Db("-c", """SELECT Reset FROM _User WHERE U_ID = 'alice'"""))
        ' Logging in with the new password proves that the stored password was replaced, not just
        ' that a history row was added.
        Assert.True(ClassExcelFunction.GetConnection("alice", "Mint#Tea3", url, 30))
    End Sub

    <Fact>
    Public Sub User_ChangePassword_Wcf_RefusesAWrongCurrentPassword()
        Connect(FendarenFixture.Wcf)
        ' A wrong current password is refused with its own message before any password rule is
        ' applied.
        Assert.False(ClassExcelFunction.User_ChangePassword("alice", "Wrong#Pass1", "Mint#Tea3"))
        Assert.Contains("[Error] Invalid current password", Dialogs())
    End Sub

    ''' <summary>
    ''' Each new password breaks one rule: it equals the user ID, has seven characters, lacks upper
    ''' case, lacks lower case, lacks a digit, lacks a special character, repeats a letter, is on
    ''' the restricted list, or is in alice's history.
    ''' </summary>
    <Theory>
    <InlineData("alice", "Password cannot same as User ID.")>
    <InlineData("Ab#1xyz", "Password must have 8 or more character(s).")>
    <InlineData("mint#tea3", "Password must contain at least 1 Uppercase character(s).")>
    <InlineData("MINT#TEA3", "Password must contain at least 1 Lowercase character(s).")>
    <InlineData("Mint#Teas", "Password must contain at least 1 Number(s).")>
    <InlineData("MintTea34", "Password must contain at least 1 Special character(s).")>
    <InlineData("Mint#Tee3", "Password cannot contain repeated character.")>
    <InlineData("Admin#123", "Password are restricted by the system.")>
    <InlineData("Gold#Ring5", "Password are used before and restricted by system.")>
    Public Sub User_ChangePassword_Wcf_KeepsTheCompanyPasswordRules(newPassword As String, message As String)
        Connect(FendarenFixture.Wcf)
        Assert.False(ClassExcelFunction.User_ChangePassword("alice", "Blue#Fox7", newPassword))
        Assert.Contains("[Error] " & message, Dialogs())
        ' History stays at 2, so a refused change must write nothing to the database.
        Assert.Equal("2", FendarenFixture.Db("-c", """SELECT COUNT(*) FROM _UserPasswordHst WHERE U_ID = 'alice'"""))
    End Sub

    <Fact>
    Public Sub User_ResetPassword_Api_MailsATemporaryPasswordWithoutShowingIt()
        Connect(FendarenFixture.Api)
        Assert.True(ClassExcelFunction.User_ResetPassword("dave"))
        Dim mail As String = FendarenFixture.Db("-c", """SELECT Body FROM SentMail WHERE MailTo = 'dave@fendaren.test'""")
        ' The temporary password is taken as the last space-separated word of the mailed body, and
        ' it must not appear in any dialog.
        Dim password As String = mail.Substring(mail.LastIndexOf(" ") + 1)
        Assert.Contains("Please check your email for the new password", Dialogs())
        Assert.DoesNotContain(password, Dialogs())
        ' After a reset the Reset flag reads t, the opposite of what a successful change leaves.
        Assert.Equal("t", FendarenFixture.Db("-c", """SELECT Reset FROM _User WHERE U_ID = 'dave'"""))
        Assert.True(ClassExcelFunction.GetConnection("dave", password, FendarenFixture.Api, 30))
    End Sub

    <Fact>
    Public Sub User_ResetPassword_Wcf_StoresAndMailsAGeneratedPassword()
        Connect(FendarenFixture.Wcf)
        Assert.True(ClassExcelFunction.User_ResetPassword("dave"))
        Assert.Contains("Password reset completed.", Dialogs())
        ' -F sets psql's field separator, so the SentMail row splits into address, subject and
        ' body. This needs the reseed to leave exactly one mail, with no '|' inside its fields.
        Dim mail As String() = FendarenFixture.Db("-F", "'|'", "-c", """SELECT MailTo, Subject, Body FROM SentMail""").Split("|"c)
        Assert.Equal("dave@fendaren.test", mail(0))
        Assert.Equal("Fendaren OnePortFolio Password Reset", mail(1))
        Dim password As String = mail(2).Substring(mail(2).LastIndexOf(" ") + 1)
        ' The generated password is expected to be 8 characters long, and the final login proves
        ' that it works over WCF.
        Assert.Equal(8, password.Length)
        Assert.Equal("t", FendarenFixture.Db("-c", """SELECT Reset FROM _User WHERE U_ID = 'dave'"""))
        Assert.True(ClassExcelFunction.GetConnection("dave", password, FendarenFixture.Wcf, 30))
    End Sub
End Class
