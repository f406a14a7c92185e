Imports SylaNia.ExcelFunction
Imports Xunit

''' <summary>
''' Each test here starts on a freshly reseeded database with an empty dialog queue, because the
''' JobTest constructor does both before any call.
''' </summary>
Public Class ConnectionTests
    Inherits JobTest

    Public Sub New(server As FendarenFixture)
        MyBase.New(server)
    End Sub

    ''' <summary>
    ''' The same seeded credentials must succeed on both endpoints, but the add-in words the success
    ''' dialog differently for each, so each case carries the text expected for its endpoint.
    ''' </summary>
    <Theory>
    <InlineData(FendarenFixture.Api, "[Connected] Connect to Web Service Successfully")>
    <InlineData(FendarenFixture.Wcf, "[Connect Successfully] Connected")>
    Public Sub GetConnection_LogsIn(url As String, dialog As String)
        Assert.True(ClassExcelFunction.GetConnection("alice", "Blue#Fox7", url, 30))
        Assert.Contains(dialog, Dialogs())
    End Sub

    ''' <summary>
    ''' Each seeded user is refused in a different way over the WCF endpoint, and each reason is
    ''' expected to reach the dialog under the [Connection Error] title.
    ''' </summary>
    <Theory>
    <InlineData("alice", "Wrong#Pass1", "It's either UserName or Password not match")>
    <InlineData("bob", "Bolt#9xy", "User Locked")>
    <InlineData("carol", "Calm&Sky6", "User Inactive")>
    <InlineData("nobody", "Any#Pass1", "User Name invalid")>
    Public Sub GetConnection_Wcf_SaysWhyTheUserIsRefused(user As String, password As String, message As String)
        Assert.False(ClassExcelFunction.GetConnection(user, password, FendarenFixture.Wcf, 30))
        Assert.Contains("[Connection Error] " & message, Dialogs())
    End Sub

    ''' <summary>
    ''' Over the API the locked user gets a different title and wording than over WCF, so the two
    ''' endpoints are checked apart.
    ''' </summary>
    <Fact>
    Public Sub GetConnection_Api_SaysWhyTheUserIsRefused()
        Assert.False(ClassExcelFunction.GetConnection("bob", "Bolt#9xy", FendarenFixture.Api, 30))
        Assert.Contains("[Error Login] Invalid Login : User locked", Dialogs())
    End Sub

    ''' <summary>
    ''' A good login followed by a refused one must leave no usable session: the later import
    ''' answers 0 rows and writes nothing to the sheet, and the single-value query gives an empty
    ''' string once the 401 dialog has shown.
    ''' </summary>
    <Fact>
    Public Sub Api_AfterARefusedLogin_TheServerAnswers401()
        Connect(FendarenFixture.Api)
        Assert.False(ClassExcelFunction.GetConnection("alice", "Wrong#Pass1", FendarenFixture.Api, 30))
        Assert.Equal(0, ClassExcelFunction.GeneralImport("SELECT qFundCode FROM aaAAAFundSdf", "Sheet1", 1, 1, True))
        Assert.Contains("Error connect to web API : 401,  Unauthorized", Dialogs())
        Assert.Equal("", Cell("Sheet1", 1, 1))
        Assert.Equal("", ClassExcelFunction.GetSingleValuefromDB("SELECT COUNT(*) FROM aaAAAFundSdf"))
    End Sub

    <Fact>
    Public Sub DomainAuthentication_WithoutADomain_ReturnsTheError()
        ' Only the shape of the result is checked: something comes back, and it is not text
        ' holding ';' followed by the current machine user's name.
        Dim result As String = ClassExcelFunction.DomainAuthentication(FendarenFixture.Wcf, 30)
        Assert.NotEqual("", result)
        Assert.DoesNotContain(";" & Environment.UserName, result)
    End Sub

    <Fact>
    Public Sub Gettesting_ReturnsDone()
        Assert.Equal("Done", ClassExcelFunction.Gettesting())
    End Sub

    <Fact>
    Public Sub GetDataFromConfig_ReadsTheHostsAppSettings()
        ' A key missing from the host's appSettings gives an empty string rather than an error.
        Assert.Equal("false", ClassExcelFunction.GetDataFromConfig("ApiCallUseEncryption"))
        Assert.Equal("", ClassExcelFunction.GetDataFromConfig("NoSuchSetting"))
    End Sub
End Class
