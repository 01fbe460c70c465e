' Builds a critical 500 result for both helper types. The fixed message is followed by the raw
' response body when one may be present, and the body is placed between line breaks and an end
' marker.
Imports System.Net
Imports System.IO
Imports System.Text
Class WebResponseInternalServerErrorVisitor
    Implements IWebResponseMessageVisitor

    Public Function Visit(ByVal webResponseHelper As PaymentWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return ProcessInternalServerErrorGenericHandler(webResponseHelper.WebException)
    End Function

    Public Function Visit(ByVal webResponseHelper As AuthorizationWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return ProcessInternalServerErrorGenericHandler(webResponseHelper.WebException)
    End Function

    Private Function ProcessInternalServerErrorGenericHandler(ByVal webEx As WebException) As ApiErrorResult

        Dim _apiWebErrorResult As New ApiWebErrorResult
        _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError

        ' Fixed text; the status is not read from the response here.
        _apiWebErrorResult.error = "500, internal server error."

        Dim _message As String = "Boost Server encounter an error. Please contact Boost, Vendor or Administrator for more details."

        ' Append the response content, if any.
        If (webEx.Response.ContentLength <> 0) Then

            ' A ContentLength of -1, which is used when the length is unknown, also passes the
            ' check above, so the body is still read.
            _message += System.Environment.NewLine

            Using _responseStreamReader As StreamReader = New StreamReader(webEx.Response.GetResponseStream, Encoding.UTF8)
                _message += _responseStreamReader.ReadToEnd()
            End Using

            ' The marker shows where the server's content ends within the description.
            _message += System.Environment.NewLine & "End of Content Response."
        End If

        ' With no body, the description is only the fixed message.
        _apiWebErrorResult.error_description = _message

        Return _apiWebErrorResult
    End Function

End Class
