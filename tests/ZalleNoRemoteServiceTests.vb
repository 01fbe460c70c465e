Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports RemObjects.SDK
Imports ZalleNo.SmartPosSocketLibrary

''' <summary>
''' Runs ZalleNo's main form the way My.Application does (its default instance, from its output
''' folder), and calls it as a POS client would.
''' </summary>
Public Class ZalleNoRemoteServiceTests

    Private Shared Function DefaultForm1() As Form
        Dim myProject = GetType(ZalleNo.SmartUpdaterInfo).Assembly.GetType("ZalleNo.My.MyProject")
        Dim forms = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("Form1").GetValue(forms), Form)
    End Function

    Private Shared Function Answers(port As Integer) As Boolean
        Try
            Using client As New TcpClient("127.0.0.1", port)
            End Using
            Return True
        Catch ex As SocketException
            Return False
        End Try
    End Function

    <Fact>
    Public Sub PosClientGetsVersionsAndLicenceTypeUntilTheFormCloses()
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim form As Form = Nothing
        Dim ui As New Thread(Sub()
                                 form = DefaultForm1()
                                 Application.Run(form)
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Dim sw = Stopwatch.StartNew()
        While Not Answers(8099) AndAlso sw.ElapsedMilliseconds < 60000
            Thread.Sleep(200)
        End While

        Dim service = CoSmartPosSocketService.Create(New BinMessage(), New IpHttpClientChannel("http://127.0.0.1:8099/bin"))
        Assert.Equal("2019.1 Build 0005", service.ServerSocketVersion())
        Assert.Equal("2018.3 Build 0000", service.ClientSocketCompatibleVersion())
        Assert.Equal("Evaluation", service.LicenseType())

        form.Invoke(New MethodInvoker(AddressOf form.Close))
        Assert.True(ui.Join(30000))
        Assert.False(Answers(8099))
    End Sub

End Class
