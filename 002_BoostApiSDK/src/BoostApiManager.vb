' Wraps a JSON payment REST API in `WebClient` calls that mostly block until the response arrives,
' so each call reports its outcome through `ByRef` arguments. Each `Do…` method follows the same
' path: it builds the URL, serializes the request with the shared ordered serializer settings,
' sends it with `UploadString` (POST) or `DownloadString` (GET), then deserializes the body into
' the caller's result and returns `True`. On any exception it returns `False`, puts readable text
' in `jsonResult` and, for a `WebException`, an `ApiErrorResult` in `apiErrorResponse`. The bearer
' token comes from `ApiToken` and is read each time headers are set. The constructors force TLS
' 1.2 for the whole process and write the sandbox flag into the shared `GlobalSetting` module.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Serialization


Public Class BoostAPIManager

    ''' <summary>
    ''' Will take api token text and fill to Api Token when generate authorization
    ''' </summary>
    Public Property ApiToken() As String
        Get
            Return _apiToken
        End Get
        Set(ByVal value As String)
            _apiToken = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for `ApiToken`. It is read when each request's headers are built, not at
    ''' construction, so changing `ApiToken` affects every later call on this instance.
    ''' </summary>
    Dim _apiToken As String

    ''' <summary>
    ''' Default constructor, will use production server address, The default security protocol will be changed to TLS1.2
    ''' </summary>
    Public Sub New()
        ' Enforce TLS 1.2 for get. 
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
    End Sub


    ''' <summary>
    ''' Initial api manager by Sandbox Boolean which true, mean sandbox server in use otherwise production, 
    ''' The default security protocol will be changed to TLS1.2
    ''' </summary>
    Public Sub New(ByVal Sandbox As Boolean)
        ' Enforce TLS 1.2 for get. 
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        ' `SANDBOX_MODE` is a module-level property shared by the whole process, so the last
        ' manager constructed with a flag decides its value for every reader. The parameterless
        ' constructor leaves it unchanged.
        GlobalSetting.SANDBOX_MODE = Sandbox
    End Sub


    ''' <summary>
    ''' Initial api manager with the given Api Token which is used in Authorization
    ''' The default security protocol will be changed to TLS1.2
    ''' </summary>
    ''' <param name="BoostApiToken">The API Token will be use in Authorization</param>
    Public Sub New(ByVal BoostApiToken As String, Optional ByVal sandbox As Boolean = False)
        ' Enforce TLS 1.2 for get. 
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        Me._apiToken = BoostApiToken
        ' With only a token argument, `sandbox` defaults to `False`, so this constructor resets
        ' the shared flag to production mode.
        GlobalSetting.SANDBOX_MODE = sandbox
    End Sub

#Region "POST Bearer OAUTH 2.0"

    ''' <summary>
    ''' Post Authentication / Login Request to Boost Api and obtain Result, Json Result, and Error Result
    ''' </summary>
    Public Function DoPostAuthentication(ByVal PostData As ApiAuthenticationData, ByRef apiResult As ApiAuthenticationResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean

        ' Authentication sends only Content-Type, with no Authorization header, so it works before
        ' any token exists. The returned token is not stored here: callers must copy it into
        ' `ApiToken` before the other calls.
        Dim url As String = ApiUrl.PostAuthenticationURL
        Dim method As String = "POST"
        ' Serialization uses the shared settings, so null properties are omitted and properties
        ' are written in name order. Responses below are read with default Json.NET settings
        ' instead.
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            client.Headers.Set("Content-Type", _jsonContentType)
            Try
                ' `WebClient` throws a `WebException` for non-success HTTP statuses, so a 400 or
                ' 401 answer goes to the first `Catch` rather than returning a body here.
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiAuthenticationResult)(jsonResult)

                ' A 2xx body without an `apiToken` is treated as a failure and read again as an
                ' error-code result. If deserialization yields `Nothing` (for example a body of
                ' "null"), reading `apiToken` throws and the general handler returns `False`.
                If apiResult.apiToken Is Nothing Then
                    apiErrorResponse = JsonConvert.DeserializeObject(Of ApiErrorCodeResult)(jsonResult)
                    Return False
                End If

                Return True

            Catch ex As WebException

                ' Only this call and the payment request pass a status-specific helper, selecting
                ' the overload that builds `apiErrorResponse` through that helper instead of
                ' generic body parsing.
                jsonResult = ReturnWebExceptionResponse(ex, New AuthorizationWebResponseHelper(ex), apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using


    End Function


#End Region

#Region "POST / INITIATE - INITIAL PAYMENT TRANSACTION REQUEST"

    Private Const _jsonContentType As String = "application/json"

    ''' <summary>
    ''' Post initial Payment Transaction  Request to Boost Api and obtain apiResult, jsonResult, and apiErrorResponse
    ''' </summary>
    Public Function DoPostInitialPaymentTransactionRequest(ByVal PostData As ApiInitialPaymentTransactionData, ByRef apiResult As ApiInitialPaymentTransactionResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.PostInitialPaymentTransRequest
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            ' Sets both the bearer Authorization header and Content-Type, unlike authentication,
            ' which sets Content-Type alone.
            SetApiClientHeader(client, _jsonContentType)
            Try
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiInitialPaymentTransactionResult)(jsonResult)

                Return True

            Catch ex As WebException

                ' The short overload parses the error body generically: the
                ' `error`/`error_description` shape first, then the error-code shape.
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using


    End Function

#End Region


#Region "POST / COMMIT - CANCEL PAYMENT TRANSACTION REQUEST"


    ''' <summary>
    ''' Post Cancel Payment Transaction Request to Boost Api and obtain apiResult, jsonResult, and apiErrorResponse
    ''' </summary>
    Public Function DoPostCancelPaymentTransaction(ByVal PostData As ApiCancelPaymentTransactionData, ByRef apiResult As ApiCancelPaymentTransactionResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.PostInitialPaymentTransRequest
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            SetApiClientHeader(client, _jsonContentType)
            Try
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiCancelPaymentTransactionResult)(jsonResult)

                Return True

            Catch ex As WebException

                ' Error handling here matches the initial-payment request: no status-specific
                ' helper, only the generic two-shape parse of the response body.
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using


    End Function

#End Region

#Region "POST / INITIATE - PAYMENT TRANSACTION REQUEST"


    ''' <summary>
    ''' Holds the client of the most recent async call. The cancellation callback uses the client
    ''' of the call that registered it.
    ''' </summary>
    Private _asyncClient As WebClient
    ''' <summary>
    ''' Post Payment Transaction Request to Boost Api and obtain apiResult, jsonResult, and apiErrorResponse
    ''' </summary>
    Public Function DoPostPaymentTransactionRequest(ByVal PostData As ApiPaymentTransactionRequestData, ByRef apiResult As ApiPaymentTransactionRequestResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.PostPaymentTransRequestCustomer
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            SetApiClientHeader(client, _jsonContentType)
            Try
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiPaymentTransactionRequestResult)(jsonResult)

                Return True

            Catch ex As WebException

                ' `PaymentWebResponseHelper` maps the HTTP status to a visitor. For 400 it also
                ' extracts the API error code from the body before building the result.
                jsonResult = ReturnWebExceptionResponse(ex, New PaymentWebResponseHelper(ex), apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using


    End Function

    ''' <summary>
    ''' Post Async with Reg Cancellation Token and call Complete args when End of Call.
    ''' </summary>
    Public Function DoPostPaymentTransactionRequestAsync(ByVal PostData As ApiPaymentTransactionRequestData,
                                                         ByRef apiResult As ApiPaymentTransactionRequestResult,
                                                         ByRef jsonResult As String,
                                                         ByRef apiErrorResponse As ApiErrorResult,
                                                         ByRef CancellationToken As CancellationToken,
                                                         ByRef UploadStringCompletedArgs As UploadStringCompletedEventHandler) As Boolean

        Dim url As String = ApiUrl.PostPaymentTransRequestCustomer
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)
        Try

            ' This client is not in a `Using` block because the request outlives the method; the
            ' completion handler added below disposes it.
            Dim client As New WebClient()
            _asyncClient = client

            RemoveHandler client.UploadStringCompleted, UploadStringCompletedArgs
            AddHandler client.UploadStringCompleted, UploadStringCompletedArgs

            SetApiClientHeader(client, _jsonContentType)

            ' Cancelling the token calls `CancelAsync`. The upload then finishes and raises
            ' `UploadStringCompleted` with `Cancelled` set, and the handlers still run.
            Dim registration As CancellationTokenRegistration = CancellationToken.Register(Sub()
                                                                                                client.CancelAsync()
                                                                                            End Sub)

            ' This cleanup handler is added after the caller's handler, and handlers run in
            ' subscription order. So the caller sees the completed event before the registration
            ' and client are disposed.
            AddHandler client.UploadStringCompleted, Sub(sender As Object, e As UploadStringCompletedEventArgs)
                                                         registration.Dispose()
                                                         client.Dispose()
                                                     End Sub

            Dim address As Uri = New Uri(url)

            ' Returns as soon as the upload is started. The response body and any transfer error
            ' arrive in the completed event's `Result` and `Error`, not in this method's `Catch`
            ' blocks.
            client.UploadStringAsync(address, method.ToUpper, postContent)

            If Not String.IsNullOrEmpty(jsonResult) Then
                apiResult = JsonConvert.DeserializeObject(Of ApiPaymentTransactionRequestResult)(jsonResult)
            End If

            ' `True` here means only that the request was started, not that the payment succeeded.
            Return True
        Catch ex As WebException
            jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)
            Return False
        Catch ex2 As Exception
            jsonResult = GeneralExceptionHandling(ex2)
            Return False
        End Try
    End Function

