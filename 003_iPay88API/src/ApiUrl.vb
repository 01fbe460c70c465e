''' <summary>
''' Service addresses, chosen on every read by GlobalSetting.SANDBOX_MODE (sandbox or live host).
''' </summary>
Public Module ApiUrl

    Private Function GetBaseUrl() As String
        Dim result As String = "https://sandbox.ipay88.com.my"
        If GlobalSetting.SANDBOX_MODE Then
            ' The calling program's appSettings key "iPay88SandboxUrl" may point the sandbox elsewhere.
            result = If(System.Configuration.ConfigurationManager.AppSettings("iPay88SandboxUrl"), result)
        Else
            result = "https://payment.ipay88.com.my"
        End If
        Return result
    End Function

    Public ReadOnly Property GatewayService_URL As String
        Get
            Return GetBaseUrl() & "/ePayment/WebService/MHGatewayService/GatewayService.svc"
        End Get
    End Property

    Public ReadOnly Property VoidFunction_URL As String
        Get
            Return GetBaseUrl() & "/ePayment/WebService/VoidAPI/VoidFunction.asmx"
        End Get
    End Property

    Public ReadOnly Property RequeryPaymentStatusURL As String
        Get
            Return GetBaseUrl() & "/ePayment/Webservice/TxInquiryCardDetails/TxDetailsInquiry.asmx"
        End Get
    End Property

End Module
