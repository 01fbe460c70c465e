' Builds the endpoint addresses the client calls. Fixed constants hold the token and authorize
' endpoints, each with a sandbox (_SB) twin. Read-only properties build the open API addresses by
' adding a path to a base chosen at call time from GlobalSetting.SANDBOX_MODE. Several properties
' build on others: the payment paths extend Open_base_payment_sb, and the order lookup extends
' GetPaymentTransactionById, so changing a parent path moves its children too. Each getter
' rewrites its private backing field before returning it, so nothing is cached between reads.
Imports Microsoft.VisualBasic.Strings

Public Module RMApiURL

    ''' <summary>
    ''' Has one member per endpoint plus None, and the names match the constants and properties
    ''' below, but nothing in this module links a member to its address.
    ''' </summary>
    Public Enum UrlEnum
        None
        PostAuthenticationURL
        PostAuthenticationRequestFromMerchant
        PostRefreshToken
        GetMerchantProfile
        GetMerchantSubscriptions
        GetStores
        GetPostStore
        PatchStore
        GetUserProfile
        CreateTransactionQRCode
        GetTransactionQRCode
        GetTransactionQRCodeByCode
        PostQuickPay
        PostRefund
        PostReverse
        GetAllPaymentTransactions
        GetPaymentTransactionById
        GetPaymentTransactionByOrderId
        POSTSendNotificationMerchant
        POSTSendNotificationStore
        POSTSendNotificationUser
    End Enum

    ''' <summary>
    ''' The token and refresh-token constants hold the same address within each mode. The authorize
    ''' constants end in '?' so that a query string can be appended directly. These constants ignore
    ''' SANDBOX_MODE, so the caller has to pick the _SB or the plain one.
    ''' </summary>
    Public Const PostAuthenticationURL_SB As String = "https://sb-oauth.rensario.my/v1/token"
    Public Const PostAuthenticationURL As String = "https://oauth.rensario.my/v1/token"
    Public Const PostAuthenticationRequestFromMerchant_SB As String = "https://sb-oauth.rensario.my/authorize?"
    Public Const PostAuthenticationRequestFromMerchant As String = "https://oauth.rensario.my/authorize?"
    Public Const PostRefreshToken_SB As String = "https://sb-oauth.rensario.my/v1/token"
    Public Const PostRefreshToken As String = "https://oauth.rensario.my/v1/token"

#Region "open base api v3"
    ''' <summary>
    ''' Both hosts get this segment, so changing it moves every open API path at once.
    ''' </summary>
    Const open_base_version As String = "v3"
    ''' <summary>
    ''' Reads SANDBOX_MODE on every call, so changing the setting at run time affects every address
    ''' read afterwards. The result has no trailing slash, so each path below starts with '/'; for
    ''' example, GetStores in sandbox mode gives the sandbox host followed by /v3/stores.
    ''' </summary>
    Private Function open_base_path() As String
        Dim url As String = String.Empty
        If GlobalSetting.SANDBOX_MODE Then
            url = "https://sb-open.rensario.my/" & open_base_version
        Else
            url = "https://open.rensario.my/" & open_base_version
        End If

        Return url
    End Function

#End Region

#Region "merchant"

    ''' <summary>
    ''' Backing fields in this module are overwritten on each read and read nowhere else here, so
    ''' they hold no state that callers can rely on.
    ''' </summary>
    Private _getMerchantProfile As String
    Public ReadOnly Property GetMerchantProfile() As String
        Get
            _getMerchantProfile = open_base_path() & "/merchant"
            Return _getMerchantProfile
        End Get
    End Property
    Private _getMerchantSubscriptions As String
    Public ReadOnly Property GetMerchantSubscriptions() As String
        Get
            _getMerchantSubscriptions = open_base_path() & "/merchant/subscriptions"
            Return _getMerchantSubscriptions
        End Get
    End Property

#End Region


#Region "stores"
    Private _getStores As String
    Public ReadOnly Property GetStores() As String
        Get
            _getStores = open_base_path() & "/stores"
            Return _getStores
        End Get
    End Property

    Private _getPostStore As String
    ''' <summary>
    ''' Returns the same '/store' address as PatchStore, so the two cannot be told apart by URL.
    ''' </summary>
    Public ReadOnly Property GetPostStore() As String
        Get
            _getPostStore = open_base_path() & "/store"
            Return _getPostStore
        End Get
    End Property

    Private _patchStore As String
    Public ReadOnly Property PatchStore() As String
        Get
            _patchStore = open_base_path() & "/store"
            Return _patchStore
        End Get
    End Property

