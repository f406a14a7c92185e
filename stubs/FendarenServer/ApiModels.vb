' Stand-in for the Fendaren server (the real one can't be had): the JSON bodies of its REST API,
' as the add-in's ExcelFunction.LoginModel and ExcelFunction.AuthenticateResponse write and read them.

Public Class LoginModel
    Public Property Username As String
    Public Property Password As String
    Public Property newPassword As String
End Class

Public Class AuthenticateResponse
    Public Property userId As String
    Public Property StatusMessage As String
    Public Property JwtToken As String
End Class
