' Fallback visitor that treats payment and authorization helpers the same way. Both pass their
' WebException to the shared generic response parser and return its result unchanged.
Imports System.Net
Public Class WebResponseGenericHandlerVisitor
    Implements IWebResponseMessageVisitor


    Public Function Visit(ByVal webResponseHelper As PaymentWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return GetWebExceptionGenericResponse(webResponseHelper.WebException)
    End Function

    Public Function Visit(ByVal webResponseHelper As AuthorizationWebResponseHelper) As ApiErrorResult Implements IWebResponseMessageVisitor.Visit
        Return GetWebExceptionGenericResponse(webResponseHelper.WebException)
    End Function

    ''' <summary>
    ''' The return is not narrowed, so either error shape the parser produces passes through.
    ''' </summary>
    Private Function GetWebExceptionGenericResponse(ByVal webEx As WebException) As ApiErrorResult
        Dim _webExceptionGenericResponseHelper = CType(WebExceptionGenericResponseHelper.FactoryMethod(), WebExceptionGenericResponseHelper)
        Return _webExceptionGenericResponseHelper.WebExceptionGenericResponse(webEx)
    End Function

End Class
