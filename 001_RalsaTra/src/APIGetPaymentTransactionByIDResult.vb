''' <summary>
''' Holds the result of looking up one payment transaction: a top-level code string plus one item
''' whose nested classes carry the store with its geolocation, the order, and an error code and
''' message. The classes hold data only, with no methods or checks, so each property stays Nothing,
''' zero or the default date until assigned.
''' </summary>
Public Class APIGetPaymentTransactionByIDResult

    Public Property item As ItemData

    Public Property code As String

    Public Class ItemData

        Public Property store As Store

        Public Property transactionId As String

        Public Property order As Order

        Public Property currencyType As String

        ''' <summary>
        ''' Integer holds whole numbers only, so a fractional balance cannot be stored here; the
        ''' order amount has the same limit.
        ''' </summary>
        Public Property balanceAmount As Integer

        Public Property platform As String

        Public Property method As String
        Public Property _error As _Error
        ''' <summary>
        ''' DateTime here and Date below are the same .NET type, so all these timestamps behave
        ''' alike.
        ''' </summary>
        Public Property transactionAt As DateTime
        ''' <summary>
        ''' Brackets let the keyword Type serve as the property name.
        ''' </summary>
        Public Property [type] As String

        Public Property status As String

        Public Property region As String

        Public Property createdAt As Date

        Public Property updatedAt As Date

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

    Public Class _Error

        Public Property code As String
        Public Property message As String

    End Class

End Class
