''' <summary>Starts the SQL Server stand-in once, on a fresh database, at the port of the tests' connection string.</summary>
Public Class StandInServer
    Public Sub New()
        Dim setting = Configuration.ConfigurationManager.ConnectionStrings("My.MySettings.LibSysConnectionString").ConnectionString
        Dim port = CInt(New SqlClient.SqlConnectionStringBuilder(setting).DataSource.Split(","c)(1))
        Dim database = IO.Path.Combine(IO.Path.GetTempPath(), "LibSys-" & Guid.NewGuid().ToString("N") & ".db")
        SqlServerStandIn.TdsServer.Start(port, database, IO.Path.Combine(AppContext.BaseDirectory, "LibSys.sql"))
    End Sub
End Class

<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInServer)
End Class
