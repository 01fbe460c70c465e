''' <summary>
''' Double-dispatch contract: each visitor supplies one handling per helper type, payment or
''' authorization.
''' </summary>
Public Interface IWebResponseMessageVisitor
    Function Visit(ByVal webResponseHelper As PaymentWebResponseHelper) As ApiErrorResult
    Function Visit(ByVal webResponseHelper As AuthorizationWebResponseHelper) As ApiErrorResult
End Interface
