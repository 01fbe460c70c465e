Imports RemObjects.SDK
Imports ZalleNo.SmartPosSocketLibrary

Public Class ZalleNoRemoteServiceTests

    <Fact>
    Public Sub PosClientGetsVersionsAndLicenceTypeUntilTheFormCloses()
        ' The form's remote service on port 8099 answers while the driver lives; once it is
        ' disposed, GatewayFixture.Answers(8099) must be False.
        Using driver As New Form1Driver()
            Dim service = CoSmartPosSocketService.Create(New BinMessage(), New IpHttpClientChannel("http://127.0.0.1:8099/bin"))
            Assert.Equal("2019.1 Build 0005", service.ServerSocketVersion())
            Assert.Equal("2018.3 Build 0000", service.ClientSocketCompatibleVersion())
            Assert.Equal("Evaluation", service.LicenseType())
        End Using
        Assert.False(GatewayFixture.Answers(8099))
    End Sub

End Class
