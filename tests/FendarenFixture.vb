Imports System.IO
Imports System.Net.Sockets
Imports Microsoft.Office.Interop.Excel
Imports SylaNia.ExcelFunction
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The stand-in Fendaren server (stubs/FendarenServer) on the database that setup.sh starts, and the
''' user who answers the add-in's dialogs. The server is started here unless it already runs.
''' </summary>
Public Class FendarenFixture
    Implements IDisposable

    Public Const Api As String = "http://127.0.0.1:5080/api"
    Public Const Wcf As String = "http://127.0.0.1:5081"
    Public Shared ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)
    Public ReadOnly Shown As New Concurrent.ConcurrentQueue(Of String)
    Private ReadOnly _server As Process

    Public Sub New()
        SylaNia.Start.Dialogs.Start(AddressOf Shown.Enqueue)
        If Listening(5081) Then Return
        _server = Process.Start(New ProcessStartInfo("mono", Path.Combine(Root, "stubs/FendarenServer/bin/Debug/net48/FendarenServer.exe")) With {.UseShellExecute = False})
        For i As Integer = 1 To 100
            If Listening(5080) AndAlso Listening(5081) Then Return
            Threading.Thread.Sleep(200)
        Next
        Throw New InvalidOperationException("The stand-in server did not start")
    End Sub

    ''' <summary>Runs SQL on the stand-in's database as its owner, and answers what psql prints.</summary>
    Public Shared Function Db(ParamArray args As String()) As String
        Dim psql As New ProcessStartInfo("psql", "-h 127.0.0.1 -U fendaren -d fendaren -q -At -v ON_ERROR_STOP=1 " &
                                         String.Join(" ", args)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        psql.EnvironmentVariables("PGPASSWORD") = "fendaren"
        Using run As Process = Process.Start(psql)
            Dim output As String = run.StandardOutput.ReadToEnd()
            run.WaitForExit()
            Assert.Equal(0, run.ExitCode)
            Return output.Trim()
        End Using
    End Function

    Public Shared Sub Reseed()
        Db("-f", Path.Combine(Root, "stubs/db/schema.sql"), "-f", Path.Combine(Root, "stubs/db/seed.sql"))
    End Sub

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using client As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Private Shared Function FindRoot(folder As String) As String
        Do Until File.Exists(Path.Combine(folder, "setup.sh"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If _server IsNot Nothing Then _server.Kill()
    End Sub
End Class

<CollectionDefinition("Fendaren")>
Public Class FendarenCollection
    Implements ICollectionFixture(Of FendarenFixture)
End Class

''' <summary>
''' Each job test starts from the seed, with a new workbook (sheets Sheet1 and Import) as Excel would
''' hold it, and reads the dialogs its calls showed.
''' </summary>
<Collection("Fendaren")>
Public MustInherit Class JobTest
    Protected ReadOnly Server As FendarenFixture
    Protected ReadOnly Book As _Workbook

    Protected Sub New(server As FendarenFixture)
        Me.Server = server
        FendarenFixture.Reseed()
        Dim app As New Microsoft.Office.Interop.Excel.Application()
        Book = app.Workbooks.Add()
        For Each name As String In SylaNia.Start.Program.SheetNames
            Book.Worksheets.Add(name)
        Next
        ExcelDna.Integration.ExcelDnaUtil.Application = app
        Dim seen As String = Nothing
        While server.Shown.TryDequeue(seen)
        End While
    End Sub

    ''' <summary>Logs in as the start example does, and checks that it worked.</summary>
    Protected Sub Connect(url As String, Optional user As String = "alice", Optional password As String = "Blue#Fox7")
        Assert.True(ClassExcelFunction.GetConnection(user, password, url, 30))
        SylaNia.Start.Program.Connected(user, password, url)
    End Sub

    Protected Function Cell(sheet As String, row As Integer, column As Integer) As String
        Return Convert.ToString(Book.Worksheets(sheet).Cells(row, column))
    End Function

    ''' <summary>The dialogs shown so far, as "[title] text".</summary>
    Protected Function Dialogs() As String
        Return String.Join(vbLf, Server.Shown)
    End Function
End Class
