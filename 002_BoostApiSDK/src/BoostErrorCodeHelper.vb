''' <summary>
''' Maps a `BoostErrorCode` value to a fixed description for display. Five codes get specific texts:
''' server error, missing mandatory settings, a non-positive amount, a duplicate receipt ID and an
''' invalid payment barcode or QR code. Every other value, `None` included, gets a generic 400 Bad
''' Request message with likely causes. The class holds no state, and `FactoryMethod` returns a new
''' instance on each call, so any instance gives the same answers.
''' </summary>
Public Class BoostErrorCodeHelper

    Function GetBoostErrorCodeDescription(ByVal errorCodeEnum As BoostErrorCode) As String
        Dim sMessage As String = String.Empty

        Select Case errorCodeEnum
            Case BoostErrorCode.E0001
                sMessage = "Boost server return 'Internal Server Error.'"
            Case BoostErrorCode.E0005
                sMessage = "Transaction missing mandatory value. Check Boost Setting value in Server (Galsaro/SmartSQL) is correctly set."
            Case BoostErrorCode.E0018
                sMessage = "Invalid amount for Payment Transaction. Amount required Non zero positive amount."
            Case BoostErrorCode.E0046
                sMessage = "POS receipt ID duplicated. Please retry payment with new Payment Receipt ID."
            Case BoostErrorCode.E0082
                sMessage = "Invalid customer Payment BarCode/QRCode. Rescan Barcode / QR Code"
            Case Else
                Dim possibleCauseStr As String = "Possible cause: Customer Payment Code Expire/Invalid or Boost Setting value is incorrect."
                sMessage = "Status code 400, Bad Request. Boost did not return any error code. " & possibleCauseStr
        End Select

        Return sMessage
    End Function


#Region "Factory Singleton"

    Public Sub New()

    End Sub

    Public Shared Function FactoryMethod() As BoostErrorCodeHelper
        Return New BoostErrorCodeHelper()
    End Function


#End Region
End Class
