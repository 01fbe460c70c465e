''' <summary>
''' Pairs a boostRefNumber with a transactionStatus string.
''' </summary>
Public Class ApiPaymentAcknowledgementResult

    Public Property boostRefNumber As String
    Public Property transactionStatus As String
End Class
