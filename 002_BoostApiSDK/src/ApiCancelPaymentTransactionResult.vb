''' <summary>
''' Carries merchant, outlet and POS identifiers plus an Integer count.
''' </summary>
Public Class ApiCancelPaymentTransactionResult
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property count As Integer
End Class
