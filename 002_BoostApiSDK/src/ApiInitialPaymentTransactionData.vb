''' <summary>
''' Request fields for starting a payment, with an enhanced flag alongside the identifiers, amount
''' and remark.
''' </summary>
Public Class ApiInitialPaymentTransactionData
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property posRefNum As String
    Public Property amount As Integer
    Public Property remark As String
    Public Property enhanced As Boolean
End Class
