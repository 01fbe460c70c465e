''' <summary>
''' Produces fixed results for an unauthorized response and reads nothing from the exception. A
''' payment request gets a warning that the access token is invalid or expired and needs to be
''' refreshed. An authorization request gets a critical error, because it means the API key or
''' secret key was rejected. Both results share the same error text and differ only in level and
''' description.
''' </summary>
Class WebResponseUnauthorizedVisitor
    Implements IWebResponseMessageVisitor

    Public Function Visit(ByVal webResponseHelper As PaymentWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return GetDefaultUnauthorizedApiResult()
    End Function

    Public Function Visit(ByVal webResponseHelper As AuthorizationWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return GetAuthorizedErrorApiResult()
    End Function

    Private Function GetDefaultUnauthorizedApiResult() As ApiErrorResult
        Dim _apiWebErrorResult As New ApiWebErrorResult

        _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.Warning

        _apiWebErrorResult.error = "Invalid Access token"
        _apiWebErrorResult.error_description = "Invalid or Expired Boost Access Token. Please refresh/obtain new token at Server. (Galsaro/SmartSQL)"
        Return _apiWebErrorResult
    End Function

    Private Function GetAuthorizedErrorApiResult() As ApiErrorResult
        Dim _apiWebErrorResult As New ApiWebErrorResult

        _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError

        _apiWebErrorResult.error = "Invalid Access token"
        _apiWebErrorResult.error_description = "Unable to get Boost Access Token, invalid Boost Api Key or Secret Key. If problem still present, contact administration or vendor."
        Return _apiWebErrorResult
    End Function
End Class