#End Region

#Region "users"
    Private _getUserProfile As String
    Public ReadOnly Property GetUserProfile() As String
        Get
            _getUserProfile = open_base_path() & "/user"
            Return _getUserProfile
        End Get
    End Property

#End Region

#Region "transaction"
    Private _createTransactionQRCode As String
    Public ReadOnly Property CreateTransactionQRCode() As String
        Get
            ' This address is the root for both QR code properties below.
            _createTransactionQRCode = open_base_path() & "/payment/transaction/qrcode"
            Return _createTransactionQRCode
        End Get
    End Property

    Private _getTransactionQRCode As String
    Public ReadOnly Property GetTransactionQRCode() As String
        Get
            ' Appends a single 's' to the create address, which gives
            ' .../payment/transaction/qrcodes.
            _getTransactionQRCode = CreateTransactionQRCode & "s"
            Return _getTransactionQRCode
        End Get
    End Property

    Private _getTransactionQRCodeByCode As String
    Public ReadOnly Property GetTransactionQRCodeByCode() As String
        Get
            ' Returns exactly the CreateTransactionQRCode address with nothing added to it.
            _getTransactionQRCodeByCode = CreateTransactionQRCode
            Return _getTransactionQRCodeByCode
        End Get
    End Property


#End Region

#Region "payments"
    Private _open_base_payment_sb As String
    ''' <summary>
    ''' Serves as the base for the payment endpoints below. Despite the _sb suffix, it follows
    ''' SANDBOX_MODE like every other property and is not fixed to the sandbox host.
    ''' </summary>
    Public ReadOnly Property Open_base_payment_sb() As String
        Get
            _open_base_payment_sb = open_base_path() & "/payment"
            Return _open_base_payment_sb
        End Get
    End Property

    Private _postQuickPay As String
    Public ReadOnly Property PostQuickPay() As String
        Get
            _postQuickPay = Open_base_payment_sb & "/quickpay"
            Return _postQuickPay
        End Get
    End Property

    Private _postRefund As String
    Public ReadOnly Property PostRefund() As String
        Get
            _postRefund = Open_base_payment_sb & "/refund"
            Return _postRefund
        End Get
    End Property

    Private _postReverse As String
    Public ReadOnly Property PostReverse() As String
        Get
            _postReverse = Open_base_payment_sb & "/reverse"
            Return _postReverse
        End Get
    End Property

    Private _getAllPaymentTransactions As String
    Public ReadOnly Property GetAllPaymentTransactions() As String
        Get
            _getAllPaymentTransactions = Open_base_payment_sb & "/transactions"
            Return _getAllPaymentTransactions
        End Get
    End Property

    Private _getPaymentTransactionById As String
    Public ReadOnly Property GetPaymentTransactionById() As String
        Get
            ' The path is the singular '/transaction' with no id. GetPaymentTransactionByOrderId
            ' extends it to .../payment/transaction/order.
            _getPaymentTransactionById = Open_base_payment_sb & "/transaction"
            Return _getPaymentTransactionById
        End Get
    End Property

    Private _getPaymentTransactionByOrderId As String
    Public ReadOnly Property GetPaymentTransactionByOrderId() As String
        Get
            _getPaymentTransactionByOrderId = GetPaymentTransactionById & "/order"
            Return _getPaymentTransactionByOrderId
        End Get
    End Property

#End Region

#Region "push notification"
    Private _pOSTSendNotificationMerchant As String
    Public ReadOnly Property POSTSendNotificationMerchant() As String
        Get
            ' The three notification paths differ only in their last segment: merchant, store or
            ' user.
            _pOSTSendNotificationMerchant = open_base_path() & "/push-notification/merchant"
            Return _pOSTSendNotificationMerchant
        End Get
    End Property

    Private _pOSTSendNotificationStore As String
    Public ReadOnly Property POSTSendNotificationStore() As String
        Get
            _pOSTSendNotificationStore = open_base_path() & "/push-notification/store"
            Return _pOSTSendNotificationStore
        End Get
    End Property

    Private _pOSTSendNotificationUser As String
    Public ReadOnly Property POSTSendNotificationUser() As String
        Get
            _pOSTSendNotificationUser = open_base_path() & "/push-notification/user"
            Return _pOSTSendNotificationUser
        End Get
    End Property

#End Region

End Module
