''' <summary>
''' Holds the reply to a payment request: merchant, outlet and POS identifiers, the POS reference, a
''' Double amount, the time, the status and the Boost reference.
''' </summary>
Public Class ApiPaymentTransactionRequestResult
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property posRefNum As String
    Public Property transactionType As String
    Public Property amount As Double
    Public Property transactionTime As Date
    Public Property customerLast4DigitMSISDN As String
    Public Property transactionStatus As String
    Public Property boostRefNum As String

End Class
