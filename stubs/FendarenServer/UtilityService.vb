' Stand-in for the Fendaren server's UtilityService.svc (the real one can't be had), over the GZip +
' binary + HTTP binding: only g_dtSysNow and GetCompanySetting, with the Actions and message
' contracts of the add-in's client (SylaNia.RS_Utility).
Imports System.ServiceModel
Imports SylaNia.RS_Utility

<ServiceContract(Name:="IUtilityService", [Namespace]:="http://tempuri.org/")>
Public Interface IUtilityService

    <OperationContract(Action:="http://tempuri.org/IUtilityService/g_dtSysNow", ReplyAction:="http://tempuri.org/IUtilityService/g_dtSysNowResponse"), XmlSerializerFormat>
    Function g_dtSysNow() As Date

    <OperationContract(Action:="http://tempuri.org/IUtilityService/GetCompanySetting", ReplyAction:="http://tempuri.org/IUtilityService/GetCompanySettingResponse"), XmlSerializerFormat>
    Function GetCompanySetting(request As GetCompanySettingRequest) As GetCompanySettingResponse

End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Public Class UtilityService
    Implements IUtilityService

    Public Function g_dtSysNow() As Date Implements IUtilityService.g_dtSysNow
        Return Date.Now
    End Function

    Public Function GetCompanySetting(request As GetCompanySettingRequest) As GetCompanySettingResponse Implements IUtilityService.GetCompanySetting
        Return New GetCompanySettingResponse(Accounts.GetCompanySetting(request.v_strSettingName))
    End Function

End Class
