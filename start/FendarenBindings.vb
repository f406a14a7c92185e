Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports Microsoft.ServiceModel.Samples

''' <summary>
''' Mono cannot open the binding that FendarenServices.InitWebServiceAddress builds for
''' CommonService, SettingService, RadarReportService and UtilityService: it has no DTC transaction
''' flow ("Mono does not support DTC") and no secure-conversation session channel. On Mono only, after
''' the project's own InitWebServiceAddress, the four clients are re-pointed at the same addresses over
''' the same binding less its transaction and security elements: the GZip encoder over binary over HTTP.
''' </summary>
Public Module FendarenBindings

    Public Sub Repoint(user As String, password As String)
        Dim binding As New CustomBinding(New GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement()),
                                         New HttpTransportBindingElement() With {.MaxReceivedMessageSize = Int32.MaxValue})
        FendarenServices.CommonService = New RS_Common.CommonServiceClient(binding, FendarenServices.CommonService.Endpoint.Address)
        FendarenServices.SettingService = New RS_Setting.SettingServiceClient(binding, FendarenServices.SettingService.Endpoint.Address)
        FendarenServices.RadarReportService = New RS_RadarReport.RadarReportServiceClient(binding, FendarenServices.RadarReportService.Endpoint.Address)
        FendarenServices.UtilityService = New RS_Utility.UtilityServiceClient(binding, FendarenServices.UtilityService.Endpoint.Address)
        For Each endpoint As Description.ServiceEndpoint In {FendarenServices.CommonService.Endpoint, FendarenServices.SettingService.Endpoint,
                                                             FendarenServices.RadarReportService.Endpoint, FendarenServices.UtilityService.Endpoint}
            endpoint.Behaviors.Add(New HeaderBehaviorExtension())
        Next
        FendarenServices.SetServicesUserPass(user, password)
    End Sub

End Module
