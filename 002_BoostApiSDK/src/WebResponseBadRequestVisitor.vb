' Handles a bad-request response. For a payment helper, it maps the helper's BoostErrorCodeState
' to a result that holds the code's name and its looked-up description. For an authorization
' helper, it hands the exception to the shared generic parser instead. Of the codes, E0046 and
' E0082 are reported as warnings, and all other codes are treated as critical.
Imports System.Net
Public Class WebResponseBadRequestVisitor
    Implements IWebResponseMessageVisitor

    Public Function Visit(ByVal webResponseHelper As PaymentWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit

        Dim _apiWebErrorResult As New ApiWebErrorResult
        Dim _boostErrorCodeHelper As BoostErrorCodeHelper = BoostErrorCodeHelper.FactoryMethod

        ' The state is read from the helper as it stands; no response body is parsed on this path.
        Select Case webResponseHelper.BoostErrorCodeState

            Case BoostErrorCode.E0001
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError
                ' error holds the enum member's name, such as "E0001", not its number.
                _apiWebErrorResult.error = BoostErrorCode.E0001.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.E0001)

            Case BoostErrorCode.E0005
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError
                _apiWebErrorResult.error = BoostErrorCode.E0005.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.E0005)

            Case BoostErrorCode.E0018
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError
                _apiWebErrorResult.error = BoostErrorCode.E0018.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.E0018)

            Case BoostErrorCode.E0046
                ' E0046 and E0082 are the only states graded as Warning.
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.Warning
                _apiWebErrorResult.error = BoostErrorCode.E0046.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.E0046)

            Case BoostErrorCode.E0082
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.Warning
                _apiWebErrorResult.error = BoostErrorCode.E0082.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.E0082)

            ' Any state not listed, None included, becomes a critical error carrying None's name
            ' and description.
            Case Else
                _apiWebErrorResult.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError
                _apiWebErrorResult.error = BoostErrorCode.None.ToString
                _apiWebErrorResult.error_description = _boostErrorCodeHelper.GetBoostErrorCodeDescription(BoostErrorCode.None)

        End Select

        Return _apiWebErrorResult

    End Function

    ''' <summary>
    ''' Authorization failures use no code table; the response body itself is parsed.
    ''' </summary>
    Public Function Visit(ByVal webResponseHelper As AuthorizationWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return GenericBadRequestApiResult(webResponseHelper.WebException)
    End Function

    Private Function GenericBadRequestApiResult(ByVal webEx As WebException) As ApiWebErrorResult
        ' FactoryMethod returns Object, so the cast is needed to reach
        ' WebExceptionGenericResponse.
        Dim _webExceptionGenericResponseHelper = CType(WebExceptionGenericResponseHelper.FactoryMethod(), WebExceptionGenericResponseHelper)
        Dim _apiErrorResult = _webExceptionGenericResponseHelper.WebExceptionGenericResponse(webEx)
        Return CType(_apiErrorResult, ApiWebErrorResult)
    End Function

End Class
