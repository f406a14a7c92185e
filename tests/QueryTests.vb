Imports Microsoft.Office.Interop.Excel
Imports SylaNia.ExcelFunction
Imports Xunit

Public Class QueryTests
    Inherits JobTest

    ''' <summary>
    ''' Ordering by qFundCode fixes where each fund lands in the sheet; the import tests rely on
    ''' five funds, with BD01 first and MM01 last.
    ''' </summary>
    Private Const FundsQuery As String = "SELECT qFundCode, FundName FROM aaAAAFundSdf ORDER BY qFundCode"

    Public Sub New(server As FendarenFixture)
        MyBase.New(server)
    End Sub

    ''' <summary>
    ''' Each InlineData runs the test once against the Api endpoint and once against the Wcf
    ''' endpoint, so both back ends must give the same answer.
    ''' </summary>
    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub GetMaxDate_GivesTheLatestDateUpToTheDate(url As String)
        Connect(url)
        ' With "<=" the function returns the latest NavDate on or before 20 Mar 2024; in the
        ' fixture's history that is 15 Mar.
        Assert.Equal(#3/15/2024#, ClassExcelFunction.GetMaxDate(#3/20/2024#, "NavDate", "BoAAANavHst", "<="))
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub GetMaxDate_WithNoDateBefore_GivesTheDateItself(url As String)
        Connect(url)
        ' No NavDate lies on or before 1 Jan 2020, so the function falls back to returning the
        ' date it was given.
        Assert.Equal(#1/1/2020#, ClassExcelFunction.GetMaxDate(#1/1/2020#, "NavDate", "BoAAANavHst", "<="))
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub GetMonthMaxDate_ListsTheLastDateOfEachMonth(url As String)
        Connect(url)
        ' The result is one string of quoted dates joined by commas, so it is split on commas
        ' before checking.
        Dim dates As String() = ClassExcelFunction.GetMonthMaxDate(#3/31/2024#, "BoAAANavHst", "NavDate", "<=").Split(","c)
        ' The order of the returned dates is not assumed: each item is trimmed, then sorted newest
        ' first by parsing it with the quotes removed. The result holds one date per month from
        ' January to March, and each is that month's last NavDate, so March gives 28 Mar rather
        ' than 31 Mar.
        Assert.Equal({"'28-Mar-2024'", "'29-Feb-2024'", "'31-Jan-2024'"}, dates.Select(Function(d) d.Trim()).OrderByDescending(Function(d) Date.Parse(d.Trim("'"c))))
        ' Checks that the call leaves Excel's calculation mode set back to automatic.
        Assert.Equal(XlCalculation.xlCalculationAutomatic, ExcelDna.Integration.ExcelDnaUtil.Application.Calculation)
    End Sub

    <Fact>
    Public Sub DateQueries_InADayFirstLocale_SendADateTheServerReads()
        Connect(FendarenFixture.Api)
        ' Saves the current culture and switches to fr-FR, where dates are written day first; the
        ' Finally block restores it so later tests run as before.
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        Try
            ' The answers must match the ones from the default culture. If the date were sent in
            ' local format, 20 Mar could reach the server as 03/20 and be misread.
            Assert.Equal(#3/15/2024#, ClassExcelFunction.GetMaxDate(#3/20/2024#, "NavDate", "BoAAANavHst", "<="))
            Assert.Equal(3, ClassExcelFunction.GetMonthMaxDate(#3/31/2024#, "BoAAANavHst", "NavDate", "<=").Split(","c).Length)
        Finally
            Globalization.CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub GeneralImport_WritesTheHeaderAndRows(url As String)
        Connect(url)
        ' The return value counts data rows only, not the header: the header goes to row 2,
        ' starting at column 3, and the five rows fill rows 3 to 7. Column names are lowered
        ' because the back ends may differ in case.
        Assert.Equal(5, ClassExcelFunction.GeneralImport(FundsQuery, "Sheet1", 2, 3, True))
        Assert.Equal("qfundcode", Cell("Sheet1", 2, 3).ToLower())
        Assert.Equal("fundname", Cell("Sheet1", 2, 4).ToLower())
        Assert.Equal("BD01", Cell("Sheet1", 3, 3))
        Assert.Equal("Short Duration Bond Fund", Cell("Sheet1", 4, 4))
        Assert.Equal("MM01", Cell("Sheet1", 7, 3))
        Assert.Equal(XlCalculation.xlCalculationAutomatic, ExcelDna.Integration.ExcelDnaUtil.Application.Calculation)
    End Sub

    <Fact>
    Public Sub GeneralImport_WithoutHeaderAtRowAndColumn0_StartsAtTheFirstCell()
        Connect(FendarenFixture.Api)
        ' Row 0 and column 0 put the output in cell (1,1); with no header, the first fund sits in
        ' row 1.
        Assert.Equal(5, ClassExcelFunction.GeneralImport(FundsQuery, "Sheet1", 0, 0, False))
        Assert.Equal("BD01", Cell("Sheet1", 1, 1))
        Assert.Equal("Income Bond Fund", Cell("Sheet1", 1, 2))
    End Sub

    <Theory>
    <InlineData("DELETE FROM aaAAAFundSdf")>
    <InlineData("DROP TABLE aaAAAFundSdf")>
    Public Sub GeneralImport_RefusesAStatementThatChangesData(sql As String)
        Connect(FendarenFixture.Wcf)
        ' A statement that changes data is not run: the function returns 0 and shows this message
        ' in a dialog. The count of 5 read straight from the database shows the table was not
        ' touched.
        Assert.Equal(0, ClassExcelFunction.GeneralImport(sql, "Sheet1", 1, 1, True))
        Assert.Contains("[Action not allowed] Only Download is allowed", Dialogs())
        Assert.Equal("5", FendarenFixture.Db("-c", """SELECT COUNT(*) FROM aaAAAFundSdf"""))
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub ImportHeaderOnly_WritesOnlyTheColumnNames(url As String)
        Connect(url)
        ' Only the column names are written, at row 4 starting at column 2; row 5 stays empty.
        ClassExcelFunction.ImportHeaderOnly(FundsQuery, "Import", 4, 2)
        Assert.Equal("qfundcode", Cell("Import", 4, 2).ToLower())
        Assert.Equal("fundname", Cell("Import", 4, 3).ToLower())
        Assert.Equal("", Cell("Import", 5, 2))
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub RunQuery_RunsTheStatementOnTheServer(url As String)
        Connect(url)
        ' True means the server ran the statement, and reading the table straight from the
        ' database confirms the change.
        Assert.True(ClassExcelFunction.RunQuery("UPDATE aaAAAFundSdf SET FundName = 'Renamed' WHERE qFundCode = 'EQ01'"))
        Assert.Equal("Renamed", FendarenFixture.Db("-c", """SELECT FundName FROM aaAAAFundSdf WHERE qFundCode = 'EQ01'"""))
    End Sub

    <Fact>
    Public Sub RunQuery_ReportsAFailedStatement()
        Connect(FendarenFixture.Wcf)
        ' A failing statement gives False rather than an exception, and the error appears in a
        ' dialog.
        Assert.False(ClassExcelFunction.RunQuery("UPDATE NoSuchTable SET x = 1"))
        Assert.Contains("[Error] Runquery: ", Dialogs())
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub RunQueryStringArray_RunsEachStatement(url As String)
        Connect(url)
        ClassExcelFunction.RunQueryStringArray({"UPDATE aaAAAFundSdf SET FundName = 'One' WHERE qFundCode = 'EQ01'",
                                                "UPDATE aaAAAFundSdf SET FundName = 'Two' WHERE qFundCode = 'EQ02'"})
        ' Db returns one line per row, joined with a line feed; the ORDER BY makes EQ01's name
        ' come first.
        Assert.Equal("One" & vbLf & "Two", FendarenFixture.Db("-c", """SELECT FundName FROM aaAAAFundSdf WHERE qFundCode IN ('EQ01', 'EQ02') ORDER BY qFundCode"""))
    End Sub

    <Theory>
    <InlineData(FendarenFixture.Api)>
    <InlineData(FendarenFixture.Wcf)>
    Public Sub GetSingleValuefromDB_GivesTheOneValue(url As String)
        Connect(url)
        Assert.Equal("Income Bond Fund", ClassExcelFunction.GetSingleValuefromDB("SELECT FundName FROM aaAAAFundSdf WHERE qFundCode = 'BD01'"))
    End Sub

    <Theory>
    <InlineData("SELECT FundName FROM aaAAAFundSdf", "Function cannot return more than one row data")>
    <InlineData("SELECT qFundCode, FundName FROM aaAAAFundSdf WHERE qFundCode = 'BD01'", "Function cannot return more than one column data")>
    Public Sub GetSingleValuefromDB_RefusesMoreThanOneValue(sql As String, message As String)
        Connect(FendarenFixture.Api)
        ' The message of the exception that reaches the caller matches the text after the prefix
        ' in the dialog. The first case gives many rows of one column, and the second gives one
        ' row of two columns.
        Assert.Equal(message, Assert.ThrowsAny(Of Exception)(Function() ClassExcelFunction.GetSingleValuefromDB(sql)).Message)
        Assert.Contains("[Error] GetSingleValuefromDB:" & message, Dialogs())
    End Sub

    <Fact>
    Public Sub ImportTest_WritesTheFundListIntoImport()
        Connect(FendarenFixture.Wcf)
        ClassExcelFunction.ImportTest()
        ' Reads the first five rows of Import as code=name pairs. Contains is used because the row
        ' order is not fixed, and an empty row 6 shows that exactly five were written.
        Dim funds As List(Of String) = Enumerable.Range(1, 5).Select(Function(r) Cell("Import", r, 1) & "=" & Cell("Import", r, 2)).ToList()
        Assert.Contains("EQ01=Asia Equity Fund", funds)
        Assert.Contains("MM01=Money Market Fund", funds)
        Assert.Equal("", Cell("Import", 6, 1))
    End Sub

    <Fact>
    Public Sub PortfolioTranDetailsImport_WritesTheServersRows()
        Connect(FendarenFixture.Wcf)
        ' The expected count comes from calling the server function directly; it is compared as
        ' text because Db returns strings.
        Dim expected As String = FendarenFixture.Db("-c", """SELECT COUNT(*) FROM sp_RPTMSTTRNDetails('2024-03-31', 'EQUITY', 'EQUITY')""")
        Dim rows As Integer = ClassExcelFunction.PortfolioTranDetailsImport(#3/31/2024#, "EQUITY", "EQUITY", "Sheet1", 1, 1, True)
        Assert.True(rows > 1)
        Assert.Equal(expected, CStr(rows))
        Assert.Equal("TrnNo", Cell("Sheet1", 1, 1))
        Assert.Equal("T0001", Cell("Sheet1", 2, 1))
        ' Since row 1 holds the header, the last data row is rows + 1 and the row after it must be
        ' empty.
        Assert.Equal("T0004", Cell("Sheet1", rows + 1, 1))
        Assert.Equal("", Cell("Sheet1", rows + 2, 1))
    End Sub

    <Fact>
    Public Sub GZipEncoder_CarriesALargeResultBothWays()
        Connect(FendarenFixture.Wcf)
        ' generate_series gives 5000 rows, each with a 100-character filler, so the reply is
        ' large. Finding 5000 in the last row shows the whole result arrived.
        Dim result As DataSet = FendarenServices.CommonService.RunQuery("SELECT n, repeat('x', 100) AS filler FROM generate_series(1, 5000) AS n")
        Assert.Equal(5000, result.Tables(0).Rows.Count)
        Assert.Equal(5000, CInt(result.Tables(0).Rows(4999)(0)))
    End Sub
End Class