#End Region

#Region "POST / INSERT - REFUND TRANSACTION"

    ''' <summary>
    ''' Post Refund Transaction Request to Boost Api and obtain apiResult, jsonResult, and apiErrorResponse
    ''' </summary>
    Public Function DoPostRefundTransaction(ByVal PostData As ApiRefundTransactionData, ByRef apiResult As ApiRefundTransactionResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.PostVoidTrans
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            SetApiClientHeader(client, _jsonContentType)
            Try
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiRefundTransactionResult)(jsonResult)

                Return True

            Catch ex As WebException

                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using

    End Function


#End Region

#Region "POST / COMMIT - PAYMENT ACKNOWLEDGEMENT"

    ''' <summary>
    ''' Post Payment Acknowledgment Request to Boost Api and obtain apiResult, jsonResult, and apiErrorResponse
    ''' </summary>
    Public Function DoPostPaymentAcknowledgement(ByVal PostData As ApiPaymentAcknowledgementData, ByRef apiResult As ApiPaymentAcknowledgementResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.PostPaymentAcknowledgement
        Dim method As String = "POST"
        Dim postContent As String = JsonConvert.SerializeObject(PostData, BoostJsonSerializer.GetInstance.GetJsonSerializerSetting)

        Using client As New WebClient
            SetApiClientHeader(client, _jsonContentType)
            Try
                jsonResult = client.UploadString(url, method.ToUpper, postContent)

                apiResult = JsonConvert.DeserializeObject(Of ApiPaymentAcknowledgementResult)(jsonResult)

                Return True

            Catch ex As WebException

                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)

                Return False
            Catch ex2 As Exception

                jsonResult = GeneralExceptionHandling(ex2)

                Return False

            End Try
        End Using


    End Function


