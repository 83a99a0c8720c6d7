' Starts the SQL Server stand-in (stubs/SqlServer, for this project's tests) once for the test
' run, on localhost port 1433 where My.Settings.WICConnectionString points.

Public Class SqlServerFixture
    Implements IDisposable

    ''' <summary>
    ''' The library's default WICConnectionString, for tests that write their own rows.
    ''' </summary>
    Public Shared ReadOnly ConnectionString As String = "Data Source=localhost;Initial Catalog=WIC;User ID=wic;Password=wic"

    Private ReadOnly server As New SqlServer.SqlServerStandIn

    Public Sub New()
        server.Start(1433)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

End Class

<CollectionDefinition("SqlServer")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
