' Stand-in for the Fendaren server's SettingService.svc (the real one can't be had), over the GZip +
' binary + HTTP binding: only the user and password operations the add-in calls, with the Actions,
' message contracts and typed tables of its client (SylaNia.RS_Setting), on the database.
Imports System.ServiceModel
Imports SylaNia.RS_Setting

<ServiceContract(Name:="ISettingService", [Namespace]:="http://tempuri.org/")>
Public Interface ISettingService

    <OperationContract(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse"), XmlSerializerFormat>
    Function Get_UserByUserID(request As Get_UserByUserIDRequest) As Get_UserByUserIDResponse

    <OperationContract(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"), XmlSerializerFormat>
    Function Update_User(request As Update_UserRequest) As Update_UserResponse

    <OperationContract(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"), XmlSerializerFormat>
    Function Get_UserPasswordHstByUserID(request As Get_UserPasswordHstByUserIDRequest) As Get_UserPasswordHstByUserIDResponse

    <OperationContract(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"), XmlSerializerFormat>
    Function Update_UserPasswordHst(request As Update_UserPasswordHstRequest) As Update_UserPasswordHstResponse

    <OperationContract(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"), XmlSerializerFormat>
    Function Get_UserRestrictedPassword(request As Get_UserRestrictedPasswordRequest) As Get_UserRestrictedPasswordResponse

    <OperationContract(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse"), XmlSerializerFormat>
    Function EncryptString(request As EncryptStringRequest) As EncryptStringResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class SettingService
    Implements ISettingService

    Public Function Get_UserByUserID(request As Get_UserByUserIDRequest) As Get_UserByUserIDResponse Implements ISettingService.Get_UserByUserID
        Return New Get_UserByUserIDResponse(Database.Fill(New dsClSecurity._UserDataTable(),
            "SELECT U_ID, Password, Reset, LastPasswordChange, Email FROM _User WHERE U_ID = @p0", request.v_UserID))
    End Function

    ' Writes the changed rows back
    Public Function Update_User(request As Update_UserRequest) As Update_UserResponse Implements ISettingService.Update_User
        For Each row As dsClSecurity._UserRow In request.v_DT.Rows
            If row.RowState = DataRowState.Modified Then
                Database.Execute("UPDATE _User SET Password = @p1, Reset = @p2, LastPasswordChange = @p3, Email = @p4 WHERE U_ID = @p0",
                                 row.U_ID, row.Password, row.Reset, row.LastPasswordChange, row.Email)
            End If
        Next
        Return New Update_UserResponse()
    End Function

    Public Function Get_UserPasswordHstByUserID(request As Get_UserPasswordHstByUserIDRequest) As Get_UserPasswordHstByUserIDResponse Implements ISettingService.Get_UserPasswordHstByUserID
        Return New Get_UserPasswordHstByUserIDResponse(Database.Fill(New dsClSecurity._UserPasswordHstDataTable(),
            "SELECT U_ID, Password, KeyInDate FROM _UserPasswordHst WHERE U_ID = @p0 ORDER BY KeyInDate", request.v_sUserID))
    End Function

    ' Inserts the added rows
    Public Function Update_UserPasswordHst(request As Update_UserPasswordHstRequest) As Update_UserPasswordHstResponse Implements ISettingService.Update_UserPasswordHst
        For Each row As dsClSecurity._UserPasswordHstRow In request.v_DT.Rows
            If row.RowState = DataRowState.Added Then
                Database.Execute("INSERT INTO _UserPasswordHst (U_ID, Password, KeyInDate) VALUES (@p0, @p1, @p2)", row.U_ID, row.Password, row.KeyInDate)
            End If
        Next
        Return New Update_UserPasswordHstResponse()
    End Function

    Public Function Get_UserRestrictedPassword(request As Get_UserRestrictedPasswordRequest) As Get_UserRestrictedPasswordResponse Implements ISettingService.Get_UserRestrictedPassword
        Return New Get_UserRestrictedPasswordResponse(Database.Fill(New dsClSecurity._UserRestrictedPasswordDataTable(),
            "SELECT qRestrictedPassword FROM _UserRestrictedPassword"))
    End Function

    Public Function EncryptString(request As EncryptStringRequest) As EncryptStringResponse Implements ISettingService.EncryptString
        Return New EncryptStringResponse(Accounts.EncryptString(request.v_sString, request.v_sKey))
    End Function

End Class
