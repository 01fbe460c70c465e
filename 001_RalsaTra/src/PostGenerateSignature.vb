''' <summary>
''' Plain holder of string inputs for generating a signature; its nested Expiry and Order classes
''' likewise carry only string properties, with no validation.
''' </summary>
Public Class PostGenerateSignature

    Public Property Data As String
    Public Property method As String
    Public Property nonceStr As String
    Public Property privateKey As String
    Public Property requestUrl As String
    Public Property signType As String
    Public Property timestamp As String


    Public Class Expiry
        Public Property [type] As String
    End Class

    Public Class Order
        Public Property detail As String
        Public Property title As String
    End Class

End Class
