' Stand-in for the Fendaren server (the real one can't be had): its REST API under /api, the add-in's
' /api transport, on an HttpListener. POST Authenticate/login, SylaNia/RunGetQuery,
' Authenticate/User_ChangePassword, Authenticate/User_ResetPassword; each but login needs the
' bearer token that login gave, else 401.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Serves POST requests on an HttpListener. Start opens the listener and a background thread whose
''' loop hands each request to Handle on the thread pool. Handle reads the body and picks the route
''' from the lowercased path that follows the base address. It writes JSON with status 200, and
''' plain text with any other status. Login keeps each issued token, 32 random bytes written as 64
''' hex digits, with its user in a concurrent dictionary. Every other route needs that token in a
''' Bearer header, or it answers 401.
''' </summary>
Public Class ApiHost
    Public ReadOnly BaseAddress As String
    Private ReadOnly _listener As New HttpListener()
    ' the token of each authorized login, and its user
    Private ReadOnly _tokens As New ConcurrentDictionary(Of String, String)

    Private Shared ReadOnly LoginMessages As New Dictionary(Of LoginResult, String) From {
        {LoginResult.Authorized, "Authorized"},
        {LoginResult.WrongUserPass, "Wrong password"},
        {LoginResult.UserLocked, "User locked"},
        {LoginResult.UserInActive, "User inactive"},
        {LoginResult.UserNotInValidPeriod, "Unknown user"}}

    Public Sub New(baseAddress As String)
        Me.BaseAddress = baseAddress
        _listener.Prefixes.Add(baseAddress)
    End Sub

    Public Sub Start()
        _listener.Start()
        Dim listening As New Threading.Thread(AddressOf Listen) With {.IsBackground = True}
        listening.Start()
    End Sub

    Private Sub Listen()
        While True
            Dim context As HttpListenerContext = _listener.GetContext()
            Task.Run(Sub() Handle(context))
        End While
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Dim status As Integer = 200
        Dim answer As String
        Dim path As String = context.Request.Url.AbsolutePath.Substring(New Uri(BaseAddress).AbsolutePath.Length).Trim("/"c).ToLowerInvariant()
        Try
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            If context.Request.HttpMethod <> "POST" Then
                status = 405 : answer = "Only POST is served"
            ElseIf path = "authenticate/login" Then
                answer = JsonConvert.SerializeObject(Login(JsonConvert.DeserializeObject(Of LoginModel)(body)))
            ElseIf Not IsAuthorized(context.Request) Then
                status = 401 : answer = "Unauthorized"
            ElseIf path = "sylania/rungetquery" Then
                answer = JsonConvert.SerializeObject(Database.RunQuery(JsonConvert.DeserializeObject(Of String)(body)))
            ElseIf path = "authenticate/user_changepassword" Then
                Dim model As LoginModel = JsonConvert.DeserializeObject(Of LoginModel)(body)
                answer = JsonConvert.SerializeObject(Accounts.ChangePassword(model.Username, model.Password, model.newPassword))
            ElseIf path = "authenticate/user_resetpassword" Then
                Dim password As String = Accounts.ResetPassword(JsonConvert.DeserializeObject(Of String)(body))
                If password Is Nothing Then
                    status = 404 : answer = "Unknown user"
                Else
                    answer = JsonConvert.SerializeObject(password)
                End If
            Else
                status = 404 : answer = "Not found"
            End If
        Catch ex As Exception
            status = 500 : answer = ex.Message
        End Try
        Console.WriteLine("{0} {1} /api/{2} -> {3}", Now.ToString("HH:mm:ss"), context.Request.HttpMethod, path, status)
        Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
            context.Response.StatusCode = status
            context.Response.ContentType = If(status = 200, "application/json", "text/plain") & "; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Catch ex As Exception
            Console.WriteLine("Could not answer: " & ex.Message)
        End Try
    End Sub

    Private Function Login(model As LoginModel) As AuthenticateResponse
        Dim result As LoginResult = Accounts.Login(model.Username, model.Password)
        Dim response As New AuthenticateResponse With {.userId = model.Username, .StatusMessage = LoginMessages(result)}
        If result = LoginResult.Authorized Then
            Dim random(31) As Byte
            Using rng As New RNGCryptoServiceProvider()
                rng.GetBytes(random)
            End Using
            response.JwtToken = BitConverter.ToString(random).Replace("-", "")
            _tokens(response.JwtToken) = model.Username
        End If
        Return response
    End Function

    Private Function IsAuthorized(request As HttpListenerRequest) As Boolean
        Dim header As String = request.Headers("Authorization")
        Return header IsNot Nothing AndAlso header.StartsWith("Bearer ", StringComparison.OrdinalIgnoreCase) AndAlso
            _tokens.ContainsKey(header.Substring(7).Trim())
    End Function

End Class
