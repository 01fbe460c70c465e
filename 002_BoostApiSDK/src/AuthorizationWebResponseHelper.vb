' Turns a failed HTTP call's WebException into an error result by choosing a visitor from the
' response status code. A 400 gets the bad-request visitor, a 401 the unauthorized visitor, and
' any other code the generic visitor. Accept hands the chosen visitor this helper and casts what
' it returns to ApiWebErrorResult.
Imports System.Net

Public Class AuthorizationWebResponseHelper
    Implements IBoostWebResponseHelper

    Private _webResponseMessageVisitor As IWebResponseMessageVisitor
    Private _webException As WebException

    Public Property WebException As WebException Implements IBoostWebResponseHelper.WebException
        Get
            Return _webException
        End Get
        Set(value As WebException)
            _webException = value
        End Set
    End Property

    Private Property webResponseMessageVisitor As IWebResponseMessageVisitor Implements IBoostWebResponseHelper.webResponseMessageVisitor
        Get
            Return _webResponseMessageVisitor
        End Get
        Set(value As IWebResponseMessageVisitor)
            _webResponseMessageVisitor = value
        End Set
    End Property

    ''' <summary>
    ''' The exception must carry an HTTP response. Without one, the cast in
    ''' GetProcessedMessageByWebException yields Nothing, and reading StatusCode throws.
    ''' </summary>
    Public Sub New(ByVal webException As WebException)
        _webException = webException
    End Sub

    Public Function GetProcessedMessageByWebException() As ApiErrorResult Implements IBoostWebResponseHelper.GetProcessedMessageByWebException

        Dim apiWebErrorResults As ApiWebErrorResult = Nothing

        Select Case CType(WebException.Response, HttpWebResponse).StatusCode
            Case HttpStatusCode.BadRequest
                _webResponseMessageVisitor = New WebResponseBadRequestVisitor()
                apiWebErrorResults = Accept(_webResponseMessageVisitor)
                Exit Select
            Case HttpStatusCode.Unauthorized

                _webResponseMessageVisitor = New WebResponseUnauthorizedVisitor()
                apiWebErrorResults = Accept(_webResponseMessageVisitor)
                Exit Select
            Case Else
                ' The generic visitor is not stored in the field. After an earlier 400 or 401
                ' call, the field still holds that earlier visitor.
                apiWebErrorResults = Accept(New WebResponseGenericHandlerVisitor())
                Exit Select
        End Select

        Return apiWebErrorResults
    End Function

    Private Function Accept(ByVal Visitor As IWebResponseMessageVisitor) As ApiWebErrorResult
        ' CType throws InvalidCastException if Visit returns some other type, while Nothing passes
        ' through as Nothing.
        Return CType(Visitor.Visit(Me), ApiWebErrorResult)
    End Function
End Class