#End Region

#Region "GET / VIEW - SINGLE TRANSACTION BY ID"

    ''' <summary>
    ''' Get view single Transaction From Boost Api 
    ''' </summary>
    ''' <remarks>Boost transaction Id</remarks>
    Public Function DoGetViewSingleTransaction(ByVal transactionId As String, ByRef apiResult As ApiViewSingleTransactionResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        ' The ID is inserted as the final path segment without escaping; for example, ID "T100"
        ' gives the base URL followed by "T100".
        Dim url As String = ApiUrl.GetViewSingleTrans & "{0}"
        url = String.Format(url, transactionId)
        Dim method As String = "GET"
        ' `apiErrorResponse` is preset to an empty result so the caller gets a non-null error
        ' object even when the call succeeds or a non-web exception occurs.
        apiErrorResponse = New ApiErrorResult()

        Using client As New WebClient

            SetApiClientHeader(client, _jsonContentType)

            Try
                jsonResult = client.DownloadString(url)
                apiResult = JsonConvert.DeserializeObject(Of ApiViewSingleTransactionResult)(jsonResult)
                Return True
            Catch ex As WebException
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)
                Return False
            Catch ex2 As Exception
                jsonResult = GeneralExceptionHandling(ex2)
                Return False
            End Try

        End Using


    End Function


