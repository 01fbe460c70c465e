Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on port 14331 with a new SampleData database
''' built from ZalleNo's schema and the sample data, and reads it back as a client would.
''' </summary>
Public Class SqlServerFixture
    Implements IDisposable

    Public Const ConnectionString As String = "Data Source=127.0.0.1,14331;Initial Catalog=SampleData;Persist Security Info=True;User ID=sa;Password=YOUR_PASSWORD"
    Private ReadOnly _process As Process

    Public Sub New()
        Dim root = GatewayFixture.RepoRoot
        Dim folder = Path.Combine(Path.GetTempPath(), "sqlserver-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim info As New ProcessStartInfo("dotnet", String.Join(" ", Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"), "14331", "sa", "YOUR_PASSWORD",
            Path.Combine(folder, "SampleData.db"), Path.Combine(root, "004_ZalleNo", "src", "Database", "BackOffice.sql"), Path.Combine(root, "stubs", "SqlServer", "SampleData.sql")))
        info.UseShellExecute = False
        _process = Process.Start(info)
        GatewayFixture.WaitUntilAnswering(14331)
    End Sub

    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Function Scalar(sql As String) As Object
        Dim table = Query(sql)
        Return If(table.Rows.Count = 0, Nothing, table.Rows(0)(0))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _process.Kill()
        _process.WaitForExit()
    End Sub

End Class

<CollectionDefinition("BackOffice")>
Public Class BackOfficeCollection
    Implements ICollectionFixture(Of SqlServerFixture), ICollectionFixture(Of GatewayFixture)
End Class
