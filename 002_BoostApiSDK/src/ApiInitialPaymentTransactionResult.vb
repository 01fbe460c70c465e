Public Class ApiInitialPaymentTransactionResult
    ''' <summary>
    ''' Stays Nothing unless set; nothing here checks that a code is present.
    ''' </summary>
    Public Property qRCode As String
    Public Property message As String
End Class
