''' <summary>
''' Addresses are rebuilt from GlobalSetting.SANDBOX_MODE on every read, so a mode change takes
''' effect on the next read, unless a value has been assigned to BaseUrl.
''' </summary>
Public Module ApiUrl
    ''' <summary>
    ''' This starting value is replaced on the first read of BaseAuthUrl. The field only keeps the
    ''' host that was last computed.
    ''' </summary>
    Private _baseAuthUrl As String = "https://stage-wallet.boostorium.com"
    Private _postAuthenticationURL As String = ""

    ''' <summary>
    ''' Each endpoint field is overwritten and then returned by its own getter and never read
    ''' anywhere else, so none of them carries a value from one read to the next.
    ''' </summary>
    Private _postInitialPaymentTransRequest As String
    Private _postPaymentTransRequestCustomer As String
    Private _postVoidTrans As String
    Private _postPaymentAcknowledgement As String

    Private _getViewSingleTrans As String
    Private _getViewSingleTransByMerchantByPosOutletByPosRefNum As String
    Private _getViewTransLog As String
    Private _getMerchantWalletBalance As String

    Public ReadOnly Property BaseAuthUrl As String
        Get
            _baseAuthUrl = GetBaseAuthUrl()
            Return _baseAuthUrl
        End Get
    End Property

    Private Function GetBaseAuthUrl() As String
        Dim result As String = "https://stage-wallet.boostorium.com"
        ' Both branches replace the default. The result is the sandbox host in sandbox mode and
        ' the production wallet host otherwise.
        If GlobalSetting.SANDBOX_MODE Then
            result = SandboxHost()
        Else
            result = "https://wallet.boost-my.com"
        End If
        Return result
    End Function

    ''' <summary>
    ''' The sandbox host; the calling program's appSettings key "BoostSandboxUrl" may point it elsewhere.
    ''' </summary>
    Private Function SandboxHost() As String
        ' A missing key gives Nothing, and the two-argument If then falls back to the staging
        ' host. Because GetBaseUrl also calls this, one setting moves both the authentication host
        ' and the API base.
        Return If(System.Configuration.ConfigurationManager.AppSettings("BoostSandboxUrl"), "https://stage-wallet.boostorium.com")
    End Function

    Public ReadOnly Property PostAuthenticationURL As String
        Get
            ' The authentication path sits at the host root, not under /api/v1.0, so it builds on
            ' BaseAuthUrl rather than BaseUrl.
            _postAuthenticationURL = BaseAuthUrl & "/authentication/"
            Return _postAuthenticationURL
        End Get
    End Property

    Private _BaseUrl As String = "https://stage-wallet.boostorium.com/api/v1.0"
    ''' <summary>
    ''' Nothing sets this flag back to False. After one assignment, BaseUrl keeps that value for as
    ''' long as the module lives. If SANDBOX_MODE later flips, every BaseUrl-derived endpoint stays
    ''' put, while BaseAuthUrl and PostAuthenticationURL still follow the mode.
    ''' </summary>
    Private _BaseUrlAssigned As Boolean = False
    Public Property BaseUrl As String
        Get
            If Not _BaseUrlAssigned Then _BaseUrl = GetBaseUrl()
            Return _BaseUrl
        End Get
        Set(ByVal value As String)
            ' The value is stored exactly as given. Every endpoint suffix starts with "/", so a
            ' value that ends in "/" yields a double slash in each endpoint.
            _BaseUrl = value
            _BaseUrlAssigned = True
        End Set
    End Property

    Private Function GetBaseUrl() As String
        Dim result As String = "https://stage-wallet.boostorium.com/api/v1.0"
        If GlobalSetting.SANDBOX_MODE Then
            ' For a configured host H, this gives H & "/api/v1.0". The API base therefore always
            ' follows the same sandbox host as authentication.
            result = SandboxHost() & "/api/v1.0"
        Else
            result = "https://wallet.boost-my.com/api/v1.0"
        End If
        Return result
    End Function

    Public ReadOnly Property PostInitialPaymentTransRequest As String
        Get
            ' Unlike the other endpoints, this address ends in "?", so a query string is appended
            ' straight after it.
            _postInitialPaymentTransRequest = BaseUrl & "/cloud/transaction/payment/req?"
            Return _postInitialPaymentTransRequest
        End Get
    End Property

    Public ReadOnly Property PostPaymentTransRequestCustomer As String
        Get
            _postPaymentTransRequestCustomer = BaseUrl & "/cloud/transaction/payment/customerQR"
            Return _postPaymentTransRequestCustomer
        End Get
    End Property

    Public ReadOnly Property PostVoidTrans As String
        Get
            ' This address and the other endpoints below end in "/", so an identifier segment can
            ' be appended directly.
            _postVoidTrans = BaseUrl & "/cloud/transaction/void/"
            Return _postVoidTrans
        End Get
    End Property

    Public ReadOnly Property PostPaymentAcknowledgement As String
        Get
            _postPaymentAcknowledgement = BaseUrl & "/cloud/transaction/payment/ack/"
            Return _postPaymentAcknowledgement
        End Get
    End Property

    Public ReadOnly Property GetViewSingleTrans As String
        Get
            _getViewSingleTrans = BaseUrl & "/cloud/transaction/"
            Return _getViewSingleTrans
        End Get
    End Property

    Public ReadOnly Property GetViewSingleTransByMerchantByPosOutletByPosRefNum As String
        Get
            _getViewSingleTransByMerchantByPosOutletByPosRefNum = BaseUrl & "/cloud/transaction/ref/"
            Return _getViewSingleTransByMerchantByPosOutletByPosRefNum
        End Get
    End Property

    Public ReadOnly Property GetViewTransLog As String
        Get
            _getViewTransLog = BaseUrl & "/cloud/transaction_history/"
            Return _getViewTransLog
        End Get
    End Property

    Public ReadOnly Property GetMerchantWalletBalance As String
        Get
            _getMerchantWalletBalance = BaseUrl & "/cloud/wallet/"
            Return _getMerchantWalletBalance
        End Get
    End Property

End Module
