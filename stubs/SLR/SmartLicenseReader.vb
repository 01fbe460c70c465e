' Stand-in for SLR.dll (SLRConnectionLib), the client of the licence server. It stands in for
' that server and always refuses: no product is ever found activated and no cover is ever valid,
' whatever is passed, so the program runs as Evaluation.

Public Class SmartLicenseReader

    Private _productName As String = ""

    ''' <summary>
    ''' Looks the product up; the refusing server never has it, so every value stays empty.
    ''' </summary>
    Public Sub FindLicenseByName(ByVal productName As String)
        _productName = productName
    End Sub

    Public ReadOnly Property ProductIsActivate As Boolean = False
    Public ReadOnly Property ProductRegisteredToCompanyName As String = ""
    Public ReadOnly Property ProductRegisteredToCompanyROC As String = ""
    Public ReadOnly Property ProductSerialKey As String = ""
    Public ReadOnly Property ProductActivationDate As Date = Date.MinValue
    Public ReadOnly Property ProductLicenseType As String = ""
    Public ReadOnly Property ProductLicenseUserCount As Integer = 0
    Public ReadOnly Property ProductIsBlock As Boolean = False
    Public ReadOnly Property ProductBlockFromDate As Date = Date.MinValue
    Public ReadOnly Property ProductBlockMessage As String = ""
    Public ReadOnly Property CoverIsSubscribe As Boolean = False
    Public ReadOnly Property CoverProductSerialKey As String = ""
    Public ReadOnly Property CoverActivationDate As Date = Date.MinValue
    Public ReadOnly Property CoverExpiryDate As Date = Date.MinValue
    Public ReadOnly Property CoverDaysToExpire As Integer = 0
    Public ReadOnly Property CoverYearVersion As Integer = 0
    Public ReadOnly Property ServiceProviderName As String = ""
    Public ReadOnly Property ServiceProviderContactPerson As String = ""
    Public ReadOnly Property ServiceProviderTelephone As String = ""
    Public ReadOnly Property ServiceProviderFax As String = ""
    Public ReadOnly Property ServiceProviderEmail As String = ""
    Public ReadOnly Property ServiceProviderWebSite As String = ""
    Public ReadOnly Property EldeNixWebSite As String = ""
    Public ReadOnly Property POS_CCTV_Integration As Boolean = False
    Public ReadOnly Property POS_INCard_Integration As Boolean = False

    Public Sub AgentRegisterLicense()
        Throw New InvalidOperationException("The licence server refused to register " & _productName & ".")
    End Sub

    Public Sub AgentDeactivateLicense()
        Throw New InvalidOperationException("The licence server refused to deactivate " & _productName & ".")
    End Sub

End Class

Public Class SmartLicenseAgent

    ''' <summary>
    ''' The refusing licence server never confirms a cover.
    ''' </summary>
    Public Function CheckIsCoverDateValid(ByVal coverSerialKey As String) As Boolean
        Return False
    End Function

End Class
