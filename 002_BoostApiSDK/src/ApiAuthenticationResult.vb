' Groups a token, its scope, token type and a Long expires_in value as plain properties.
Imports Newtonsoft.Json

Public Class ApiAuthenticationResult

    Public Property apiToken As String
    Public Property scope As String
    Public Property token_type As String
    Public Property expires_in As Long

End Class
