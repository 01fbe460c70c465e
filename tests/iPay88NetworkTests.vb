Imports System.Net
Imports iPay88API

''' <summary>
''' The Gateways collection supplies the shared gateway fixture that these calls reach.
''' </summary>
<Collection("Gateways")>
Public Class iPay88NetworkTests

    ''' <summary>
    ''' Pay signs the request with SHA256 over the given merchant key and posts it. It returns
    ''' whether the post itself succeeded and passes the gateway's reply out through reply.
    ''' </summary>
    Private Shared Function Pay(refNo As String, merchantKey As String, ByRef reply As ApiGateWayServiceResult.EntryPageFunctionalityResult) As Boolean
        Dim sign As New PaymentSignatureContainer With {.MerchantKey = merchantKey, .MerChantId = "M0001", .RefNo = refNo, .Amount = 2.5D, .Currency = "MYR", .BarCode = "BC1", .TerminalId = "T1"}
        Dim request As New ApiGateWayServiceData.Envelope With {.Body = New ApiGateWayServiceData.EnvelopeBody With {
            .EntryPageFunctionality = New ApiGateWayServiceData.EntryPageFunctionality With {
                .requestModelObj = New ApiGateWayServiceData.RequestModel With {.MerchantCode = "M0001", .RefNo = refNo, .Amount = "2.50", .Currency = "MYR",
                    .BarcodeNo = "BC1", .TerminalID = "T1", .SignatureType = "SHA256", .Signature = sign.GenerateSHA256String()}}}}
        Dim xml As String = "", result As ApiGateWayServiceResult.Envelope = Nothing, web As WebRequest = Nothing
        Dim ok = New iPay88Manager(True).PostPaymentGateway(request, xml, result, web)
        reply = result.Body.EntryPageFunctionalityResponse.EntryPageFunctionalityResult
        Return ok
    End Function

    ''' <summary>
    ''' Requery asserts that the status call succeeds, then returns the transaction details from the
    ''' response body.
    ''' </summary>
    Private Shared Function Requery(refNo As String) As ApiRequeryPaymentStatusResult.TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResult
        Dim request As New ApiRequeryPaymentStatusData.Envelope With {.Body = New ApiRequeryPaymentStatusData.EnvelopeBody With {
            .TxDetailsInquiryCardInfo = New ApiRequeryPaymentStatusData.TxDetailsInquiryCardInfo With {.MerchantCode = "M0001", .ReferenceNo = refNo, .Amount = "2.50"}}}
        Dim xml As String = "", result As ApiRequeryPaymentStatusResult.Envelope = Nothing
        Assert.True(New iPay88Manager(True).RequeryPaymentStatus(request, xml, result))
        Return result.Body.TxDetailsInquiryCardInfoResponse.TxDetailsInquiryCardInfoResult
    End Function

    ''' <summary>
    ''' Void signs with SHA1 over the given key and returns the gateway's result code as a string.
    ''' </summary>
    Private Shared Function Void(transId As String, merchantKey As String) As String
        Dim sign As New RefundSignatureContainer With {.Merchantkey = merchantKey, .MerchantId = "M0001", .TransId = transId, .Amount = 2.5D, .Currency = "MYR"}
        Dim request As New ApiVoidPaymentData.Envelope With {.Body = New ApiVoidPaymentData.EnvelopeBody With {
            .VoidTransaction = New ApiVoidPaymentData.VoidTransaction With {.merchantcode = "M0001", .cctransid = transId, .amount = "2.50", .currency = "MYR", .signature = sign.GenerateSHA1String()}}}
        Dim xml As String = "", result As ApiVoidPaymentResult.Envelope = Nothing, web As WebRequest = Nothing
        Assert.True(New iPay88Manager(True).PostVoidPayment(request, xml, result, web))
        Return result.Body.VoidTransactionResponse.VoidTransactionResult
    End Function

    <Fact>
    Public Sub PaymentIsAcceptedOnlyWithTheMerchantKeysSignature()
        Dim reply As ApiGateWayServiceResult.EntryPageFunctionalityResult = Nothing
        ' A wrong key still gives a successful post (True), but the reply carries Status "0" and
        ' "Signature not match", so acceptance has to be read from Status.
        Assert.True(Pay("IP-BAD", "wrong key", reply))
        Assert.Equal("0", reply.Status)
        Assert.Equal("Signature not match", reply.ErrDesc)

        Assert.True(Pay("IP-1", GatewayFixture.MerchantKey, reply))
        Assert.Equal("1", reply.Status)
        Assert.False(String.IsNullOrEmpty(reply.TransId))
    End Sub

    <Fact>
    Public Sub VoidThenRequeryGivesTheStoredStatus()
        Dim reply As ApiGateWayServiceResult.EntryPageFunctionalityResult = Nothing
        Assert.True(Pay("IP-2", GatewayFixture.MerchantKey, reply))
        Assert.Equal("1", Requery("IP-2").Status)

        ' A bad signature returns "63", the first good void returns "0", and repeating it returns
        ' TransactionAlreadyVoided. Requery then reports "6" instead of the earlier "1", and an
        ' unknown reference gives "Record not found".
        Assert.Equal("63", Void(reply.TransId, "wrong key"))
        Assert.Equal("0", Void(reply.TransId, GatewayFixture.MerchantKey))
        Assert.Equal(VoidResultResponseCodes.TransactionAlreadyVoided, CType(CInt(Void(reply.TransId, GatewayFixture.MerchantKey)), VoidResultResponseCodes))
        Assert.Equal("6", Requery("IP-2").Status)
        Assert.Equal("Record not found", Requery("IP-NONE").Errdesc)
    End Sub

End Class
