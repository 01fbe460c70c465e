' Turns the HTTP response attached to a WebException into an ApiErrorResult. It reads the body as
' UTF-8 text, then tries to parse it as an ApiWebErrorResult. If that yields no error text, it
' tries an ApiErrorCodeResult and returns it when that carries an errorCode. Parse failures and
' other exceptions are written into the error fields instead of being rethrown. The visitors reach
' this class through its single shared instance.
Imports System.Net
Imports System.IO
Imports System.Text
Public Class WebExceptionGenericResponseHelper

    ''' <summary>
    ''' Created on the first FactoryMethod call and reused by every caller after that.
    ''' </summary>
    Private Shared _Instance As WebExceptionGenericResponseHelper

    ''' <summary>
    ''' The result is typed as Object, so callers CType it back to this class before use.
    ''' </summary>
    Public Shared Function FactoryMethod()

        If (_Instance Is Nothing) Then
            _Instance = New WebExceptionGenericResponseHelper()
        End If

        Return _Instance

    End Function

    Public Function WebExceptionGenericResponse(ByVal webEx As WebException) As ApiErrorResult

        ' Assumes the exception carries an HTTP response; the status is read before the body.
        Dim _httpWebResponse As HttpWebResponse = CType(webEx.Response, HttpWebResponse)
        Dim _statusCode As System.Net.HttpStatusCode = _httpWebResponse.StatusCode
        Dim _statusValue As Integer = CInt(_statusCode)

        Dim _responseContent As String = ""

        Dim _apiWebResult As New ApiWebErrorResult
        _apiWebResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError

        ' If empty, use the status code and its name.
        If (webEx.Response.GetResponseStream.Length > 0) Then

            Using _responseStreamReader As StreamReader = New StreamReader(webEx.Response.GetResponseStream, Encoding.UTF8)
                _responseContent += _responseStreamReader.ReadToEnd()
            End Using
        Else
            ' With an empty body, status 404 gives error "404" and error_description "NotFound".
            _apiWebResult.error = _statusValue.ToString()
            _apiWebResult.error_description = _statusCode.ToString
        End If


        Try

            ' A blank body leaves the status-based fields from above untouched.
            If Not (String.IsNullOrWhiteSpace(_responseContent)) Then
                ' Try to convert into ApiWebErrorResults
                _apiWebResult = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ApiWebErrorResult)(_responseContent, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)
            End If


            Dim _apiError As New ApiErrorCodeResult
            ' Only when the first parse left error blank is the second error shape tried, on the
            ' same text.
            If (String.IsNullOrWhiteSpace(_apiWebResult.error)) Then
                _apiError = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ApiErrorCodeResult)(_responseContent, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)
                If Not (String.IsNullOrWhiteSpace(_apiError.errorCode)) Then
                    ' If detected errorCode, return it.
                    Return _apiError
                End If
            End If

        Catch jsonException As Newtonsoft.Json.JsonReaderException

            ' The raw body is kept as the description so the unparsable text is not lost.
            _apiWebResult.error = "System throw JsonReaderException, unable to convert into Json."
            _apiWebResult.error_description = _responseContent

        Catch ex As Exception
            _apiWebResult.error = "System Thrown " & ex.GetType().ToString & ". See error detail."

            Dim _errorDesc As String = ex.Message & System.Environment.NewLine & System.Environment.NewLine
            _errorDesc += "Response Content: " & System.Environment.NewLine & _responseContent
            _apiWebResult.error_description = _errorDesc
        End Try


        ' Reaching this line means no errorCode was found, so the ApiWebErrorResult shape is
        ' returned.
        Return _apiWebResult

    End Function

End Class