#End Region

#Region "GET / VIEW - SINGLE TRANSACTION BY MERCHANTID OUTLETID POSREFNUM"

    ''' <summary>
    ''' Looks up one transaction by three path segments in the order merchant, outlet, POS
    ''' reference. For example, ("M1", "O2", "R3") appends "M1/O2/R3" to the base URL.
    ''' </summary>
    Public Function DoGetViewSingleTransactionByMerchantIdByOutletIdByPosRefNum(ByVal merchantId As String, ByVal outLetId As String, ByVal posRefNum As String, ByRef apiResult As ApiViewTransactionResultByMerchantOutletPosRefIdResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.GetViewSingleTransByMerchantByPosOutletByPosRefNum & "{0}/{1}/{2}"
        url = String.Format(url, merchantId, outLetId, posRefNum)
        Dim method As String = "GET"
        apiErrorResponse = New ApiErrorResult()

        Using client As New WebClient

            SetApiClientHeader(client, _jsonContentType)

            Try
                jsonResult = client.DownloadString(url)
                apiResult = JsonConvert.DeserializeObject(Of ApiViewTransactionResultByMerchantOutletPosRefIdResult)(jsonResult)
                Return True
            Catch ex As WebException
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)
                Return False
            Catch ex2 As Exception
                jsonResult = GeneralExceptionHandling(ex2)
                Return False
            End Try

        End Using

    End Function

#End Region

#Region "GET / VIEW - TRANSACTION LOG"

    ''' <summary>
    ''' Get transaction log result which return with outlets list in result object
    ''' Note : outlet is under result object which under outlets 
    ''' </summary>
    Public Function DoGetViewTransactionLog(ByVal merchantId As String, ByVal outletId As String, ByVal posId As String, ByVal startTime As String, ByVal endTime As String, ByRef apiResult As ApiViewTransactionLogResult, ByRef jsonResult As String,
                                            ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.GetViewTransLog & "{0}/{1}/{2}/{3}/{4}"
        ' Five path segments in fixed order: merchant, outlet, POS, start time, end time. The time
        ' strings are passed through unchanged, so their format must match what the server
        ' expects.
        url = String.Format(url, merchantId, outletId, posId, startTime, endTime)
        Dim method As String = "GET"

        Using client As New WebClient

            SetApiClientHeader(client, _jsonContentType)

            Try

                jsonResult = client.DownloadString(url)
                ' The log body is parsed loosely, and only its "outlets" property is kept. If that
                ' property is missing, `Result("outlets")` is `Nothing`, `ToString` throws, and
                ' the method returns `False` through the general handler.
                Dim Result As JObject = JObject.Parse(jsonResult)
                Dim Outlets As ApiViewTransactionLogResult.Outlet() = JsonConvert.DeserializeObject(Of ApiViewTransactionLogResult.Outlet())(Result("outlets").ToString)
                ' The outlets are written into the object the caller passed, not into a new one,
                ' so `apiResult` must be non-null on entry.
                apiResult.oultlets = Outlets
                Return True
            Catch ex As WebException
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)
                Return False
            Catch ex2 As Exception
                jsonResult = GeneralExceptionHandling(ex2)
                Return False
            End Try

        End Using
    End Function


#End Region

