Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' Starts the gateway stand-in (stubs/Gateways) on port 7500 for the tests of the "Gateways"
''' collection, and keeps what it logs.
''' </summary>
Public Class GatewayFixture
    Implements IDisposable

    ''' <summary>
    ''' These values go to the gateway process as arguments, and the tests sign in with the same
    ''' ones.
    ''' </summary>
    Public Const BoostKey As String = "BOOST_KEY", BoostSecret As String = "BOOST_SECRET", MerchantKey As String = "mkey"
    Public ReadOnly Log As New List(Of String)
    Private _process As Process

    ''' <summary>
    ''' Four levels above the output folder: from tests/bin/Debug/net10.0/ the four ".." steps reach
    ''' Debug, bin, tests and then the repository root.
    ''' </summary>
    Public Shared ReadOnly Property RepoRoot As String
        Get
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        End Get
    End Property

    Public Sub New()
        Start()
    End Sub

    Public Sub Start()
        ' Runs the built gateway under dotnet with its arguments: port 7500, then the Boost key,
        ' the Boost secret and the merchant key.
        Dim info As New ProcessStartInfo("dotnet", String.Join(" ", Path.Combine(RepoRoot, "stubs", "Gateways", "bin", "Debug", "net10.0", "Gateways.dll"), "7500", BoostKey, BoostSecret, MerchantKey))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        _process = Process.Start(info)
        ' Output lines arrive on another thread, so every access to Log, here and in the tests, is
        ' under SyncLock Log; the null Data that ends the stream is not logged.
        AddHandler _process.OutputDataReceived, Sub(s, e)
                                                    SyncLock Log
                                                        If e.Data IsNot Nothing Then Log.Add(e.Data)
                                                    End SyncLock
                                                End Sub
        _process.BeginOutputReadLine()
        ' Waits up to 30 seconds; it returns quietly when the gateway never answers, and the tests
        ' then fail on their own calls.
        WaitUntilAnswering(7500)
    End Sub

    ''' <summary>Whether something listens on 127.0.0.1 at the port.</summary>
    Public Shared Function Answers(port As Integer) As Boolean
        Try
            ' The connection is opened only to prove a listener exists and is closed at once.
            Using client As New TcpClient("127.0.0.1", port)
            End Using
            Return True
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Public Shared Sub WaitUntilAnswering(port As Integer)
        Dim sw = Stopwatch.StartNew()
        While Not Answers(port) AndAlso sw.ElapsedMilliseconds < 30000
            Threading.Thread.Sleep(100)
        End While
    End Sub

    ''' <summary>
    ''' Serves both as Dispose and as a way to stop the gateway mid-test; Start makes a new process
    ''' afterwards.
    ''' </summary>
    Public Sub [Stop]() Implements IDisposable.Dispose
        _process.Kill()
        _process.WaitForExit()
    End Sub

End Class

''' <summary>
''' Ties the name "Gateways" to a single GatewayFixture that xUnit creates once for every class
''' marked with that collection.
''' </summary>
<CollectionDefinition("Gateways")>
Public Class GatewayCollection
    Implements ICollectionFixture(Of GatewayFixture)
End Class
