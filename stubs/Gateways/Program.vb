' Stand-in for the outside payment gateways the libraries call: the Boost wallet REST API
' (BoostApiSDK), the iPay88 SOAP services (iPay88API) and the local JSON service RalsaTra's
' SendSimpleRequest posts to. Not the real servers: an HttpListener on 127.0.0.1 that keeps what
' it was sent in memory and answers from it.
' Usage: dotnet Gateways.dll PORT BOOST_API_KEY BOOST_API_SECRET IPAY88_MERCHANT_KEY
' Each request is written to standard output as "METHOD PATH BODY".
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.Json.Nodes
Imports System.Xml.Linq

Module Program

    Private ApiKey, ApiSecret, MerchantKey As String
    Private ReadOnly Tokens As New HashSet(Of String)
    Private ReadOnly BoostTransactions As New List(Of JsonObject)
    Private ReadOnly PendingRequests As New List(Of JsonObject)
    Private ReadOnly SeenPosRefNums As New HashSet(Of String)
    Private ReadOnly iPayPayments As New Dictionary(Of String, Dictionary(Of String, String))
    Private Counter As Integer

    Sub Main(args As String())
        ApiKey = args(1) : ApiSecret = args(2) : MerchantKey = args(3)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Gateways listening on 127.0.0.1:" & args(0))
        While True
            Dim context = listener.GetContext()
            Try
                Handle(context)
            Catch ex As Exception
                Reply(context, 500, "application/json", New JsonObject From {{"error", "server_error"}, {"error_description", ex.Message}}.ToJsonString())
            End Try
        End While
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Dim request = context.Request
        Dim body = New StreamReader(request.InputStream, Encoding.UTF8).ReadToEnd()
        Dim path = request.Url.AbsolutePath
        Console.WriteLine(request.HttpMethod & " " & path & " " & body.Replace(vbCr, "").Replace(vbLf, " "))

        If path = "/json" Then
            Dim message = JsonNode.Parse(body)
            Reply(context, 200, "application/json", New JsonObject From {{"version", message("version")?.GetValue(Of String)()},
                {"result", New JsonObject From {{"method", message("method")?.GetValue(Of String)()}, {"params", message("params")?.DeepClone()}}}}.ToJsonString())
        ElseIf request.Headers("SOAPAction") IsNot Nothing Then
            Reply(context, 200, "text/xml; charset=utf-8", HandleSoap(XDocument.Parse(body)).ToString())
        ElseIf path = "/authentication/" Then
            Dim login = JsonNode.Parse(body)
            If login("apiKey")?.GetValue(Of String)() <> ApiKey OrElse login("apiSecret")?.GetValue(Of String)() <> ApiSecret Then
                Reply(context, 401, "application/json", New JsonObject From {{"error", "invalid_client"}, {"error_description", "Bad api key or secret"}}.ToJsonString())
                Return
            End If
            Dim token = Guid.NewGuid().ToString("N")
            Tokens.Add(token)
            ' The reply gives a lifetime of 3600 seconds, but tokens are never removed from Tokens
            ' here, so one stays valid until the process stops.
            Reply(context, 200, "application/json", New JsonObject From {{"apiToken", token}, {"scope", "merchant"}, {"token_type", "Bearer"}, {"expires_in", 3600}}.ToJsonString())
        ElseIf Not Tokens.Contains((If(request.Headers("Authorization"), "")).Replace("Bearer ", "")) Then
            Reply(context, 401, "application/json", New JsonObject From {{"error", "invalid_token"}, {"error_description", "Invalid or expired access token"}}.ToJsonString())
        Else
            Dim result As JsonNode = Nothing
            Dim status = HandleBoost(request.HttpMethod, path.Substring(path.IndexOf("/cloud/") + 7), body, result)
            Reply(context, status, "application/json", If(result Is Nothing, "", result.ToJsonString()))
        End If
    End Sub

    Private Sub Reply(context As HttpListenerContext, status As Integer, contentType As String, text As String)
        Dim bytes = Encoding.UTF8.GetBytes(text)
        context.Response.StatusCode = status
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

