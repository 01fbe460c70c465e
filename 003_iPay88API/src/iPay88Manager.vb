' Sends SOAP XML envelopes to the gateway, void and requery endpoints, and returns success as a
' Boolean instead of throwing. Each public method turns PostData into XML with ToString and posts
' it through DoPostWebRequest. It keeps the raw reply in XmlResult and deserializes that reply
' into the result envelope with XmlUtil.StringToXmlClass. On failure, XmlResult is replaced with
' diagnostic text built by ReturnWebExceptionResponse or GenericExceptionHandling.
Imports System.Net
Imports System.IO
Imports System.Text

Partial Public Class iPay88Manager


    ''' <summary>
    ''' Creates the request and assigns it to the ByRef parameter, so the caller can inspect it even
    ''' when posting fails. The timeout is _REQUEST_TIMEOUT_TIMER, which is 120000 ms, or two
    ''' minutes.
    ''' </summary>
    Private Shared Function DoPostWebRequest(UrlRequest As String, postDataString As String, SOAPActionURL As String, ByRef request As WebRequest) As String

        request = WebRequest.Create(UrlRequest)
        request.Method = "POST"

        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postDataString)
        request.ContentType = "text/xml;charset=UTF-8"
        ' ContentLength must be the UTF-8 byte count, not the character count, because multibyte
        ' characters would otherwise make the body length wrong.
        request.ContentLength = byteArray.Length
        request.Headers.Add("SOAPAction", SOAPActionURL)
        request.Timeout = _REQUEST_TIMEOUT_TIMER

        ' The body has to be written and the stream closed before GetResponse sends the request
        ' and waits for the reply.
        Dim dataStream As Stream = request.GetRequestStream()
        dataStream.Write(byteArray, 0, byteArray.Length)
        dataStream.Close()

        ' An HTTP error status makes GetResponse throw WebException, which the public callers
        ' handle.
        Using response As WebResponse = request.GetResponse()
            dataStream = response.GetResponseStream()
            Using reader As New StreamReader(dataStream)
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function


    ''' <summary>
    ''' Soap XML request post gateway
    ''' </summary>
    Public Function PostPaymentGateway(PostData As ApiGateWayServiceData.Envelope, ByRef XmlResult As String, ByRef resultData As ApiGateWayServiceResult.Envelope, ByRef webRequest As WebRequest) As Boolean
        Dim requestUrl As String = ApiUrl.GatewayService_URL
        Dim requestMethod As String = "POST"
        Dim contentTypeValue As String = "text/xml;charset=UTF-8"
        ' The SOAPAction header tells the service which operation the envelope is for. Each public
        ' method sends its own value.
        Dim soapActionUrl As String = "https://www.mobile88.com/IGatewayService/EntryPageFunctionality"

        Try

            Dim xmlStr As String = PostData.ToString
            ' The raw reply is stored before parsing. If deserialization then fails, however, the
            ' general catch below replaces it with the exception text.
            XmlResult = DoPostWebRequest(requestUrl, xmlStr, soapActionUrl, webRequest)

            'Return result object bsaed on xml result  
            Dim result As ApiGateWayServiceResult.Envelope = XmlUtil.StringToXmlClass(Of ApiGateWayServiceResult.Envelope)(XmlResult)
            ' If nothing was deserialized, resultData keeps whatever the caller passed in.
            If result IsNot Nothing Then
                resultData = result
            End If
            PostPaymentGateway = True
        Catch ex As WebException
            ' The text keeps the server's status code and error body for the caller.
            XmlResult = Me.ReturnWebExceptionResponse(ex)
            PostPaymentGateway = False

        Catch ex As Exception

            XmlResult = Me.GenericExceptionHandling(ex)
            PostPaymentGateway = False

        End Try

    End Function


    Public Function PostVoidPayment(PostData As ApiVoidPaymentData.Envelope, ByRef XmlResult As String, ByRef resultData As ApiVoidPaymentResult.Envelope, ByRef webRequest As WebRequest) As Boolean

        Dim requestUrl As String = ApiUrl.VoidFunction_URL
        Dim requestMethod As String = "POST"
        Dim contentTypeValue As String = "text/xml;charset=UTF-8"
        ' Follows the same post, parse and error flow as PostPaymentGateway, with the void
        ' endpoint and its own SOAPAction.
        Dim soapActionUrl As String = "https://www.mobile88.com/VoidTransaction"

        Try
            Dim xmlStr As String = PostData.ToString
            XmlResult = DoPostWebRequest(requestUrl, xmlStr, soapActionUrl, webRequest)


            'Return result object bsaed on xml result  
            Dim result As ApiVoidPaymentResult.Envelope = XmlUtil.StringToXmlClass(Of ApiVoidPaymentResult.Envelope)(XmlResult)
            If result IsNot Nothing Then
                resultData = result
            End If
            PostVoidPayment = True
        Catch ex As WebException
            XmlResult = Me.ReturnWebExceptionResponse(ex)
            PostVoidPayment = False
        Catch ex As Exception
            XmlResult = Me.GenericExceptionHandling(ex)
            PostVoidPayment = False

        End Try
    End Function

    ''' <summary>
    ''' Get PaymentStatus
    ''' </summary>
    Public Function RequeryPaymentStatus(PostData As ApiRequeryPaymentStatusData.Envelope, ByRef XmlResult As String, ByRef resultData As ApiRequeryPaymentStatusResult.Envelope, Optional ByVal WebRequest As WebRequest = Nothing)

        ' The parameter is ByVal, and DoPostWebRequest assigns a new request to it. So the request
        ' used is never passed back, unlike in the other two methods.
        Dim requestUrl As String = ApiUrl.RequeryPaymentStatusURL
        If WebRequest Is Nothing Then
            WebRequest = WebRequest.Create(requestUrl)
        End If


        Dim requestMethod As String = "POST"
        Dim contentTypeValue As String = "text/xml;charset=UTF-8"
        Dim soapActionUrl As String = "https://www.mobile88.com/epayment/webservice/TxDetailsInquiryCardInfo"

        Try
            Dim xmlStr As String = PostData.ToString
            XmlResult = DoPostWebRequest(requestUrl, xmlStr, soapActionUrl, WebRequest)


            'Return result object bsaed on xml result  
            Dim result As ApiRequeryPaymentStatusResult.Envelope = XmlUtil.StringToXmlClass(Of ApiRequeryPaymentStatusResult.Envelope)(XmlResult)
            If result IsNot Nothing Then
                resultData = result
            End If
            Return True
        Catch ex As WebException
            XmlResult = Me.ReturnWebExceptionResponse(ex)
            Return False
        Catch ex As Exception
            ' Unlike the other two methods, a reply that arrived but failed to parse is kept, and
            ' the error is appended after it. This gives the raw XML, a newline, then "Exception
            ' Message: Exception message: ...".
            If String.IsNullOrEmpty(XmlResult) Then
                XmlResult = Me.GenericExceptionHandling(ex)
            Else
                XmlResult = XmlResult & Environment.NewLine & "Exception Message: " & Me.GenericExceptionHandling(ex)
            End If

            Return False
        End Try
    End Function


    ''' <summary>
    ''' Headers.Set replaces any existing value for these two headers, and the same client instance
    ''' is returned for chaining.
    ''' </summary>
    Private Function SetApiClientHeader(ByRef client As WebClient, contentTypeValue As String, soapActionHeader As String) As WebClient
        client.Headers.Set(HttpRequestHeader.ContentType, contentTypeValue)
        client.Headers.Set("SOAPAction", soapActionHeader)
        Return client
    End Function
    ''' <summary>
    ''' Reports the exception and only its first inner exception. For example, the result is
    ''' "Exception message: A" followed by "Inner Exception message: B", each ending in a newline.
    ''' It returns an empty string when neither message exists.
    ''' </summary>
    Private Function GenericExceptionHandling(ex As Exception) As String
        Dim errorMsg As String = ""
        If ex.Message IsNot Nothing Then
            errorMsg = errorMsg & "Exception message: " & ex.Message & Environment.NewLine
        End If
        Dim innerEx As Exception = ex.InnerException
        If innerEx IsNot Nothing AndAlso innerEx.Message IsNot Nothing Then
            errorMsg = errorMsg & "Inner Exception message: " & innerEx.Message & Environment.NewLine
        End If
        Return errorMsg
    End Function

    ''' <summary>
    ''' Starts from the exception message. When a response exists, it adds the numeric status code,
    ''' the status description and the response body read as UTF-8.
    ''' </summary>
    Private Function ReturnWebExceptionResponse(webEx As WebException) As String
        Dim resultMsg As String = webEx.Message & Environment.NewLine
        If webEx.Response IsNot Nothing Then
            ' The status number, for example 404 for NotFound. The DirectCast assumes the response is HTTP.
            Dim statusCode As Integer = CInt(DirectCast(webEx.Response, HttpWebResponse).StatusCode)
            resultMsg = resultMsg & String.Format("Status Code : {0}", statusCode) & Environment.NewLine
            resultMsg = resultMsg & String.Format("Status Description : {0}", DirectCast(webEx.Response, HttpWebResponse).StatusDescription) & Environment.NewLine

            Using sr As New StreamReader(webEx.Response.GetResponseStream(), System.Text.UTF8Encoding.UTF8)
                resultMsg &= sr.ReadToEnd()
            End Using
        Else
            ' A timeout or a failed connection raises WebException with no response, so only the
            ' message and this note are returned.
            resultMsg &= "Error excception. Web Exception has no web response."
        End If

        Return resultMsg
    End Function

End Class
