''' <summary>
''' Entry point of the e-wallet open API for the merchant's back office.
''' </summary>
Public Class RMManager

    ''' <summary>
    ''' Sandbox True uses the sb- hosts; like the other managers, the flag is process-wide.
    ''' </summary>
    Public Sub New(ByVal sandbox As Boolean)
        GlobalSetting.SANDBOX_MODE = sandbox
    End Sub

    ''' <summary>
    ''' Opens the merchant authorization page in the default browser; the merchant grants the scope
    ''' there and the code is sent to the redirect address.
    ''' </summary>
    Public Sub DoPostAuthenticationCodeRequestFromMerchant(ByVal clientId As String, ByVal redirectUri As String, ByVal scope As String)
        Dim url As String = PostAuthenticationRequestFromMerchant
        If GlobalSetting.SANDBOX_MODE Then
            url = PostAuthenticationRequestFromMerchant_SB
        End If

        url = url & String.Format("client_id={0}&redirect_uri={1}&scope={2}", Uri.EscapeDataString(clientId), Uri.EscapeDataString(redirectUri), Uri.EscapeDataString(scope))
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The desktop's default browser where there is no shell association (Mono).
            Process.Start("xdg-open", """" & url & """")
        Else
            Process.Start(url)
        End If
    End Sub

End Class
