Imports System.Text

Public Module AuthenticationModule

    ''' <summary>
    ''' Base64 text of the data's UTF-8 bytes; the "data" pair of the signed string carries it.
    ''' </summary>
    Public Function EncodeBase64String(ByVal data As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(data))
    End Function

End Module