#Region "GET /VIEW - Merchant Wallet Balance "

    ''' <summary>
    ''' Fetches the balance for one merchant, with the merchant ID appended as the last URL path
    ''' segment.
    ''' </summary>
    Public Function DoGetMerchantWalletBalance(ByVal merchantId As String, ByRef apiResult As ApiViewMerchantWalletBalanceResult, ByRef jsonResult As String, ByRef apiErrorResponse As ApiErrorResult) As Boolean
        Dim url As String = ApiUrl.GetMerchantWalletBalance & "{0}"
        url = String.Format(url, merchantId)
        Dim method As String = "GET"
        apiErrorResponse = New ApiErrorResult()
        Using client As New WebClient

            SetApiClientHeader(client, _jsonContentType)

            Try
                jsonResult = client.DownloadString(url)
                apiResult = JsonConvert.DeserializeObject(Of ApiViewMerchantWalletBalanceResult)(jsonResult)
                Return True
            Catch ex As WebException
                jsonResult = ReturnWebExceptionResponse(ex, apiErrorResponse)
                Return False
            Catch ex2 As Exception
                jsonResult = GeneralExceptionHandling(ex2)
                Return False
            End Try

        End Using
    End Function

#End Region

#Region "Assign API Token in Api Client Header"
    ''' <summary>
    ''' Assign API Token in Authorization
    ''' Assign "application/json" in Content Type Value
    ''' </summary>
    Private Function SetApiClientHeader(ByRef client As System.Net.WebClient, ByVal contentTypeValue As String) As System.Net.WebClient
        ' `Headers.Set` replaces any existing value. With no token set, concatenation with
        ' `Nothing` sends just "Bearer ".
        client.Headers.Set("Authorization", "Bearer " & _apiToken)
        client.Headers.Set("Content-Type", contentTypeValue)
        Return client
    End Function


#End Region

