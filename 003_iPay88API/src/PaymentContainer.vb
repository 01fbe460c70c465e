''' <summary>
''' Builds the text that is hashed into request signatures, one container for payments and one for
''' refunds. Each container joins its fields in a fixed order with the amount reduced to digits,
''' then passes the result to SignatureUtil. Payments are hashed with SHA-256 into lowercase hex,
''' and refunds with SHA-1 into Base64.
''' </summary>
Public Class PaymentSignatureContainer
    Public Property MerchantKey As String
    Public Property MerChantId As String
    Public Property RefNo As String
    Public Property Amount As Decimal
    Public Property Currency As String
    Public Property xField1 As String
    Public Property BarCode As String
    Public Property TerminalId As String

    Public Function CombineString() As String
        ' "F" gives the culture's default number of decimals with no group separators, and the
        ' separator is then removed, so 12.5 becomes "12.50" and then "1250". A comma decimal
        ' separator is stripped in the same way.
        Dim amountString As String = Me.Amount.ToString("F").Replace(",", "").Replace(".", "")

        ' The gateway's signature depends on this exact field order. Under VB's & operator, a
        ' property left as Nothing adds nothing to the string rather than throwing.
        Return Me.MerchantKey & Me.MerChantId & Me.RefNo & amountString & Me.Currency & Me.BarCode & Me.TerminalId
    End Function

    ''' <summary>
    ''' Combine stuffs and generate SHA-256 String 
    ''' </summary>
    Public Function GenerateSHA256String() As String
        Return SignatureUtil.GenerateSHA256String(Me.CombineString())
    End Function

End Class


Public Class RefundSignatureContainer
    Private _Amount As Decimal

    Public Property Merchantkey As String
    Public Property MerchantId As String
    Public Property TransId As String

    Public Property Amount As Decimal
        Get
            Return _Amount
        End Get
        Set(value As Decimal)
            _Amount = value
        End Set
    End Property

    Public Property Currency As String

    Public Function CombineString() As String
        Dim amountString As String = Me.Amount.ToString("F").Replace(",", "").Replace(".", "")
        ' Same amount rule as the payment signature, but with only five fields, so 10 with TransId
        ' "T1" ends in "T11000" followed by the currency.
        Return Me.Merchantkey & Me.MerchantId & Me.TransId & amountString & Me.Currency
    End Function


    Public Function GenerateSHA1String() As String
        ' Unlike the payment signature, this result is Base64 text rather than hex.
        Return SignatureUtil.GenerateSHA1String(Me.CombineString())
    End Function

End Class
