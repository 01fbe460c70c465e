''' <summary>
''' Payment request fields tied to a customerToken, with a Double amount.
''' </summary>
Public Class ApiPaymentTransactionRequestData
    Public Property merchantId As String
    Public Property outletId As String
    Public Property posId As String
    Public Property posRefNum As String
    ''' <summary>
    ''' Double, unlike the Integer amount of the initial and cancel requests.
    ''' </summary>
    Public Property amount As Double
    Public Property remark As String
    Public Property customerToken As String
End Class
