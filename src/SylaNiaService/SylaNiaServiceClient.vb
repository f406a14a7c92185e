' WCF client proxy for ISylaNiaService: each method forwards its arguments unchanged to
' MyBase.Channel and returns the channel's result directly, without request wrappers or async
' overloads. Its constructors choose the endpoint from configuration or from code.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel


Namespace SylaNiaService
    
    ''' <summary>
    ''' The service contract lives in the SylaNia.SylaNiaService namespace, while this proxy sits in
    ''' SylaNiaService; both names are needed when the class is referenced.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SylaNiaServiceClient
        Inherits System.ServiceModel.ClientBase(Of SylaNia.SylaNiaService.ISylaNiaService)
        Implements SylaNia.SylaNiaService.ISylaNiaService
        
        ''' <summary>
        ''' Uses the default configured endpoint for ISylaNiaService.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding but replaces its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, without any configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The SQL text is sent as given, and the returned DataSet is whatever the service sends
        ''' back.
        ''' </summary>
        Public Function RunQuery(ByVal v_sSQL As String) As System.Data.DataSet Implements SylaNia.SylaNiaService.ISylaNiaService.RunQuery
            Return MyBase.Channel.RunQuery(v_sSQL)
        End Function
        
        Public Function AuthenticateExcelUser(ByVal authenticationString As String) As Boolean Implements SylaNia.SylaNiaService.ISylaNiaService.AuthenticateExcelUser
            Return MyBase.Channel.AuthenticateExcelUser(authenticationString)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean verdict; failures on the channel surface as exceptions
        ''' rather than as False.
        ''' </summary>
        Public Function User_ChangePassword(ByVal UserId As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean Implements SylaNia.SylaNiaService.ISylaNiaService.User_ChangePassword
            Return MyBase.Channel.User_ChangePassword(UserId, oldPassword, newPassword)
        End Function
        
        ''' <summary>
        ''' Returns the string produced by the service for the reset.
        ''' </summary>
        Public Function User_ResetPassword(ByVal UserId As String) As String Implements SylaNia.SylaNiaService.ISylaNiaService.User_ResetPassword
            Return MyBase.Channel.User_ResetPassword(UserId)
        End Function
        
        ''' <summary>
        ''' Called without parentheses, which VB accepts for a parameterless member; it still makes
        ''' a remote call.
        ''' </summary>
        Public Function TestUsernamePassword() As String Implements SylaNia.SylaNiaService.ISylaNiaService.TestUsernamePassword
            Return MyBase.Channel.TestUsernamePassword
        End Function
    End Class
End Namespace
