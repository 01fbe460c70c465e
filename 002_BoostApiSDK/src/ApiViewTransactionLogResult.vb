''' <summary>
''' Holds a transaction history as a tree. The array oultlets lists outlets, each outlet holds an
''' array of POS entries, and each POS holds an array of log rows with amount, time, references and
''' status. Reading every row takes three nested loops: outlet, then POS, then row.
''' </summary>
Public Class ApiViewTransactionLogResult
    Public Property oultlets As Outlet()

    Public Class Outlet
        Public Property outletId As String
        Public Property poses As Pos()
    End Class

    Public Class Pos
        Public Property posId As String
        Public Property transactionLog As Transactionlog()
    End Class

    Public Class Transactionlog
        Public Property posRefNum As String
        Public Property transactionType As String
        Public Property amount As Single
        Public Property transactionTime As Date
        Public Property boostRefNum As String
        Public Property customerLast4DigitMSISDN As String
        Public Property transactionStatus As String
    End Class


End Class
