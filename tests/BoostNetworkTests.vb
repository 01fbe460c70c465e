Imports System.Net
Imports System.Threading
Imports BoostApiSDK

''' <summary>
''' Shares the one GatewayFixture of the "Gateways" collection, so the gateway process on port 7500
''' and whatever it remembers are shared with the other tests of that collection; the tests here use
''' posRefNums of their own.
''' </summary>
<Collection("Gateways")>
Public Class BoostNetworkTests
    Private ReadOnly _gateways As GatewayFixture

    Public Sub New(gateways As GatewayFixture)
        _gateways = gateways
    End Sub

    ''' <summary>
    ''' Signs in with the key and secret that GatewayFixture passes to the gateway on its command
    ''' line, asserts success, and puts the returned token on the manager so later calls carry it.
    ''' </summary>
    Private Shared Function SignedInManager() As BoostAPIManager
        Dim manager As New BoostAPIManager(True)
        Dim auth As ApiAuthenticationResult = Nothing, json As String = "", err As ApiErrorResult = Nothing
        Assert.True(manager.DoPostAuthentication(New ApiAuthenticationData With {.apiKey = GatewayFixture.BoostKey, .apiSecret = GatewayFixture.BoostSecret}, auth, json, err))
        manager.ApiToken = auth.apiToken
        Return manager
    End Function

    ''' <summary>
    ''' Posts a payment for merchant M1, outlet O1 and POS P1 with a fixed customer token; the
    ''' Boolean is the manager's own success flag, and result or err is filled through ByRef.
    ''' </summary>
    Private Shared Function Pay(manager As BoostAPIManager, posRefNum As String, amount As Double, ByRef result As ApiPaymentTransactionRequestResult, ByRef err As ApiErrorResult) As Boolean
        Dim json As String = ""
        Return manager.DoPostPaymentTransactionRequest(New ApiPaymentTransactionRequestData With {.merchantId = "M1", .outletId = "O1", .posId = "P1",
            .posRefNum = posRefNum, .amount = amount, .customerToken = "0123456789"}, result, json, err)
    End Function

    <Fact>
    Public Sub AuthenticationGivesATokenOnlyForTheRightPair()
        Assert.False(String.IsNullOrEmpty(SignedInManager().ApiToken))

        Dim auth As ApiAuthenticationResult = Nothing, json As String = "", err As ApiErrorResult = Nothing
        ' A key and secret the gateway was not started with must fail, and the failure is reported
        ' as critical.
        Assert.False(New BoostAPIManager(True).DoPostAuthentication(New ApiAuthenticationData With {.apiKey = "x", .apiSecret = "y"}, auth, json, err))
        Assert.Equal(ApiErrorResult.ErrorLevel.CriticalError, err.ApiErrorLevel)
        Assert.StartsWith("Unable to get Boost Access Token", err.GetErrorMessage())
    End Sub

    <Fact>
    Public Sub InitialPaymentRequestThenCancel()
        Dim manager = SignedInManager()
        Dim initial As ApiInitialPaymentTransactionResult = Nothing, json As String = "", err As ApiErrorResult = Nothing
        Assert.True(manager.DoPostInitialPaymentTransactionRequest(New ApiInitialPaymentTransactionData With {.merchantId = "M1", .outletId = "O9", .posId = "P9",
            .posRefNum = "INIT1", .amount = 500, .enhanced = True}, initial, json, err))
        ' The gateway's QR code text is expected to contain the posRefNum sent, here INIT1.
        Assert.Contains("INIT1", initial.qRCode)

        Dim cancel As ApiCancelPaymentTransactionResult = Nothing
        Assert.True(manager.DoPostCancelPaymentTransaction(New ApiCancelPaymentTransactionData With {.merchantId = "M1", .outletId = "O9", .posId = "P9", .posRefNum = "INIT1"}, cancel, json, err))
        ' Cancelling by the same merchant, outlet, POS and posRefNum must cancel exactly the one
        ' initial request made above.
        Assert.Equal(1, cancel.count)
    End Sub

    <Fact>
    Public Sub CustomerPaymentErrorsAreMapped()
        Dim manager = SignedInManager()
        Dim result As ApiPaymentTransactionRequestResult = Nothing, err As ApiErrorResult = Nothing
        ' A zero amount is expected to map to code E0018 at the critical level.
        Assert.False(Pay(manager, "ZERO", 0, result, err))
        Assert.Equal("E0018", err.GetErrorCode())
        Assert.Equal(ApiErrorResult.ErrorLevel.CriticalError, err.ApiErrorLevel)

        Assert.True(Pay(manager, "DUP", 3, result, err))
        ' The second payment with posRefNum DUP repeats the first one, so it is refused as a
        ' duplicate (E0046), which is only a warning.
        Assert.False(Pay(manager, "DUP", 3, result, err))
        Assert.Equal("E0046", err.GetErrorCode())
        Assert.Equal(ApiErrorResult.ErrorLevel.Warning, err.ApiErrorLevel)

        ' A token the gateway never issued gives the "Invalid Access token" code, also a warning.
        manager.ApiToken = "stale"
        Assert.False(Pay(manager, "STALE", 3, result, err))
        Assert.Equal("Invalid Access token", err.GetErrorCode())
        Assert.Equal(ApiErrorResult.ErrorLevel.Warning, err.ApiErrorLevel)

        Dim json As String = ""
        manager = SignedInManager()
        ' This request leaves out outletId, posId and customerToken; the error code expected is
        ' the text for a 500 answer.
        Assert.False(manager.DoPostPaymentTransactionRequest(New ApiPaymentTransactionRequestData With {.merchantId = "M1", .posRefNum = "NOTOKEN", .amount = 1}, result, json, err))
        Assert.Equal("500, internal server error.", err.GetErrorCode())
    End Sub

    <Fact>
    Public Sub AsyncPaymentReachesTheCompletionHandler()
        Dim manager = SignedInManager()
        Dim reply As String = Nothing
        Dim done As New ManualResetEventSlim()
        ' Runs on whatever thread completes the upload; it keeps the raw reply and releases the
        ' wait below.
        Dim handler As UploadStringCompletedEventHandler = Sub(s, e)
                                                               reply = e.Result
                                                               done.Set()
                                                           End Sub
        Dim result As ApiPaymentTransactionRequestResult = Nothing, json As String = "", err As ApiErrorResult = Nothing
        Assert.True(manager.DoPostPaymentTransactionRequestAsync(New ApiPaymentTransactionRequestData With {.merchantId = "M1", .outletId = "O1", .posId = "P1",
            .posRefNum = "ASYNC", .amount = 4, .customerToken = "99998888"}, result, json, err, CancellationToken.None, handler))
        ' Waits up to ten seconds for the handler; a False here means the async call never
        ' completed.
        Assert.True(done.Wait(10000))
        Assert.Contains("""posRefNum"":""ASYNC""", reply)
        ' The reply must carry the last four digits of the customer token 99998888, that is
        ' "8888".
        Assert.Contains("""customerLast4DigitMSISDN"":""8888""", reply)

        done.Reset()
        Dim unset As String = Nothing
        ' The json argument is passed as Nothing this time; the call must still succeed and reach
        ' the handler.
        Assert.True(manager.DoPostPaymentTransactionRequestAsync(New ApiPaymentTransactionRequestData With {.merchantId = "M1", .outletId = "O1", .posId = "P1",
            .posRefNum = "ASYNC2", .amount = 4, .customerToken = "99998888"}, result, unset, err, CancellationToken.None, handler))
        Assert.True(done.Wait(10000))
    End Sub

    <Fact>
    Public Sub PaidTransactionIsViewedAcknowledgedRefundedLoggedAndCounted()
        Dim manager = SignedInManager()
        Dim paid As ApiPaymentTransactionRequestResult = Nothing, err As ApiErrorResult = Nothing, json As String = ""
        Assert.True(Pay(manager, "LIFE1", 12.5, paid, err))

        Dim viewed As ApiViewSingleTransactionResult = Nothing
        ' The boostRefNum from the payment is the key for the single-transaction view.
        Assert.True(manager.DoGetViewSingleTransaction(paid.boostRefNum, viewed, json, err))
        Assert.Equal("LIFE1", viewed.posRefNum)

        Dim byReference As ApiViewTransactionResultByMerchantOutletPosRefIdResult = Nothing
        ' Looking the transaction up by merchant, outlet and posRefNum must give back the same
        ' boostRefNum.
        Assert.True(manager.DoGetViewSingleTransactionByMerchantIdByOutletIdByPosRefNum("M1", "O1", "LIFE1", byReference, json, err))
        Assert.Equal(paid.boostRefNum, byReference.boostRefNum)

        Dim ack As ApiPaymentAcknowledgementResult = Nothing
        Assert.True(manager.DoPostPaymentAcknowledgement(New ApiPaymentAcknowledgementData With {.merchantId = "M1", .boostRefNumber = paid.boostRefNum, .amount = 12.5}, ack, json, err))
        Assert.Equal("acknowledged", ack.transactionStatus)

        Dim refund As ApiRefundTransactionResult = Nothing
        ' Refunding the paid transaction is expected to show as a void.
        Assert.True(manager.DoPostRefundTransaction(New ApiRefundTransactionData With {.merchantId = "M1", .posRefNum = "LIFE1", .boostPaymentRefNum = paid.boostRefNum}, refund, json, err))
        Assert.Equal("void", refund.transactionType)

        Dim log As New ApiViewTransactionLogResult
        ' The log window runs from an hour before now to an hour after, in the yyyy-MM-ddTHH:mm:ss
        ' form, so the transaction paid moments ago falls inside it.
        Assert.True(manager.DoGetViewTransactionLog("M1", "O1", "P1", Date.Now.AddHours(-1).ToString("yyyy-MM-ddTHH:mm:ss"), Date.Now.AddHours(1).ToString("yyyy-MM-ddTHH:mm:ss"), log, json, err))
        ' Takes the first outlet and its first POS; the property is spelled oultlets as the SDK
        ' declares it.
        Dim entries = log.oultlets(0).poses(0).transactionLog
        Assert.Contains(entries, Function(t) t.posRefNum = "LIFE1" AndAlso t.transactionType = "void")

        Dim wallet As ApiViewMerchantWalletBalanceResult = Nothing
        Assert.True(manager.DoGetMerchantWalletBalance("M1", wallet, json, err))
        ' At least one void exists after the refund above, and other tests of the collection may
        ' add more.
        Assert.True(wallet.totalNoVoidTransaction >= 1)
        ' The balance must equal payments minus voids to 2 decimal places.
        Assert.Equal(wallet.totalPaymentAmount - wallet.totalVoidAmount, wallet.currentWalletBalance, 2)
    End Sub

    <Fact>
    Public Sub NothingListeningGivesNoWebResponse()
        ' Kills the shared gateway; the Finally block starts it again so later tests of the
        ' collection still find it, even when the call throws.
        _gateways.Stop()
        Dim result As ApiViewSingleTransactionResult = Nothing, json As String = "", err As ApiErrorResult = Nothing
        Try
            Assert.False(New BoostAPIManager(True).DoGetViewSingleTransaction("X", result, json, err))
        Finally
            _gateways.Start()
        End Try
        ' With nothing listening on the port there is no HTTP response, and both the error code
        ' and the tail of json say so.
        Assert.Equal("There is a problem while connecting to BOOST Server.", err.GetErrorCode())
        Assert.EndsWith("Web Exception has no web response.", json)
    End Sub

End Class
