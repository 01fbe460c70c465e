' Contract for a response helper that holds a WebException, takes a visitor, and produces an
' ApiErrorResult.
Imports System.Net
Public Interface IBoostWebResponseHelper

    Property webResponseMessageVisitor As IWebResponseMessageVisitor
    Property WebException As WebException

    Function GetProcessedMessageByWebException() As ApiErrorResult

End Interface
