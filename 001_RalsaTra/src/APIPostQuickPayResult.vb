''' <summary>
''' Holds a result as a tree of plain property classes with no behaviour: the top level carries a
''' code string and one Transaction, which links a Store with its Geolocation, an Order, a Payee and
''' an _Error message. The nested classes are declared inside this class, so outside code names them
''' through it, for example APIPostQuickPayResult.Store.
''' </summary>
Public Class APIPostQuickPayResult
    Public Property item As Transaction
    Public Property code As String

    Public Class Transaction
        Public Property store As Store
        Public Property referenceId As String
        Public Property transactionId As String
        Public Property order As Order
        Public Property terminalId As String
        Public Property payee As Payee
        Public Property currencyType As String
        ''' <summary>
        ''' Integer, so only whole numbers fit; a fractional balance cannot be held here.
        ''' </summary>
        Public Property balanceAmount As Integer
        ''' <summary>
        ''' Typed as Object, so any value or shape is accepted and callers must check its type
        ''' before use.
        ''' </summary>
        Public Property voucher As Object
        Public Property platform As String
        Public Property method As String
        ''' <summary>
        ''' The brackets are needed because Error is a Visual Basic keyword.
        ''' </summary>
        Public Property [error] As _Error
        ''' <summary>
        ''' These timestamps are kept as strings, unlike the Date values on Store, so callers parse
        ''' them themselves.
        ''' </summary>
        Public Property transactionAt As String
        Public Property type As String
        Public Property status As String
        Public Property region As String
        Public Property createdAt As String
        Public Property updatedAt As String
    End Class

    Public Class Store
        Public Property id As String
        Public Property name As String
        Public Property imageUrl As String
        Public Property addressLine1 As String
        Public Property addressLine2 As String
        Public Property postCode As String
        Public Property city As String
        Public Property state As String
        Public Property country As String
        Public Property countryCode As String
        Public Property phoneNumber As String
        Public Property geoLocation As Geolocation
        Public Property status As String
        Public Property createdAt As Date
        Public Property updatedAt As Date
    End Class

    Public Class Geolocation
        Public Property latitude As Double
        Public Property longitude As Double
    End Class

    Public Class Order
        Public Property id As String
        Public Property title As String
        Public Property detail As String
        Public Property additionalData As String
        Public Property amount As Integer
    End Class

    Public Class Payee
        Public Property userId As String
    End Class

    Public Class _Error
        Public Property message As String
    End Class

End Class
