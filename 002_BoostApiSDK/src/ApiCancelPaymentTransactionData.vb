''' <summary>
''' Fields that identify one payment to cancel by merchant, outlet, POS and POS reference number.
''' </summary>
Public Class ApiCancelPaymentTransactionData
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property posRefNum As String
    ''' <summary>
    ''' Integer, so the amount holds no fractional part, unlike the Single and Double amounts
    ''' elsewhere.
    ''' </summary>
    Public Property amount As Integer
    Public Property remark As String
End Class
