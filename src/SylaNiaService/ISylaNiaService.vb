Option Explicit On
Option Strict On

Imports System.ServiceModel

Namespace SylaNiaService
''' <summary>
''' WCF service contract for a client proxy; ConfigurationName is the contract name that client
''' endpoint configuration must reference, so renaming it breaks endpoint binding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
<ServiceContract(ConfigurationName:="SylaNiaService.ISylaNiaService")>
Public Interface ISylaNiaService

	''' <summary>
	''' Each Action and ReplyAction URI must match what the service dispatches on, so changing one
	''' breaks that call. RunQuery sends raw SQL text and gets the rows back as a DataSet.
	''' </summary>
	<OperationContract(Action:="http://tempuri.org/ISylaNiaService/RunQuery", ReplyAction:="http://tempuri.org/ISylaNiaService/RunQueryResponse")>
	Function RunQuery(ByVal v_sSQL As String) As DataSet

	''' <summary>
	''' Only a pass/fail flag comes back.
	''' </summary>
	<OperationContract(Action:="http://tempuri.org/ISylaNiaService/AuthenticateExcelUser", ReplyAction:="http://tempuri.org/ISylaNiaService/AuthenticateExcelUserResponse")>
	Function AuthenticateExcelUser(ByVal authenticationString As String) As Boolean

	''' <summary>
	''' The change is keyed by UserId and needs the old password; it reports only a Boolean outcome.
	''' </summary>
	<OperationContract(Action:="http://tempuri.org/ISylaNiaService/User_ChangePassword", ReplyAction:="http://tempuri.org/ISylaNiaService/User_ChangePasswordResponse")>
	Function User_ChangePassword(ByVal UserId As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean

	''' <summary>
	''' Unlike the change call, this returns a string rather than a flag.
	''' </summary>
	<OperationContract(Action:="http://tempuri.org/ISylaNiaService/User_ResetPassword", ReplyAction:="http://tempuri.org/ISylaNiaService/User_ResetPasswordResponse")>
	Function User_ResetPassword(ByVal UserId As String) As String

	''' <summary>
	''' used to check the user's windows username and password
	''' </summary>
	''' <returns></returns>
	<OperationContract(Action:="http://tempuri.org/ISylaNiaService/TestUsernamePassword", ReplyAction:="http://tempuri.org/ISylaNiaService/TestUsernamePasswordResponse")>
	Function TestUsernamePassword() As String
End Interface

End Namespace
