''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) once for the tests that reach the WIC database, at the
''' address that the tests' own configuration (App.config) gives the library.
''' </summary>
Public Class StandInFixture

    Public Const ConnectionName As String = "TALMEBEX.Services.SystemAdminScheduler.Datasets.My.MySettings.WICConnectionString"

    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings(ConnectionName).ConnectionString
        End Get
    End Property

    Public Sub New()
        Dim port = CInt(New SqlConnectionStringBuilder(ConnectionString).DataSource.Split(","c)(1))
        Dim server As New SqlServer.TdsServer(port, Path.Combine(AppContext.BaseDirectory, "WIC.sql"))
        server.Start()
    End Sub

End Class

<CollectionDefinition("WIC database")>
Public Class WicDatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
