''' <summary>
''' Identifies a payment by POS reference and boostRefNumber, with a Single amount.
''' </summary>
Public Class ApiPaymentAcknowledgementData
	Public Property merchantId As String
	Public Property outletId As String
	Public Property posId As String
	Public Property posRefNum As String
	Public Property boostRefNumber As String
    Public Property amount As Single
End Class
