''' <summary>
''' Summarises a merchant wallet: starting and current balances, plus Integer counts and Single
''' totals for payments and for voids.
''' </summary>
Public Class ApiViewMerchantWalletBalanceResult
    Public Property startingWalletBalance As Single
    Public Property totalNoPaymentTransaction As Integer
    Public Property totalPaymentAmount As Single
    Public Property totalNoVoidTransaction As Integer
    Public Property totalVoidAmount As Single
    Public Property currentWalletBalance As Single

End Class