#Region "Exception handling"
    ''' <summary>
    ''' Get Exception message and inner exception message
    ''' </summary>
    Public Function GeneralExceptionHandling(ByVal ex As Exception) As String
        ' Builds text such as "Exception message: X" plus a newline, then "Inner Exception
        ' message: Y" plus a newline when there is an inner exception. Only one level of inner
        ' exception is reported.
        Dim exStr As String = ""

        If ex.Message IsNot Nothing Then
            exStr = exStr & "Exception message: " & ex.Message & Environment.NewLine
        End If

        Dim innerEx As Exception = ex.InnerException
        If innerEx IsNot Nothing AndAlso innerEx.Message IsNot Nothing Then
            exStr = exStr & "Inner Exception message: " & innerEx.Message & Environment.NewLine
        End If

        Return exStr
    End Function

    ''' <summary>
    ''' Return Web exception with error result by parse status code and assign to result
    ''' </summary>
    Public Function ReturnWebExceptionResponse(webEx As WebException, ByRef errorResult As ApiErrorResult) As String

        ' `webEx.Message` starts the text, but the response path below replaces it with status
        ' lines, so it survives only on the no-response path.
        Dim exStr As String = webEx.Message & Environment.NewLine

        ' Read as `(webEx.Response Is Nothing) = False`, which means a response exists. That
        ' happens when the server answered with an error status, as opposed to a connection or DNS
        ' failure.
        If webEx.Response Is Nothing = False Then
            GetWebExceptionGenericResponse(webEx, errorResult, exStr)
        Else
            WebExceptionNoWebResponse(errorResult, exStr)
        End If

        Return exStr

    End Function

    ''' <summary>
    ''' Return web exception with error result by parse status code and assign to error result in detail manner
    ''' </summary>
    Public Function ReturnWebExceptionResponse(webEx As WebException, webResponseHelper As IBoostWebResponseHelper, ByRef errorResult As ApiErrorResult) As String

        Dim exStr As String = webEx.Message & Environment.NewLine

        If webEx.Response Is Nothing = False Then
            ' The helper builds the error object. The returned text is the exception message, the
            ' error code and the error message, each on its own line.
            errorResult = webResponseHelper.GetProcessedMessageByWebException()
            exStr = exStr & errorResult.GetErrorCode & Environment.NewLine & errorResult.GetErrorMessage
        Else
            WebExceptionNoWebResponse(errorResult, exStr)
        End If

        Return exStr

    End Function

    ''' <summary>
    ''' Web Exception that has no generic web response
    ''' </summary>
    Private Shared Sub WebExceptionNoWebResponse(ByRef errorResult As ApiErrorResult, ByRef exStr As String)
        ' The full text, including the web exception message, becomes `error_description`. The
        ' result is marked `CriticalError` because no server answer exists to read.
        exStr = exStr + "Error excception. Web Exception has no web response."
        Dim ex As New ApiWebErrorResult
        ex.ApiErrorLevel = ApiErrorResult.ErrorLevel.CriticalError
        ex.error = "There is a problem while connecting to BOOST Server."
        ex.error_description = exStr
        errorResult = ex
    End Sub

    ''' <summary>
    ''' Get Generic Web Exception and apply Response according to return  Error based on status code
    ''' </summary>
    Private Sub GetWebExceptionGenericResponse(webEx As WebException, ByRef errorResult As ApiErrorResult, ByRef exStr As String)
        ' For example, a 404 becomes "Status Code : 404" and "Status Description : Not Found" on
        ' separate lines, followed by the raw body.
        Dim statusCode As HttpStatusCode = (CType(webEx.Response, HttpWebResponse)).StatusCode
        Dim iStatusCode As Integer = CType(statusCode, Integer)
        exStr = String.Format("Status Code : {0}", iStatusCode) & Environment.NewLine
        exStr = exStr & String.Format("Status Description : {0}", CType(webEx.Response, HttpWebResponse).StatusDescription) & Environment.NewLine
        ' Get Response Msg
        Dim resp As String = ""

        ' Reads the whole error body as UTF-8. The response stream is consumed here.
        Using _Reader As New StreamReader(webEx.Response.GetResponseStream, Encoding.UTF8)
            resp += _Reader.ReadToEnd()
        End Using

        exStr = exStr + resp
        ' Convert to message object
        Dim exObj As New ApiWebErrorResult
        ' An empty or whitespace body leaves `exObj` as a fresh `ApiWebErrorResult` with default
        ' fields, so `errorResult` is never `Nothing` after this method.
        If Not String.IsNullOrWhiteSpace(resp) Then
            exObj = JsonConvert.DeserializeObject(Of ApiWebErrorResult) _
            (resp, BoostJsonSerializer.GetInstance().GetJsonSerializerSetting)
        End If
        errorResult = exObj

        Dim exObj2 As New ApiErrorCodeResult
        ' Two error shapes are tried: error/error_description first. If that yields no error text
        ' from a non-empty body, the body is read again as an error-code result.
        If String.IsNullOrWhiteSpace(exObj.error) AndAlso Not String.IsNullOrWhiteSpace(resp) Then
            exObj2 = JsonConvert.DeserializeObject(Of ApiErrorCodeResult) _
            (resp, BoostJsonSerializer.GetInstance().GetJsonSerializerSetting)
            errorResult = exObj2
        End If

    End Sub
#End Region

#Region "Serialize error message"

    ''' <summary>
    ''' A shared version of the same two-shape parse for callers that hold an error JSON string,
    ''' such as a `jsonResult`. It uses default Json.NET settings rather than the shared ordered
    ''' settings.
    ''' </summary>
    Public Shared Function SerializedErrorMessage(ByVal errorJson As String) As ApiErrorResult
        Dim exObj As New ApiErrorResult()

        Dim exObj1 As New ApiWebErrorResult
        If Not String.IsNullOrWhiteSpace(errorJson) Then
            exObj1 = JsonConvert.DeserializeObject(Of ApiWebErrorResult) _
            (errorJson)
        End If
        ' A blank input returns this empty `ApiWebErrorResult`. A body with a non-blank `error`
        ' returns the web-error shape; otherwise the error-code shape is returned.
        exObj = exObj1

        Dim exObj2 As New ApiErrorCodeResult
        If String.IsNullOrWhiteSpace(exObj1.error) AndAlso Not String.IsNullOrWhiteSpace(errorJson) Then
            exObj2 = JsonConvert.DeserializeObject(Of ApiErrorCodeResult) _
            (errorJson)
            exObj = exObj2
        End If

        Return exObj
    End Function

#End Region

End Class
