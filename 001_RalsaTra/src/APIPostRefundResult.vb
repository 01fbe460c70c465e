' Plain property containers shaped like a nested JSON result: a top-level code string plus an item
' that groups store (with geolocation), order and payee records alongside amount, currency, status
' and timestamps. The types carry no logic or validation, and values arrive only through the
' public setters, for example when Newtonsoft.Json fills them by matching property names.
Imports Newtonsoft.Json

Public Class APIPostRefundResult
    Public Property item As ItemInfo
    Public Property code As String

    Public Class ItemInfo
        Public Property store As Store
        Public Property referenceId As String
        Public Property transactionId As String
        Public Property order As Order
        Public Property payee As Payee

        Public Property currencyType As String
        ''' <summary>
        ''' Integer, so only whole amounts fit; a missing key leaves 0, which reads the same as a
        ''' real zero balance.
        ''' </summary>
        Public Property balanceAmount As Integer

        Public Property platform As String
        Public Property method As String
        Public Property transactionAt As DateTime
        Public Property type As String
        Public Property status As String
        Public Property region As String

        ''' <summary>
        ''' Value-type DateTime, so a missing key leaves DateTime.MinValue rather than Nothing.
        ''' </summary>
        Public Property createdAt As DateTime
        Public Property updatedAt As DateTime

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
        Public Property createdAt As DateTime
        Public Property updatedAt As DateTime
    End Class

    ''' <summary>
    ''' Both coordinates are Doubles that default to 0, so an absent location reads as 0,0.
    ''' </summary>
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
End Class
