' Plain property containers for a nested JSON result with a code string and an item holding order,
' payee, amount, status and timestamps; unlike the refund shape it has no store, and its nested
' classes are separate types despite the shared names.
Imports Newtonsoft.Json

Public Class APIPostReverseResult
    Public Property item As ItemInfo
    Public Property code As String

    Public Class ItemInfo
        Public Property referenceId As String
        Public Property transactionId As String
        Public Property order As Order
        Public Property payee As Payee

        Public Property currencyType As String
        Public Property balanceAmount As Integer

        Public Property platform As String
        Public Property method As String
        Public Property transactionAt As DateTime
        Public Property type As String
        Public Property status As String
        Public Property region As String

        Public Property createdAt As DateTime
        ''' <summary>
        ''' Kept as raw text, unlike createdAt, so no date parsing is applied to it.
        ''' </summary>
        Public Property updatedAt As String

    End Class

    Public Class Order
        Public Property id As String
        Public Property title As String
        Public Property detail As String
        Public Property amount As Integer
    End Class

    Public Class Payee
        Public Property userId As String
    End Class
End Class
