' Lists the void response codes as an enum whose numeric values match the codes returned by the
' service, each tagged with a readable Description. GetEnumDescription turns any enum value into
' that text by reflection, falling back to the value's name. A response code can be converted to
' VoidResultResponseCodes and passed in to get a message.
Imports System
Imports System.ComponentModel

Public Module ApiVoidPaymentResultEnum
    ''' <summary>
    '''     <para>
    ''' Please visit following link for more detail information on all response codes.
    '''     <list>
    '''         <item>https://www.mobile88.com/epayment/enquiry.asp</item>
    '''     </list>
    ''' </para>
    ''' </summary>
    Public Enum VoidResultResponseCodes

        ''' <summary>
        ''' The values are deliberately not contiguous and must keep their exact numbers. Those from
        ''' 1001 upward describe problems with the request fields rather than card or issuer
        ''' outcomes.
        ''' </summary>
        <Description("approved")>
        Approved = 0
        <Description("refer to card issuer")>
        ReferToCardIssuer = 1
        <Description("invalid merchant")>
        InvalidMerchant = 3
        <Description("retain card")>
        RetainCard = 4
        <Description("do not honor")>
        DoNotHonor = 5
        <Description("system error")>
        SystemError = 6
        <Description("pick up card")>
        PickUpCard = 7
        <Description("invalid transaction")>
        InvalidTransaction = 12
        <Description("invalid amount")>
        InvalidAmount = 13
        <Description("invalid card number")>
        InvalidCardNumber = 14
        <Description("invalid issuer")>
        InvalidIssuer = 15
        <Description("system time out")>
        SystemTimeOut = 19
        <Description("no action taken")>
        NoActionTaken = 20
        <Description("suspected malfunction")>
        SuspectedMalfunction = 21
        <Description("format error")>
        FormatError = 30
        <Description("expired card")>
        ExpiredCard = 33
        <Description("suspected fraud")>
        SuspectedFraud = 34
        <Description("restricted card")>
        RestrictedCard = 36
        <Description("pick up card lost")>
        PickUpCardLost = 41
        <Description("pick up card stoen")>
        PickUpCardStolen = 43
        <Description("not sufficient funds")>
        NotSufficientFunds = 51
        ''' <summary>
        ''' ExpiredCard2 shares its text with ExpiredCard, and RestrictedCard2 with RestrictedCard,
        ''' so a description alone cannot identify the code.
        ''' </summary>
        <Description("expired card")>
        ExpiredCard2 = 54
        <Description("suspected fruad")>
        SuspectedFruad = 59
        <Description("exceed withdrawal limit")>
        ExceedWithdrawalLimit = 61
        <Description("restricted card")>
        RestrictedCard2 = 62
        <Description("security violation")>
        SecurityViolation = 63
        <Description("activity count exceed")>
        AcitivityCountExceeded = 65
        <Description("issuer or switch inoperative")>
        IssuerOrSwitchInoperative = 91
        <Description("system malfunction")>
        SystemMalfunction = 96
        <Description("merchant code is empty")>
        MerchantCodeIsEmpty = 1001
        <Description("transaction id is empty")>
        TransactionIDIsEmpty = 1002
        <Description("amount is empty")>
        AmountIsEmpty = 1003
        <Description("currency is empty")>
        CurrencyIsEmpty = 1005
        <Description("signature is empty")>
        SignatureIsEmpty = 1006
        <Description("invalid amount")>
        InvalidAmount2 = 1007
        <Description("invalid currency")>
        InvalidCurrency = 1008
        <Description("invalid merchant code")>
        InvalidMerchantCode = 1009
        <Description("transaction not eligible for void")>
        TransactionNotEligibleForVoid = 1010
        <Description("transaction not found")>
        TransactionNotFound = 1011
        <Description("connection error")>
        ConnectionError = 1012
        <Description("transansaction already voided")>
        TransactionAlreadyVoided = 9999
    End Enum

    ''' <summary>
    ''' Module-level, so it is shared by every caller. Nothing in this module assigns it, so it
    ''' starts as Nothing.
    ''' </summary>
    Public Property _ResponseDiscriptionDictionary As Dictionary(Of VoidResultResponseCodes, String)

    Public Function GetEnumDescription(EnumConstant As [Enum]) As String
        ' The lookup finds the enum member by its name. For NotSufficientFunds the field is found
        ' and "not sufficient funds" is returned. A number with no member, such as 2, has ToString
        ' "2", so no field matches.
        Dim fi As System.Reflection.FieldInfo = EnumConstant.GetType.GetField(EnumConstant.ToString)
        If fi Is Nothing Then
            ' Undefined values therefore come back as their number in text, for example "2",
            ' instead of throwing.
            Return EnumConstant.ToString
        End If
        Dim attr() As DescriptionAttribute = fi.GetCustomAttributes(GetType(DescriptionAttribute), False)
        ' DescriptionAttribute cannot be applied more than once, so the first element is the only
        ' one. A member with no Description returns its name.
        If attr.Length > 0 Then
            Return attr(0).Description
        Else
            Return EnumConstant.ToString
        End If
    End Function


End Module
