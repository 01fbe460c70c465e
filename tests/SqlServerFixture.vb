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

''' <summary>
''' Starts the domain sign-in stand-in (stubs/Kerberos/realm.sh, its KDC on port 8801) for the SQL
''' Server stand-in's port 14331, and points this process's Kerberos at it, as a signed-in user.
''' </summary>
Public Class KerberosFixture
    Implements IDisposable

    ''' <summary>One folder, so that a start after an interrupted run stops that run's KDC.</summary>
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "realm-tests")

    Public Sub New()
        For Each variable In Realm("start", "14331", "8801").Trim().Substring("export ".Length).Split(" "c)
            Dim pair = variable.Split({"="c}, 2)
            Environment.SetEnvironmentVariable(pair(0), pair(1))
        Next
    End Sub

    Private Function Realm(command As String, ParamArray ports As String()) As String
        Dim info As New ProcessStartInfo("bash", String.Join(" ", {Path.Combine(GatewayFixture.RepoRoot, "stubs", "Kerberos", "realm.sh"), command, _folder}.Concat(ports)))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using started = Process.Start(info)
            Dim output = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Realm("stop")
    End Sub

End Class

<CollectionDefinition("BackOffice")>
Public Class BackOfficeCollection
    Implements ICollectionFixture(Of SqlServerFixture), ICollectionFixture(Of GatewayFixture), ICollectionFixture(Of KerberosFixture)
End Class
