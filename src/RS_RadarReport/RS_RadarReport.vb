' Keeps one private client for the radar report service at module scope, so every routine in this
' module shares the instance created when the module is first used.
Imports System.Configuration.ConfigurationManager
Imports System.Net.Http
Imports System.Net.WebRequestMethods
Imports System.Security.Policy
Imports System.ServiceModel.Channels
Imports ExcelDna.Integration
Imports GZipEncoder
Imports Newtonsoft.Json
Imports FendarenCommonLib.HTTPRoutine
Imports FendarenCommonLib.Logging

Namespace RS_RadarReport
Public Module RS_RadarReport

    Dim v_svcRadarReport As New Rs_Radar_Report_Service_ServiceClient.Rs_Radar_Report_ServiceClient

End Module
End Namespace
