Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

' Starts the SQL Server stand-in on the port that App.config names, on a new PosDB built from src/PosDB.sql.
Public Class DatabaseFixture
    Implements IDisposable

    Private ReadOnly server As SqlServer.Server

    Public Sub New()
        Dim settings As New SqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings("PosDBConnectionString").ConnectionString)
        Dim port = Integer.Parse(settings.DataSource.Split(","c)(1))
        server = New SqlServer.Server(port, Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()), Path.Combine(AppContext.BaseDirectory, "PosDB.sql"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        server.Stop()
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class
