Imports System.Net.Http
Imports System.Net.Http.Formatting

Namespace ExcelFunction
    Public Class AuthenticateResponse

        Public Property userId() As String

        Public Property StatusMessage() As String

        Public Property JwtToken() As String

        ''' <summary>
        ''' JsonIgnore keeps RefreshToken out of Json.NET reading and writing, so it stays Nothing
        ''' after deserialization and is never emitted.
        ''' </summary>
        <Newtonsoft.Json.JsonIgnoreAttribute()>
        Public Property RefreshToken() As String
    End Class
End Namespace