#Region "Boost"

    Private Function BoostError(code As String, message As String, ByRef result As JsonNode) As Integer
        result = New JsonObject From {{"errorCode", code}, {"errorMessage", message}}
        Return 400
    End Function

    Private Function Text(node As JsonNode, name As String) As String
        Return node(name)?.ToString()
    End Function

    Private Function HandleBoost(method As String, route As String, body As String, ByRef result As JsonNode) As Integer
        Dim parts = route.Split("/"c)
        If method = "GET" Then
            Select Case parts(0)
                Case "transaction"
                    Dim found = If(parts(1) = "ref",
                        BoostTransactions.LastOrDefault(Function(t) Text(t, "merchantId") = parts(2) AndAlso Text(t, "outletId") = parts(3) AndAlso Text(t, "posRefNum") = parts(4)),
                        BoostTransactions.FirstOrDefault(Function(t) Text(t, "boostRefNum") = parts(1)))
                    If found Is Nothing Then Return BoostError("E0001", "Transaction not found", result)
                    result = found.DeepClone()
                Case "transaction_history"
                    Dim fromTime = Date.Parse(Uri.UnescapeDataString(parts(4))), toTime = Date.Parse(Uri.UnescapeDataString(parts(5)))
                    Dim log As New JsonArray
                    For Each t In BoostTransactions.Where(Function(x) Text(x, "merchantId") = parts(1) AndAlso Text(x, "outletId") = parts(2) AndAlso Text(x, "posId") = parts(3))
                        Dim time = t("transactionTime").GetValue(Of Date)()
                        If time >= fromTime AndAlso time <= toTime Then log.Add(t.DeepClone())
                    Next
                    result = New JsonObject From {{"outlets", New JsonArray(New JsonObject From {{"outletId", parts(2)},
                        {"poses", New JsonArray(New JsonObject From {{"posId", parts(3)}, {"transactionLog", log}})}})}}
                Case "wallet"
                    Dim mine = BoostTransactions.Where(Function(t) Text(t, "merchantId") = parts(1)).ToList()
                    Dim payments = mine.Where(Function(t) Text(t, "transactionType") = "payment").ToList()
                    Dim voids = mine.Where(Function(t) Text(t, "transactionType") = "void").ToList()
                    Dim paid = payments.Sum(Function(t) t("amount").GetValue(Of Double)()), voided = voids.Sum(Function(t) t("amount").GetValue(Of Double)())
                    result = New JsonObject From {{"startingWalletBalance", 0}, {"totalNoPaymentTransaction", payments.Count}, {"totalPaymentAmount", paid},
                        {"totalNoVoidTransaction", voids.Count}, {"totalVoidAmount", voided}, {"currentWalletBalance", paid - voided}}
            End Select
            Return If(result Is Nothing, 404, 200)
        End If

        Dim data = JsonNode.Parse(body)
        Select Case route
            Case "transaction/payment/req"
                If data("enhanced") Is Nothing Then
                    ' The cancel request: drops this terminal's open payment requests.
                    Dim count = PendingRequests.RemoveAll(Function(r) Text(r, "merchantId") = Text(data, "merchantId") AndAlso Text(r, "outletId") = Text(data, "outletId") AndAlso Text(r, "posId") = Text(data, "posId"))
                    result = New JsonObject From {{"merchantId", Text(data, "merchantId")}, {"outletId", Text(data, "outletId")}, {"posId", Text(data, "posId")}, {"count", count}}
                Else
                    If data("amount").GetValue(Of Double)() <= 0 Then Return BoostError("E0018", "Invalid amount", result)
                    PendingRequests.Add(data.AsObject())
                    result = New JsonObject From {{"qRCode", "boost://pay/" & Text(data, "merchantId") & "/" & Text(data, "posRefNum") & "/" & Text(data, "amount")}, {"message", "Payment request created"}}
                End If
            Case "transaction/payment/customerQR"
                If data("amount").GetValue(Of Double)() <= 0 Then Return BoostError("E0018", "Invalid amount", result)
                If Not SeenPosRefNums.Add(Text(data, "merchantId") & "/" & Text(data, "posRefNum")) Then Return BoostError("E0046", "Duplicate POS reference number", result)
                Dim customer = Text(data, "customerToken")
                If customer Is Nothing Then Throw New InvalidDataException("customerToken missing")
                Dim payment = NewTransaction(data, "payment", data("amount").GetValue(Of Double)())
                payment("customerLast4DigitMSISDN") = customer.Substring(Math.Max(0, customer.Length - 4))
                result = payment.DeepClone()
            Case "transaction/payment/ack/"
                Dim payment = BoostTransactions.FirstOrDefault(Function(t) Text(t, "boostRefNum") = Text(data, "boostRefNumber"))
                If payment Is Nothing Then Return BoostError("E0001", "Transaction not found", result)
                payment("transactionStatus") = "acknowledged"
                result = New JsonObject From {{"boostRefNumber", Text(data, "boostRefNumber")}, {"transactionStatus", "acknowledged"}}
            Case "transaction/void/"
                Dim payment = BoostTransactions.FirstOrDefault(Function(t) Text(t, "boostRefNum") = Text(data, "boostPaymentRefNum") AndAlso Text(t, "transactionType") = "payment")
                If payment Is Nothing Then Return BoostError("E0001", "Transaction not found", result)
                payment("transactionStatus") = "refunded"
                Dim refund = NewTransaction(payment, "void", payment("amount").GetValue(Of Double)())
                refund("linkBoostRefNum") = Text(payment, "boostRefNum")
                result = refund.DeepClone()
            Case Else
                Return 404
        End Select
        Return 200
    End Function

    Private Function NewTransaction(source As JsonNode, type As String, amount As Double) As JsonObject
        Counter += 1
        Dim t As New JsonObject From {{"merchantId", Text(source, "merchantId")}, {"outletId", Text(source, "outletId")}, {"posId", Text(source, "posId")},
            {"posRefNum", Text(source, "posRefNum")}, {"transactionType", type}, {"amount", amount}, {"transactionTime", Date.Now},
            {"boostRefNum", "B" & Counter.ToString("D8")}, {"transactionStatus", "completed"}}
        BoostTransactions.Add(t)
        Return t
    End Function

