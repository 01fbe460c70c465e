Imports SLR
''' <summary>
''' Process-wide copy of the licence details, reached through Instance. It shares its name with
''' SLR.SmartLicenseReader, so the SLR type has to be written out in full where both are meant.
''' </summary>
Public Class SmartLicenseReader

    ''' <summary>
    ''' Holds the one object that Instance hands out. It is Nothing until the first Instance call.
    ''' Being Shared, it then lasts for the life of the process, and no code here replaces or clears
    ''' it.
    ''' </summary>
    Private Shared FInstance As SmartLicenseReader
    ''' <summary>
    ''' Only the AcLicenseModuleHID setter writes this field, so it reads Nothing until some caller
    ''' assigns it.
    ''' </summary>
    Private FAcLicenseModuleHID As String

    ''' <summary>
    ''' RefreshData copies the fields from here to FProductBlockMessage one to one from the SLR
    ''' reader, in declaration order. Each holds exactly what the reader returned, with no checks or
    ''' conversion here.
    ''' </summary>
    Private FProductIsActivate As Boolean

    Private FProductRegisteredToCompanyName As String

    Private FProductRegisteredToCompanyROC As String

    Private FProductSerialKey As String

    ''' <summary>
    ''' Date fields like this one read as Date.MinValue until RefreshData or a setter gives them a
    ''' value.
    ''' </summary>
    Private FProductActivationDate As Date

    Private FProductLicenseType As String

    Private FProductLicenseUserCount As Integer

    Private FProductIsBlock As Boolean

    Private FProductBlockFromDate As Date

    Private FProductBlockMessage As String

    ''' <summary>
    ''' FProductExpiryDate and FProductIsExpired are not linked. Setting the date does not update
    ''' the flag, so a past expiry date can sit beside a False flag until a caller sets both.
    ''' </summary>
    Private FProductExpiryDate As Date

    Private FProductIsExpired As Boolean

    ''' <summary>
    ''' RefreshData copies the service provider strings as returned, so an empty or Nothing value
    ''' from the reader is stored unchanged.
    ''' </summary>
    Private FServiceProviderName As String

    Private FServiceProviderContactPerson As String

    Private FServiceProviderTelephone As String

    Private FServiceProviderFax As String

    Private FServiceProviderEmail As String

    Private FServiceProviderWebSite As String

    Private FEldeNixWebSite As String

    ''' <summary>
    ''' The Cover fields hold their own serial key, activation date and expiry date, kept apart from
    ''' the product fields above.
    ''' </summary>
    Private FCoverIsSubscribe As Boolean

    Private FCoverSerialKey As String

    Private FCoverActivationDate As Date

    Private FCoverExpiryDate As Date

    ''' <summary>
    ''' This count is stored as the reader returned it, not worked out from FCoverExpiryDate. For
    ''' example, if a caller moves CoverExpiryDate ten days later, the count keeps its old value
    ''' until the next RefreshData.
    ''' </summary>
    Private FCoverDaysToExpire As Integer

    Private FCoverYearVersion As Integer

    Private FSmartBizModuleName As String

    Private FProductCountryName As String


    Private FICenter_Allow_Business_Intelligence As Boolean
    Private FICenter_Allow_Promotion As Boolean
    ''' <summary>
    ''' Both POS flags read False until the first RefreshData and are replaced by every later one.
    ''' </summary>
    Private FPOS_CCTV_Integration As Boolean
    Private FPOS_INCard_Integration As Boolean

    ''' <summary>
    ''' Creates the single instance on first call. Every later call returns that same object, so
    ''' values set through the properties are seen by all callers.
    ''' </summary>
    Public Shared Function Instance() As SmartLicenseReader
        ' The object is built lazily on the first call. It starts with every field at its type
        ' default and needs RefreshData, or the setters, before the licence values mean anything.
        If FInstance Is Nothing Then
            FInstance = New SmartLicenseReader()
        End If

        ' Callers that keep this reference still see later changes, because RefreshData and the
        ' setters change this one object in place rather than creating a new one.
        Return FInstance
    End Function


    ''' <summary>
    ''' Private so that Instance is the only way to get an object.
    ''' </summary>
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Copies the current values from the SLR reader into this object. A Nothing reader throws on
    ''' the first member access. If any call throws part way through, the fields above it already
    ''' hold the new values and the ones below keep the old ones. AcLicenseModuleHID,
    ''' ProductExpiryDate, ProductIsExpired, SmartBizModuleName, ProductCountryName and the two
    ''' ICenter flags are not touched here. They keep whatever was last set through their
    ''' properties, or the type default (Nothing, False, 0 or Date's default) if nothing was set.
    ''' </summary>
    Public Sub RefreshData(LicenseReader As SLR.SmartLicenseReader)
        ' With evaluates LicenseReader once and sends each dotted call below to that same object.
        ' Each reader member is called once per refresh, in the order written.
        With LicenseReader
            Me.FProductIsActivate = .ProductIsActivate()
            Me.FProductRegisteredToCompanyName = .ProductRegisteredToCompanyName()
            Me.FProductRegisteredToCompanyROC = .ProductRegisteredToCompanyROC()
            Me.FProductSerialKey = .ProductSerialKey()
            Me.FProductActivationDate = .ProductActivationDate()
            Me.FProductLicenseType = .ProductLicenseType()
            Me.FProductLicenseUserCount = .ProductLicenseUserCount()
            Me.FProductIsBlock = .ProductIsBlock()
            Me.FProductBlockFromDate = .ProductBlockFromDate()
            Me.FProductBlockMessage = .ProductBlockMessage()
            ' The SLR member for this value is CoverProductSerialKey, not CoverSerialKey.
            Me.FCoverIsSubscribe = .CoverIsSubscribe()
            Me.FCoverSerialKey = .CoverProductSerialKey()
            Me.FCoverActivationDate = .CoverActivationDate()
            Me.FCoverExpiryDate = .CoverExpiryDate()
            Me.FCoverDaysToExpire = .CoverDaysToExpire()
            Me.FCoverYearVersion = .CoverYearVersion()
            Me.FServiceProviderName = .ServiceProviderName()
            Me.FServiceProviderContactPerson = .ServiceProviderContactPerson()
            Me.FServiceProviderTelephone = .ServiceProviderTelephone()
            Me.FServiceProviderFax = .ServiceProviderFax()
            Me.FServiceProviderEmail = .ServiceProviderEmail()
            Me.FServiceProviderWebSite = .ServiceProviderWebSite()
            Me.FEldeNixWebSite = .EldeNixWebSite()
            ' These two POS flags are the only ones of the four feature flags that a refresh
            ' replaces.
            Me.FPOS_CCTV_Integration = .POS_CCTV_Integration()
            Me.FPOS_INCard_Integration = .POS_INCard_Integration()
        End With
    End Sub

    ''' <summary>
    ''' Every property below is a plain pass-through to its field, with no validation or events, and
    ''' no other field changes with it. String setters accept Nothing. A value set here lasts only
    ''' until the next RefreshData writes that field, if it does.
    ''' </summary>
    Public Property AcLicenseModuleHID As String
        Get
            Return FAcLicenseModuleHID
        End Get
        Set(ByVal Value As String)
            FAcLicenseModuleHID = Value
        End Set
    End Property

    ''' <summary>
    ''' ProductIsActivate and ProductIsBlock are stored apart and nothing here combines them, so the
    ''' object can report a product that is both activated and blocked. Callers decide which one
    ''' wins.
    ''' </summary>
    Public Property ProductIsActivate As Boolean
        Get
            Return FProductIsActivate
        End Get
        Set(ByVal Value As Boolean)
            FProductIsActivate = Value
        End Set
    End Property

    Public Property ProductRegisteredToCompanyName As String
        Get
            Return FProductRegisteredToCompanyName
        End Get
        Set(ByVal Value As String)
            FProductRegisteredToCompanyName = Value
        End Set
    End Property

    Public Property ProductRegisteredToCompanyROC As String
        Get
            Return FProductRegisteredToCompanyROC
        End Get
        Set(ByVal Value As String)
            FProductRegisteredToCompanyROC = Value
        End Set
    End Property

    Public Property ProductSerialKey As String
        Get
            Return FProductSerialKey
        End Get
        Set(ByVal Value As String)
            FProductSerialKey = Value
        End Set
    End Property

    Public Property ProductActivationDate As Date
        Get
            Return FProductActivationDate
        End Get
        Set(ByVal Value As Date)
            FProductActivationDate = Value
        End Set
    End Property

    Public Property ProductLicenseType As String
        Get
            Return FProductLicenseType
        End Get
        Set(ByVal Value As String)
            FProductLicenseType = Value
        End Set
    End Property

    ''' <summary>
    ''' There is no range check, so a zero or negative count from the reader or a setter is kept as
    ''' is. It also reads 0 before any refresh.
    ''' </summary>
    Public Property ProductLicenseUserCount As Integer
        Get
            Return FProductLicenseUserCount
        End Get
        Set(ByVal Value As Integer)
            FProductLicenseUserCount = Value
        End Set
    End Property

    Public Property ProductIsBlock As Boolean
        Get
            Return FProductIsBlock
        End Get
        Set(ByVal Value As Boolean)
            FProductIsBlock = Value
        End Set
    End Property

    ''' <summary>
    ''' This date is only stored. Nothing here compares it with the current date or with
    ''' ProductIsBlock, so a block date in the future does not by itself change ProductIsBlock.
    ''' </summary>
    Public Property ProductBlockFromDate As Date
        Get
            Return FProductBlockFromDate
        End Get
        Set(ByVal Value As Date)
            FProductBlockFromDate = Value
        End Set
    End Property

    Public Property ProductBlockMessage As String
        Get
            Return FProductBlockMessage
        End Get
        Set(ByVal Value As String)
            FProductBlockMessage = Value
        End Set
    End Property

    ''' <summary>
    ''' Not filled by RefreshData; only this setter changes it.
    ''' </summary>
    Public Property ProductExpiryDate As Date
        Get
            Return FProductExpiryDate
        End Get
        Set(ByVal Value As Date)
            FProductExpiryDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Not filled by RefreshData; only this setter changes it.
    ''' </summary>
    Public Property ProductIsExpired As Boolean
        Get
            Return FProductIsExpired
        End Get
        Set(ByVal Value As Boolean)
            FProductIsExpired = Value
        End Set
    End Property

    Public Property ServiceProviderName As String
        Get
            Return FServiceProviderName
        End Get
        Set(ByVal Value As String)
            FServiceProviderName = Value
        End Set
    End Property

    Public Property ServiceProviderContactPerson As String
        Get
            Return FServiceProviderContactPerson
        End Get
        Set(ByVal Value As String)
            FServiceProviderContactPerson = Value
        End Set
    End Property

    Public Property ServiceProviderTelephone As String
        Get
            Return FServiceProviderTelephone
        End Get
        Set(ByVal Value As String)
            FServiceProviderTelephone = Value
        End Set
    End Property

    Public Property ServiceProviderFax As String
        Get
            Return FServiceProviderFax
        End Get
        Set(ByVal Value As String)
            FServiceProviderFax = Value
        End Set
    End Property

    Public Property ServiceProviderEmail As String
        Get
            Return FServiceProviderEmail
        End Get
        Set(ByVal Value As String)
            FServiceProviderEmail = Value
        End Set
    End Property

    Public Property ServiceProviderWebSite As String
        Get
            Return FServiceProviderWebSite
        End Get
        Set(ByVal Value As String)
            FServiceProviderWebSite = Value
        End Set
    End Property

    ''' <summary>
    ''' RefreshData fills this from the reader's member of the same name, alongside the service
    ''' provider values.
    ''' </summary>
    Public Property EldeNixWebSite As String
        Get
            Return FEldeNixWebSite
        End Get
        Set(ByVal Value As String)
            FEldeNixWebSite = Value
        End Set
    End Property

    ''' <summary>
    ''' RefreshData sets this from the reader's CoverIsSubscribe. Nothing here ties it to
    ''' CoverExpiryDate, so the flag is not cleared when that date passes.
    ''' </summary>
    Public Property CoverIsSubscribe As Boolean
        Get
            Return FCoverIsSubscribe
        End Get
        Set(ByVal Value As Boolean)
            FCoverIsSubscribe = Value
        End Set
    End Property

    Public Property CoverSerialKey As String
        Get
            Return FCoverSerialKey
        End Get
        Set(value As String)
            FCoverSerialKey = value
        End Set
    End Property

    Public Property CoverActivationDate As Date
        Get
            Return FCoverActivationDate
        End Get
        Set(ByVal Value As Date)
            FCoverActivationDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Changing this through the setter leaves CoverDaysToExpire and CoverIsSubscribe as they were.
    ''' </summary>
    Public Property CoverExpiryDate As Date
        Get
            Return FCoverExpiryDate
        End Get
        Set(ByVal Value As Date)
            FCoverExpiryDate = Value
        End Set
    End Property

    Public Property CoverDaysToExpire As Integer
        Get
            Return FCoverDaysToExpire
        End Get
        Set(ByVal Value As Integer)
            FCoverDaysToExpire = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the updater as CoverYearVersion in SmartUpdaterInfo.getProgramCommand. It stays 0
    ''' until RefreshData or this setter runs.
    ''' </summary>
    Public Property CoverYearVersion As Integer
        Get
            Return FCoverYearVersion
        End Get
        Set(ByVal Value As Integer)
            FCoverYearVersion = Value
        End Set
    End Property

    ''' <summary>
    ''' RefreshData never writes this property or ProductCountryName, so setting them before or
    ''' after a refresh gives the same result.
    ''' </summary>
    Public Property SmartBizModuleName As String
        Get
            Return FSmartBizModuleName
        End Get
        Set(ByVal Value As String)
            FSmartBizModuleName = Value
        End Set
    End Property

    Public Property ProductCountryName As String
        Get
            Return FProductCountryName
        End Get
        Set(ByVal Value As String)
            FProductCountryName = Value
        End Set
    End Property

    ''' <summary>
    ''' This flag and ICenter_Allow_Promotion are set only through their setters, never by
    ''' RefreshData.
    ''' </summary>
    Public Property ICenter_Allow_Business_Intelligence As Boolean
        Get
            Return FICenter_Allow_Business_Intelligence
        End Get
        Set(value As Boolean)
            FICenter_Allow_Business_Intelligence = value
        End Set
    End Property

    Public Property ICenter_Allow_Promotion As Boolean
        Get
            Return FICenter_Allow_Promotion
        End Get
        Set(value As Boolean)
            FICenter_Allow_Promotion = value
        End Set
    End Property

    ''' <summary>
    ''' A value set here lasts only until the next RefreshData, which copies both POS flags from the
    ''' reader.
    ''' </summary>
    Public Property POS_CCTV_Integration As Boolean
        Get
            Return FPOS_CCTV_Integration
        End Get
        Set(value As Boolean)
            FPOS_CCTV_Integration = value
        End Set
    End Property

    Public Property POS_INCard_Integration As Boolean
        Get
            Return FPOS_INCard_Integration
        End Get
        Set(value As Boolean)
            FPOS_INCard_Integration = value
        End Set
    End Property

End Class
