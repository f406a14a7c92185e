' Stand-in for the Fendaren server (the real one can't be had): reads its settings from App.config,
' starts its services on loopback, prints their addresses and runs until killed.
Imports System.Configuration

Module Program

    Sub Main()
        Database.ConnectionString = ConfigurationManager.AppSettings("ConnectionString")
        Dim db As New Npgsql.NpgsqlConnectionStringBuilder(Database.ConnectionString)
        Console.WriteLine("Fendaren stand-in server, database {0} at {1}:{2}", db.Database, db.Host, db.Port)

        Dim api As New ApiHost(ConfigurationManager.AppSettings("ApiBaseAddress"))
        api.Start()
        Console.WriteLine("REST API: " & api.BaseAddress)

        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
