''' <summary>
''' Refund request fields with merchant, POS reference, boostPaymentRefNum and remark, but no
''' amount.
''' </summary>
Public Class ApiRefundTransactionData
    Public Property merchantId As String
    Public Property posRefNum As String
    Public Property boostPaymentRefNum As String
    Public Property remark As String
End Class
