' Prepares request signing. ConstructURLTextString joins the Base64-encoded body and the request
' fields into a fixed, alphabetical key order. GenerateSignature signs that text with an
' XML-format RSA private key using SHA-256 and returns the result as Base64. GenerateString makes
' a random uppercase string. GetJsonSerializerSetting supplies a resolver that orders properties
' by name, so an object serializes with a stable key order.
Imports Microsoft.VisualBasic.Strings
Imports System
Imports System.Collections.Generic
Imports System.Security.Cryptography
Imports System.Text

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization

Imports System.Reflection

Public Module SignatureModule

    ''returns the url text that response to a query string
    Public Function ConstructURLTextString(ByVal data As String, ByVal method As String, ByVal nonceStr As String, ByVal requestUrl As String, ByVal signType As String, ByVal timeStamp As String) As String
        Dim encodedData As String = AuthenticationModule.EncodeBase64String(data)
        Dim Content() As String = {encodedData, method, nonceStr, requestUrl, signType, timeStamp}
        Dim formatString As String = ""

        ' A body shorter than two characters, or exactly '{}', leaves out the data pair. For
        ' example, data '{}', method 'post', nonce 'AB' and timestamp '1' give
        ' method=post&nonceStr=AB&requestUrl=...&signType=...&timestamp=1. Data must not be
        ' Nothing, because its Length is read.
        If (data.Length < 2 Or data = "{}") Then
            formatString = "method={1}&nonceStr={2}&requestUrl={3}&signType={4}&timestamp={5}"
        Else
            formatString = "data={0}&method={1}&nonceStr={2}&requestUrl={3}&signType={4}&timestamp={5}"
        End If

        Content(0) = encodedData
        Return String.Format(formatString, Content)
    End Function

    Public Function GenerateSignature(URLTextString As String) As String
        ' Takes the key from the project resources; the overload below accepts the XML key as an
        ' argument and otherwise works the same way.
        Dim privateRSAKey As String = My.Resources.PrivateRSAKeyXML '' xml
        Using RSAPrivateKey As New RSACryptoServiceProvider()

            RSAPrivateKey.FromXmlString(privateRSAKey)
            ' Encoding.Default uses the platform default encoding, so any non-ASCII characters are
            ' signed as that encoding's bytes.
            Dim URLtextBytes As Byte() = Encoding.Default.GetBytes(URLTextString)

            ' SignData hashes the bytes with SHA-256 and signs the hash using PKCS#1 v1.5 padding.
            Dim bytesSigned As Byte() = RSAPrivateKey.SignData(URLtextBytes, CryptoConfig.MapNameToOID("SHA256"))
            Return Convert.ToBase64String(bytesSigned)
        End Using
    End Function

    Public Function GenerateSignature(ByVal URLTextString As String, privateRSAKey As String) As String
        Using RSAPrivateKey As New RSACryptoServiceProvider()

            RSAPrivateKey.FromXmlString(privateRSAKey)
            Dim URLtextBytes As Byte() = Encoding.Default.GetBytes(URLTextString)

            Dim bytesSigned As Byte() = RSAPrivateKey.SignData(URLtextBytes, CryptoConfig.MapNameToOID("SHA256"))
            Return Convert.ToBase64String(bytesSigned)
        End Using
    End Function

    Public Function GenerateString(size As Integer)
        Dim builder As New StringBuilder()
        Dim ch As Char
        Dim rnd As New Random()

        ' The loop bounds are inclusive, so it runs size+1 times; GenerateString(3) returns four
        ' characters.
        For i As Integer = 0 To size
            ' Maps NextDouble's range [0,1) onto 65..90, the codes for 'A' to 'Z'. For example,
            ' 0.5 gives floor(78.0) = 78, which is 'N'.
            ch = Convert.ToChar(Convert.ToInt32(Math.Floor(26 * rnd.NextDouble() + 65)))
            builder.Append(ch)
        Next
        Return builder.ToString()
    End Function

    Public Function GetJsonSerializerSetting() As JsonSerializerSettings
        Dim _sttngs As New JsonSerializerSettings
        ' Null values are left out of the output, and unknown JSON members are ignored when
        ' reading. Replace makes deserialization build new collections instead of adding to
        ' existing ones.
        _sttngs.NullValueHandling = NullValueHandling.Ignore
        _sttngs.ObjectCreationHandling = ObjectCreationHandling.Replace
        _sttngs.MissingMemberHandling = MissingMemberHandling.Ignore
        _sttngs.ReferenceLoopHandling = ReferenceLoopHandling.Ignore

        _sttngs.ContractResolver = New OrderedContractResolver
        Return _sttngs
    End Function

    Public Class OrderedContractResolver
        Inherits DefaultContractResolver

        Protected Overrides Function CreateProperties(type As Type, memberSerialization As MemberSerialization) As IList(Of JsonProperty)
            ' Sorts by PropertyName, which is the JSON name after any attribute renames, so the
            ' output order no longer follows declaration order.
            Return MyBase.CreateProperties(type, memberSerialization).OrderBy(Function(p) p.PropertyName).ToList()
        End Function
    End Class

End Module
