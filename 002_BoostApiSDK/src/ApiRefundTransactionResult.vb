''' <summary>
''' Holds a refund reply: the POS and Boost references, type, time and status, with the amount kept
''' as text.
''' </summary>
Public Class ApiRefundTransactionResult
    Public Property posRefNum As String
    Public Property transactionType As String
    Public Property amount As String
    Public Property transactionTime As Date
    Public Property boostRefNum As String
    Public Property transactionStatus As String

End Class
