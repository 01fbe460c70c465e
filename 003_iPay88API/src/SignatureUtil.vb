Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Hashes a string's UTF-8 bytes into signature text. SHA-256 digests are returned as lowercase
''' hex, and SHA-1 digests as Base64.
''' </summary>
Public Module SignatureUtil


    ''' <summary>
    ''' Generate sha256 string
    ''' </summary>
    Public Function GenerateSHA256String(inputString As String) As String
        Dim mySHA256 As SHA256 = SHA256.Create()
        ' A null input makes GetBytes throw ArgumentNullException. The callers in the signature
        ' containers always pass a concatenated string.
        Dim bytValue As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(inputString)
        Dim retVal As Byte() = mySHA256.ComputeHash(bytValue)
        Return GetStringFromHash(retVal)
    End Function


    ''' <summary>
    ''' Each byte becomes two hex digits, zero-padded by "X2", and the whole string is then
    ''' lowercased. So 0x0F gives "0f", and a 32-byte SHA-256 digest gives 64 characters.
    ''' </summary>
    Private Function GetStringFromHash(hash() As Byte) As String
        Dim result As New StringBuilder()

        For i As Integer = 0 To hash.Length - 1
            result.Append(hash(i).ToString("X2"))
        Next
        Return result.ToString.ToLower()
    End Function

    ''' <summary>
    ''' Generate sha1 string
    ''' </summary>
    Public Function GenerateSHA1String(inputString As String) As String
        Dim sha1Obj = SHA1.Create()
        Dim sigBytes As Byte() = Encoding.UTF8.GetBytes(inputString)
        Dim signature As Byte() = sha1Obj.ComputeHash(sigBytes)
        ' After ComputeHash, the Hash property holds the same 20-byte digest, which Base64 encodes
        ' as 28 characters.
        Dim sig() As Byte = sha1Obj.Hash
        Return Convert.ToBase64String(sig)
    End Function
    
End Module