#End Region

#Region "iPay88"

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly M88 As XNamespace = "https://www.mobile88.com"
    Private ReadOnly WebService As XNamespace = "https://www.mobile88.com/epayment/webservice"

    ''' <summary>The amount as the signatures carry it: two decimals, no separator.</summary>
    Private Function AmountDigits(amount As String) As String
        Return Decimal.Parse(amount, Globalization.CultureInfo.InvariantCulture).ToString("F2", Globalization.CultureInfo.InvariantCulture).Replace(".", "")
    End Function

    Private Function HandleSoap(request As XDocument) As XDocument
        Dim message = request.Root.Element(Soap + "Body").Elements().First()
        Dim field = Function(name As String) CStr(message.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = name))
        Dim answer As XElement
        Select Case message.Name.LocalName
            Case "EntryPageFunctionality"
                Dim expected = Convert.ToHexString(SHA256.HashData(Encoding.UTF8.GetBytes(MerchantKey & field("MerchantCode") & field("RefNo") & AmountDigits(field("Amount")) &
                    field("Currency") & field("BarcodeNo") & field("TerminalID")))).ToLower()
                Dim accepted = expected = field("Signature")
                Dim payment As New Dictionary(Of String, String) From {{"MerchantCode", field("MerchantCode")}, {"PaymentId", field("PaymentId")}, {"RefNo", field("RefNo")},
                    {"Amount", field("Amount")}, {"Currency", field("Currency")}, {"Remark", field("Remark")}, {"TransId", ""}, {"AuthCode", ""},
                    {"Status", If(accepted, "1", "0")}, {"ErrDesc", If(accepted, "", "Signature not match")}}
                If accepted Then
                    Counter += 1
                    payment("TransId") = "T" & Counter.ToString("D9")
                    payment("AuthCode") = (Counter * 7919 Mod 1000000).ToString("D6")
                    iPayPayments(payment("TransId")) = payment
                End If
                answer = New XElement(M88 + "EntryPageFunctionalityResponse", New XElement(M88 + "EntryPageFunctionalityResult",
                    payment.Select(Function(p) New XElement(M88 + p.Key, p.Value))))
            Case "VoidTransaction"
                Dim code As String
                Dim payment As Dictionary(Of String, String) = Nothing
                Dim expected = Convert.ToBase64String(SHA1.HashData(Encoding.UTF8.GetBytes(MerchantKey & field("merchantcode") & field("cctransid") & AmountDigits(field("amount")) & field("currency"))))
                If String.IsNullOrEmpty(field("signature")) Then
                    code = "1006"
                ElseIf expected <> field("signature") Then
                    code = "63"
                ElseIf Not iPayPayments.TryGetValue(field("cctransid"), payment) Then
                    code = "1011"
                ElseIf payment("Status") = "6" Then
                    code = "9999"
                Else
                    payment("Status") = "6"
                    payment("ErrDesc") = "Voided"
                    code = "0"
                End If
                answer = New XElement(M88 + "VoidTransactionResponse", New XElement(M88 + "VoidTransactionResult", code))
            Case Else ' TxDetailsInquiryCardInfo
                Dim payment = iPayPayments.Values.LastOrDefault(Function(p) p("MerchantCode") = field("MerchantCode") AndAlso p("RefNo") = field("ReferenceNo"))
                Dim values = If(payment, New Dictionary(Of String, String) From {{"MerchantCode", field("MerchantCode")}, {"RefNo", field("ReferenceNo")}, {"Status", "0"}, {"ErrDesc", "Record not found"}})
                answer = New XElement(WebService + "TxDetailsInquiryCardInfoResponse", New XElement(WebService + "TxDetailsInquiryCardInfoResult",
                    values.Select(Function(p) New XElement(WebService + If(p.Key = "ErrDesc", "Errdesc", p.Key), p.Value))))
        End Select
        Return New XDocument(New XElement(Soap + "Envelope", New XElement(Soap + "Body", answer)))
    End Function

#End Region

End Module
