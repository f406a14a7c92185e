' Stand-in for the Fendaren server (the real one can't be had): reads its settings from App.config,
' starts its services on loopback, prints their addresses and runs until killed.
Imports System.Configuration
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports Microsoft.ServiceModel.Samples

Module Program

    Sub Main()
        Database.ConnectionString = ConfigurationManager.AppSettings("ConnectionString")
        Dim db As New Npgsql.NpgsqlConnectionStringBuilder(Database.ConnectionString)
        Console.WriteLine("Fendaren stand-in server, database {0} at {1}:{2}", db.Database, db.Host, db.Port)

        Dim api As New ApiHost(ConfigurationManager.AppSettings("ApiBaseAddress"))
        api.Start()
        Console.WriteLine("REST API: " & api.BaseAddress)

        ' The WCF services at the addresses FendarenServices builds from its BaseWebServiceAddress
        Dim wcfBase As String = ConfigurationManager.AppSettings("WcfBaseAddress")
        Dim basic As New BasicHttpBinding With {.MaxReceivedMessageSize = Int32.MaxValue, .HostNameComparisonMode = HostNameComparisonMode.Exact}
        ' FendarenServices' binding for these four, less the transaction flow and security elements that Mono can't open
        Dim gzip As New CustomBinding(New GZipMessageEncodingBindingElement(New BinaryMessageEncodingBindingElement()),
                                      New HttpTransportBindingElement With {.MaxReceivedMessageSize = Int32.MaxValue, .HostNameComparisonMode = HostNameComparisonMode.Exact})
        StartService(GetType(SecurityService), GetType(ISecurityService), basic, wcfBase & "/SecurityService.svc")
        StartService(GetType(CommonService), GetType(ICommonService), gzip, wcfBase & "/CommonService.svc")
        StartService(GetType(SettingService), GetType(ISettingService), gzip, wcfBase & "/SettingService.svc")
        StartService(GetType(UtilityService), GetType(IUtilityService), gzip, wcfBase & "/UtilityService.svc")
        StartService(GetType(RadarReportService), GetType(IRadarReportService), gzip, wcfBase & "/RadarReportService.svc")
        StartService(GetType(EmailService), GetType(IEmailService), basic, wcfBase & "/CTM_WCF/EmailService.svc")

        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Sub StartService(service As Type, contract As Type, binding As Binding, address As String)
        Dim host As New ServiceHost(service)
        host.AddServiceEndpoint(contract, binding, address)
        host.Open()
        Console.WriteLine("WCF: " & address)
    End Sub

End Module
