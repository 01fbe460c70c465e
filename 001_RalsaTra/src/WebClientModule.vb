' Sets request headers on a WebClient and sends a sample JSON request. SetPostWebClientHeader adds
' Basic authorization using an already-encoded credential. SetWebClientHeaderWithXSignature adds
' Bearer authorization plus signature, nonce and timestamp headers. Both setters also set
' Content-Type to JSON and must be called before the client uploads.
Imports System.Net
Imports System.Web
Imports System.Collections.Specialized
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization

Public Module WebClientModule

    Public Sub SetPostWebClientHeader(ByRef webClient As WebClient, Base64BasicAuth As String)
        ' Headers.Set replaces any existing value, so calling a setter again on the same client
        ' overwrites the header instead of duplicating it.
        webClient.Headers.Set("Authorization", "Basic " & Base64BasicAuth)
        webClient.Headers.Set("Content-Type", "application/json")
    End Sub

    Public Sub SetWebClientHeaderWithXSignature(ByRef webClient As WebClient, AccessToken As String, XSignature As String, nonceStr As String, timeStamp As String)

        With webClient

            .Headers.Set("Authorization", "Bearer " & AccessToken)
            .Headers.Set("Content-Type", "application/json")
            ' The header value is the Base64 signature prefixed with 'sha256 '.
            .Headers.Set("X-Signature", "sha256 " & XSignature)
            .Headers.Set("X-Nonce-Str", nonceStr)
            .Headers.Set("X-Timestamp", timeStamp)

        End With

    End Sub

    Public Sub SendSimpleRequest()

        Using webClient As New WebClient

            Dim handler As New NameValueCollection
            webClient.Headers.Set("Content-Type", "application/json")

            Dim sb As New Text.StringBuilder
            Dim sw As New IO.StringWriter(sb)

            ' Writes an indented object with version 1.5, method ROService.GetTableStructure and
            ' an empty params object. Disposing the writer flushes it into sb before sw.ToString
            ' reads the text.
            Using writer As JsonWriter = New JsonTextWriter(sw)
                writer.Formatting = Formatting.Indented
                writer.WriteStartObject()
                writer.WritePropertyName("version")
                writer.WriteValue("1.5")
                writer.WritePropertyName("method")
                writer.WriteValue("ROService.GetTableStructure")
                writer.WritePropertyName("params")
                writer.WriteStartObject()
                writer.WriteEndObject()
                writer.WriteEndObject()
            End Using

            Dim payload As String = sw.ToString

            Dim url As String = "http://localhost:7500/json"

            ' The response is kept only in a local and is not returned. UploadString throws a
            ' WebException if the request fails or the server answers with an error status.
            Dim response = webClient.UploadString(url, "POST", payload)

        End Using

    End Sub


End Module
