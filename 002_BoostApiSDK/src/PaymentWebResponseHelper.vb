' Turns a `WebException` from a payment request into an `ApiErrorResult` by choosing a message
' visitor from the HTTP status code and handing this helper to it. For 400 responses, the API
' error code is first read from the response body and stored in `BoostErrorCodeState`, so it is on
' the object the visitor receives. Extracting the code tries the `error`/`error_description` JSON
' shape, then the error-code shape, and parses the code text into the enum, falling back to `None`
' on any failure.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Public Class PaymentWebResponseHelper
    Implements IBoostWebResponseHelper

    Private _webResponseMessageVisitor As IWebResponseMessageVisitor
    Private Property webResponseMessageVisitor() As IWebResponseMessageVisitor Implements IBoostWebResponseHelper.webResponseMessageVisitor
        Get
            Return _webResponseMessageVisitor
        End Get
        Set(value As IWebResponseMessageVisitor)
            _webResponseMessageVisitor = value
        End Set
    End Property


    Private _webException As WebException
    Public Property WebException() As WebException Implements IBoostWebResponseHelper.WebException
        Get
            Return _webException
        End Get
        Set(ByVal value As WebException)
            _webException = value
        End Set
    End Property

    Public Sub New(ByVal webException As WebException)
        Me._webException = webException
    End Sub

    ''' <summary>
    ''' Set only for a 400 status. Other statuses leave it at the enum's default value.
    ''' </summary>
    Public BoostErrorCodeState As BoostErrorCode
    Public Function GetProcessedMessageByWebException() As ApiErrorResult Implements IBoostWebResponseHelper.GetProcessedMessageByWebException

        Dim processedMessage As ApiErrorResult = Nothing

        Select Case (CType(Me.WebException.Response, HttpWebResponse)).StatusCode

            Case HttpStatusCode.BadRequest

                ' Must run before `Accept`, so the code is already stored on the helper passed to
                ' the 400 visitor.
                BoostErrorCodeState = GetBoostErrorCode(Me.WebException)

                _webResponseMessageVisitor = New WebResponseBadRequestVisitor()

                processedMessage = Me.Accept(_webResponseMessageVisitor)

            Case HttpStatusCode.Unauthorized
                _webResponseMessageVisitor = New WebResponseUnauthorizedVisitor()

                processedMessage = Me.Accept(_webResponseMessageVisitor)

            Case HttpStatusCode.InternalServerError

                _webResponseMessageVisitor = New WebResponseInternalServerErrorVisitor()

                processedMessage = Me.Accept(_webResponseMessageVisitor)

            Case Else

                ' Unlike the named cases, the generic visitor is not stored in
                ' `_webResponseMessageVisitor`.
                processedMessage = Me.Accept(New WebResponseGenericHandlerVisitor())

        End Select
        Return processedMessage
    End Function

    Private Function Accept(ByVal Visitor As IWebResponseMessageVisitor) As ApiErrorResult
        Return Visitor.Visit(Me)
    End Function

    Private Function GetBoostErrorCode(ByVal responseException As WebException) As BoostErrorCode

        Dim boostErrorResult As BoostErrorCode

        Try
            Dim resp As String = ""

            ' Reads and consumes the response stream. Any later reader of the same response stream
            ' will not get this body again.
            Using _Reader As New StreamReader(responseException.Response.GetResponseStream, Encoding.UTF8)
                resp += _Reader.ReadToEnd()
            End Using

            ' Convert to message object
            Dim apiError As ApiErrorResult = New ApiWebErrorResult()
            If Not String.IsNullOrWhiteSpace(resp) Then
                apiError = JsonConvert.DeserializeObject(Of ApiWebErrorResult)(resp, BoostJsonSerializer.GetInstance().GetJsonSerializerSetting)
            End If

            If String.IsNullOrWhiteSpace(apiError.GetErrorCode) Then
                apiError = JsonConvert.DeserializeObject(Of ApiErrorCodeResult)(resp, BoostJsonSerializer.GetInstance().GetJsonSerializerSetting)
            End If

            Dim apiErrorCode As BoostErrorCode = BoostErrorCode.None

            Dim errorCodeString As String = apiError.GetErrorCode

            ' `TryParse` matches enum member names case-sensitively, so "E0046" maps to `E0046`.
            ' On failure it writes the enum's default value over the `None` set above.
            [Enum].TryParse(Of BoostErrorCode)(errorCodeString, apiErrorCode)

            boostErrorResult = apiErrorCode

        Catch ex As Exception
            ' Any failure while reading or parsing, such as a null result from deserializing,
            ' yields `None` instead of propagating.
            boostErrorResult = BoostErrorCode.None
        End Try

        Return boostErrorResult
    End Function
End Class
