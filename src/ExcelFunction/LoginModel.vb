Namespace ExcelFunction
    ''' <summary>
    ''' The body ClassExcelFunction posts as JSON to Authenticate/login and Authenticate/User_ChangePassword.
    ''' </summary>
    Public Class LoginModel

        Public Property Username() As String

        Public Property Password() As String

        Public Property newPassword() As String
    End Class
End Namespace
