Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports RalsaTra

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Calls the RalsaTra helpers directly and needs no gateway.
''' </summary>
Public Class RalsaTraTests

    <Fact>
    Public Sub SignedStringCarriesDataOnlyWhenThereIsSome()
        ' The data field comes first and the others follow in alphabetical order, joined with & as
        ' name=value pairs.
        Dim withData = ConstructURLTextString("{""a"":1}", "post", "NONCE", "/v3/payment", "sha256", "1700000000")
        Assert.Equal("data=eyJhIjoxfQ==&method=post&nonceStr=NONCE&requestUrl=/v3/payment&signType=sha256&timestamp=1700000000", withData)
        ' An empty JSON object "{}" drops the data field altogether.
        Dim empty = ConstructURLTextString("{}", "get", "N", "/u", "sha256", "1")
        Assert.Equal("method=get&nonceStr=N&requestUrl=/u&signType=sha256&timestamp=1", empty)
    End Sub

    <Fact>
    Public Sub SignaturesVerifyWithThePublicHalf()
        Dim text = "method=get&nonceStr=N"
        Dim resourceKey = New Resources.ResourceManager("RalsaTra.Resources", GetType(RMManager).Assembly).GetString("PrivateRSAKeyXML")
        ' GenerateSignature without a key must sign with the key kept in the resource
        ' PrivateRSAKeyXML.
        Assert.True(Verifies(resourceKey, text, GenerateSignature(text)))

        Dim own As New RSACryptoServiceProvider(1024)
        Assert.True(Verifies(own.ToXmlString(True), text, GenerateSignature(text, own.ToXmlString(True))))
        ' A signature made with the default key must not verify against a freshly generated
        ' 1024-bit key.
        Assert.False(Verifies(own.ToXmlString(True), text, GenerateSignature(text)))
    End Sub

    Private Shared Function Verifies(keyXml As String, text As String, signature As String) As Boolean
        Dim rsa As New RSACryptoServiceProvider()
        rsa.FromXmlString(keyXml)
        Dim publicHalf As New RSACryptoServiceProvider()
        ' Only the public parameters are copied across, so the check uses the public half alone.
        publicHalf.FromXmlString(rsa.ToXmlString(False))
        ' Verifies an SHA-256 signature over the text's bytes in Encoding.Default, after decoding
        ' the signature from Base64.
        Return publicHalf.VerifyData(Encoding.Default.GetBytes(text), CryptoConfig.MapNameToOID("SHA256"), Convert.FromBase64String(signature))
    End Function

    <Fact>
    Public Sub NonceHasSizePlusOneCapitals()
        ' A size of 31 gives 32 capital letters.
        Assert.Matches("^[A-Z]{32}$", CStr(GenerateString(31)))
    End Sub

    <Fact>
    Public Sub AddressesAndBrowserFollowSandboxMode()
        Dim dir = Path.Combine(Path.GetTempPath(), "rm-browser")
        Directory.CreateDirectory(dir)
        Dim opened = Path.Combine(dir, "opened.txt")
        ' A fake xdg-open is put first on PATH; it appends the URL it is given to opened.txt, so
        ' opening the browser leaves a line there.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' Clears lines left by an earlier run so the count below starts at zero.
        File.Delete(opened)

        Dim sandbox As New RMManager(True)
        ' GetMerchantProfile follows the mode of the RMManager built last, so each address is read
        ' right after its manager is made.
        Assert.Equal("https://sb-open.rensario.my/v3/merchant", GetMerchantProfile)
        sandbox.DoPostAuthenticationCodeRequestFromMerchant("CID", "", "a,b")
        Dim live As New RMManager(False)
        Assert.Equal("https://open.rensario.my/v3/merchant", GetMerchantProfile)
        live.DoPostAuthenticationCodeRequestFromMerchant("CID", "", "a,b")

        Dim sw = Stopwatch.StartNew()
        ' The browser is started in separate processes, so this waits up to ten seconds for both
        ' URLs to be written.
        While (Not File.Exists(opened) OrElse File.ReadAllLines(opened).Length < 2) AndAlso sw.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(50)
        End While
        Dim lines = File.ReadAllLines(opened)
        ' The scope "a,b" is URL-encoded as a%2Cb, and the empty redirect URI stays empty.
        Assert.Contains("https://sb-oauth.rensario.my/authorize?client_id=CID&redirect_uri=&scope=a%2Cb", lines)
        Assert.Contains("https://oauth.rensario.my/authorize?client_id=CID&redirect_uri=&scope=a%2Cb", lines)
    End Sub

    <Fact>
    Public Sub HeaderHelpersSetTheirHeaders()
        Dim client As New WebClient
        SetPostWebClientHeader(client, "dXNlcjpwdw==")
        ' The credentials string is put after "Basic " as it stands.
        Assert.Equal("Basic dXNlcjpwdw==", client.Headers("Authorization"))
        Assert.Equal("application/json", client.Headers("Content-Type"))
        SetWebClientHeaderWithXSignature(client, "TOKEN", "SIG", "NONCE", "123")
        Assert.Equal("Bearer TOKEN", client.Headers("Authorization"))
        ' The signature gets a "sha256 " prefix.
        Assert.Equal("sha256 SIG", client.Headers("X-Signature"))
        Assert.Equal("NONCE", client.Headers("X-Nonce-Str"))
        Assert.Equal("123", client.Headers("X-Timestamp"))
    End Sub

End Class

<Collection("Gateways")>
Public Class RalsaTraServiceTests
    Private ReadOnly _gateways As GatewayFixture

    Public Sub New(gateways As GatewayFixture)
        _gateways = gateways
    End Sub

    <Fact>
    Public Sub SimpleRequestPostsItsJsonToTheLocalService()
        ' The gateway logs each request it receives, and this test looks there for a POST to /json
        ' whose body names ROService.GetTableStructure; the lock guards against lines still being
        ' appended.
        SendSimpleRequest()
        SyncLock _gateways.Log
            Assert.Contains(_gateways.Log, Function(l) l.StartsWith("POST /json ") AndAlso l.Contains("""method"": ""ROService.GetTableStructure"""))
        End SyncLock
    End Sub

End Class
