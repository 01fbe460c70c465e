''' <summary>
''' Holds the result of a request that lists payment transactions: an array of Item records, a
''' result code string, and MetaData carrying counts and a cursor. Each Item nests its Store (with a
''' Geolocation), its Order, error details and its Payee, all built from the classes declared inside
''' this one. Every member is a plain auto-property with no logic, so each value is exactly what the
''' filling code assigns.
''' </summary>
Public Class APIGetAllPaymentTransactionResult
    ''' <summary>
    ''' Arrays default to Nothing, so an unset list must be checked separately from an empty one.
    ''' </summary>
    Public Property items As APIGetAllPaymentTransactionResult.Item()
    Public Property code As String
    Public Property meta As APIGetAllPaymentTransactionResult.MetaData

    Public Class MetaData
        Public Property count As Integer
        Public Property total As Integer
        ''' <summary>
        ''' count and total are separate integers, and nothing here ties one to the other; the
        ''' cursor is kept as an opaque string.
        ''' </summary>
        Public Property cursor As String
    End Class
    Public Class Item
        Public Property store As APIGetAllPaymentTransactionResult.Store
        Public Property transactionId As String
        Public Property order As APIGetAllPaymentTransactionResult.Order
        Public Property currencyType As String
        ''' <summary>
        ''' Integer holds whole numbers only; no scale or currency is applied here.
        ''' </summary>
        Public Property balanceAmount As Integer
        Public Property platform As String
        Public Property method As String
        ''' <summary>
        ''' Error is a reserved word in Visual Basic, hence the leading underscore on this property
        ''' and its class.
        ''' </summary>
        Public Property _error As APIGetAllPaymentTransactionResult._Error
        ''' <summary>
        ''' Date members that are never assigned keep the Date default, which is midnight on 1
        ''' January of year 1.
        ''' </summary>
        Public Property transactionAt As Date
        Public Property type As String
        Public Property status As String
        Public Property region As String
        Public Property createdAt As Date
        Public Property updatedAt As Date
        Public Property referenceId As String
        Public Property payee As APIGetAllPaymentTransactionResult.Payee
    End Class
    Public Class Store
        Public Property id As String
        Public Property name As String
        Public Property addressLine1 As String
        Public Property addressLine2 As String
        Public Property postCode As String
        Public Property city As String
        Public Property state As String
        Public Property country As String
        Public Property countryCode As String
        Public Property phoneNumber As String
        Public Property geoLocation As APIGetAllPaymentTransactionResult.Geolocation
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
    Public Class _Error
        Public Property code As String
        Public Property message As String
    End Class
    Public Class Payee
        Public Property userId As String
    End Class
End Class
