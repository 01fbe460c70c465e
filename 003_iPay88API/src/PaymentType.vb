''' <summary>
''' Maps each payment type to a gateway code name, a short label and a long description, held in
''' three dictionaries keyed by PaymentTypesEnum. The module's shared constructor fills all three
''' dictionaries once, before any member is first used. Lookups by enum read the dictionary
''' directly, so a member with no entry, such as BoostUserScan or GrabPayQR, makes the getter throw
''' KeyNotFoundException. The reverse lookup from a code name returns None when nothing matches.
''' </summary>
Public Module PaymentType

    ''' <summary>
    ''' A module's Sub New runs once, before the first access to any member, so every lookup finds
    ''' the dictionaries already filled.
    ''' </summary>
    Sub New()
        InitPaymentTypeNameDictionary()
        InitPaymentShortDescDictionary()
        InitPaymentDescDictionary()
    End Sub

    ''' <summary>
    ''' The numbers are explicit and not in sequence. None is 9999 so that it stays distinct from
    ''' UnifiedPayment, which is 0. Changing a value changes what an Integer conversion of that
    ''' member returns.
    ''' </summary>
    Public Enum PaymentTypesEnum
        None = 9999
        UnifiedPayment = 0
        '-------- iPay88 iPayment ---------
        AliPayUserScan = 233
        AliPayMerchantScan = 234
        BoostUserScan = 327
        BoostMerchantScan = 320
        MCashUserScan = 328
        MCashMerchantScan = 329
        UnionPayQR_MYR = 339
        UnionPayScan_MYR = 338
        NETS_QR = 348
        GrabPayQR = 347
        CIMB_QR = 346
        Maybank_QR = 345
        TouchNGoMerchantScan = 336
        TouchNGoUserScan = 337
        WeChatPayScan_MYR = 343
        WeChatPayQR_MYR = 344
        WeChatPayScan_CNY = 308
        WeChatPayQR_CNY = 296
    End Enum

    Private _PaymentTypeNameDic As Dictionary(Of PaymentTypesEnum, String)


    ''' <summary>
    ''' Get Payment type Code Names
    ''' </summary>
    Public Function GetPaymentTypeNames(paymentTypeEnum As PaymentTypesEnum) As String
        ' Item throws KeyNotFoundException for an enum value that was never added. For example,
        ' AliPayUserScan returns "88UALIPAY", but UnionPayQR_MYR throws.
        Return _PaymentTypeNameDic.Item(paymentTypeEnum)
    End Function

    Public Function GetPaymentTypeByPaymentTypeName(PaymentTypeNameStr As String) As PaymentTypesEnum
        Dim resultEnum As PaymentTypesEnum = PaymentTypesEnum.None

        ' Scans the name dictionary for an equal value. The code names are all distinct, so at
        ' most one key matches. "88MTNG" gives TouchNGoMerchantScan, while an unknown string such
        ' as "ABC" finds nothing, and DefaultIfEmpty turns that into None.
        resultEnum = (From entry In _PaymentTypeNameDic
                    Where entry.Value = PaymentTypeNameStr).Select(Function(entry) entry.Key).DefaultIfEmpty(PaymentTypesEnum.None).First

        Return resultEnum
    End Function

    Private Sub InitPaymentTypeNameDictionary()
        _PaymentTypeNameDic = New Dictionary(Of PaymentTypesEnum, String)
        ' None has a code name here, so GetPaymentTypeNames(None) returns "None", and looking up
        ' "None" by name returns None.
        _PaymentTypeNameDic.Add(PaymentTypesEnum.None, "None")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.UnifiedPayment, "88UNIFIED")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.AliPayUserScan, "88UALIPAY")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.AliPayMerchantScan, "88MALIPAY")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.BoostMerchantScan, "88MBOOST")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.MCashMerchantScan, "88MMCASH")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.TouchNGoMerchantScan, "88MTNG")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.WeChatPayScan_MYR, "88MWCPMY")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.WeChatPayQR_MYR, "88UWCPMY")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.WeChatPayScan_CNY, "88MWCPCN")
        _PaymentTypeNameDic.Add(PaymentTypesEnum.WeChatPayQR_CNY, "88UWCPCN")
    End Sub

    ''' <summary>
    ''' This dictionary has no entry for None, so GetPaymentTypeShortDescription(None) throws,
    ''' unlike the other two lookups.
    ''' </summary>
    Private _PaymentTypeShortDescDic As Dictionary(Of PaymentTypesEnum, String)

    ''' <summary>
    ''' Get the Short description of payment mehtod
    ''' </summary>
    Public Function GetPaymentTypeShortDescription(paymentTypeEnum As PaymentTypesEnum) As String
        Return _PaymentTypeShortDescDic.Item(paymentTypeEnum)
    End Function

    Private Sub InitPaymentShortDescDictionary()
        _PaymentTypeShortDescDic = New Dictionary(Of PaymentTypesEnum, String)
        ' Several types share a label: both AliPay types give "AliPay", for example. These labels
        ' are for display only and cannot identify a single type.
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.UnifiedPayment, "iPay88")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.AliPayUserScan, "AliPay")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.AliPayMerchantScan, "AliPay")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.BoostMerchantScan, "Boost")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.MCashMerchantScan, "MCash")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.TouchNGoMerchantScan, "TouchNGo")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.WeChatPayScan_MYR, "WeChatPay MYR")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.WeChatPayQR_MYR, "WeChatPay MYR")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.WeChatPayScan_CNY, "WeChatPay CNY")
        _PaymentTypeShortDescDic.Add(PaymentTypesEnum.WeChatPayQR_CNY, "WeChatPay CNY")

    End Sub

    Private _PaymentTypeDescDic As Dictionary(Of PaymentTypesEnum, String)

    ''' <summary>
    ''' Get description of Payment type
    ''' </summary>
    Public Function GetPaymentTypeDescription(paymentTypeEnum As PaymentTypesEnum) As String
        Return _PaymentTypeDescDic.Item(paymentTypeEnum)
    End Function

    Private Sub InitPaymentDescDictionary()
        _PaymentTypeDescDic = New Dictionary(Of PaymentTypesEnum, String)
        ' None is included so that GetPaymentTypeDescription(None) returns "None" instead of
        ' throwing.
        _PaymentTypeDescDic.Add(PaymentTypesEnum.None, "None")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.UnifiedPayment, "iPay88 Unified Payment")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.AliPayUserScan, "iPay88 AliPay User Scan")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.AliPayMerchantScan, "iPay88 AliPay Merchant Scan")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.BoostMerchantScan, "iPay88 Boost Merchant Scan")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.MCashMerchantScan, "iPay88 MCash Merchant Scan")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.TouchNGoMerchantScan, "iPay88 TouchNGo Merchant Scan")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.WeChatPayScan_MYR, "iPay88 WeChatPay Merchant Scan (MYR)")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.WeChatPayQR_MYR, "iPay88 WeChatPay QR Scan (MYR)")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.WeChatPayScan_CNY, "iPay88 WeChatPay Merchant Scan (CNY)")
        _PaymentTypeDescDic.Add(PaymentTypesEnum.WeChatPayQR_CNY, "iPay88 WeChatPay QR Scan (CNY)")
    End Sub

End Module
