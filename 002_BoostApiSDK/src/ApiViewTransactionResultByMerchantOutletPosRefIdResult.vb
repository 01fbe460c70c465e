''' <summary>
''' Holds one transaction found by merchant, outlet and POS reference. It has the same fields as
''' ApiViewSingleTransactionResult except requestId and initiatorAlias, and it likewise keeps the
''' link time as text.
''' </summary>
Public Class ApiViewTransactionResultByMerchantOutletPosRefIdResult
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property posRefNum As String
    Public Property transactionType As String
    Public Property amount As Single
    Public Property transactionTime As Date
    Public Property boostRefNum As String
    Public Property customerLast4DigitMSISDN As String
    Public Property transactionStatus As String
    Public Property linkBoostRefNum As String
    Public Property linkTransactionTime As String
End Class
