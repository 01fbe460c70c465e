''' <summary>
''' Carries an API key and secret as two plain string properties.
''' </summary>
Public Class ApiAuthenticationData
    Public Property apiKey As String
    Public Property apiSecret As String
End Class
