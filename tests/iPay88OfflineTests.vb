Imports System.Collections.Generic
Imports System.Security.Cryptography
Imports System.Text
Imports iPay88API

''' <summary>
''' Tests that run without a network call, checking signature strings, payment-type lookup tables,
''' enum descriptions and XML envelope serialization against fixed expected values.
''' </summary>
Public Class iPay88OfflineTests

    ''' <summary>
    ''' Turns each byte into two lowercase hex digits, so the SHA-256 expectation below matches a
    ''' lowercase hex digest.
    ''' </summary>
    Private Shared Function Hex(bytes As Byte()) As String
        Return String.Concat(bytes.Select(Function(b) b.ToString("x2")))
    End Function

    <Fact>
    Public Sub PaymentAndRefundSignatures()
        Dim payment As New PaymentSignatureContainer With {.MerchantKey = "KEY", .MerChantId = "M1", .RefNo = "R1", .Amount = 1234.5D,
            .Currency = "MYR", .BarCode = "BC", .TerminalId = "T1", .xField1 = "ignored"}
        ' The amount 1234.5 appears as "123450", with two decimals and no separator; xField1 is
        ' not part of the combined string.
        Assert.Equal("KEYM1R1123450MYRBCT1", payment.CombineString())
        ' The payment signature is the SHA-256 of the UTF-8 combined string, written as lowercase
        ' hex.
        Assert.Equal(Hex(SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("KEYM1R1123450MYRBCT1"))), payment.GenerateSHA256String())

        Dim refund As New RefundSignatureContainer With {.Merchantkey = "KEY", .MerchantId = "M1", .TransId = "T9", .Amount = 10D, .Currency = "MYR"}
        ' The refund amount 10 becomes "1000" in the signed string, and that signature is a Base64
        ' SHA-1 rather than hex.
        Assert.Equal(Convert.ToBase64String(SHA1.Create().ComputeHash(Encoding.UTF8.GetBytes("KEYM1T91000MYR"))), refund.GenerateSHA1String())
    End Sub

    <Fact>
    Public Sub PaymentTypeLookups()
        Assert.Equal("88MBOOST", GetPaymentTypeNames(PaymentTypesEnum.BoostMerchantScan))
        Assert.Equal(PaymentTypesEnum.WeChatPayQR_CNY, GetPaymentTypeByPaymentTypeName("88UWCPCN"))
        Assert.Equal(PaymentTypesEnum.None, GetPaymentTypeByPaymentTypeName("NOPE"))
        Assert.Equal("AliPay", GetPaymentTypeShortDescription(PaymentTypesEnum.AliPayUserScan))
        Assert.Equal("iPay88 TouchNGo Merchant Scan", GetPaymentTypeDescription(PaymentTypesEnum.TouchNGoMerchantScan))
        ' BoostUserScan has no name entry, so the lookup throws instead of returning a default.
        Assert.Throws(Of KeyNotFoundException)(Function() GetPaymentTypeNames(PaymentTypesEnum.BoostUserScan))
        Assert.Throws(Of KeyNotFoundException)(Function() GetPaymentTypeShortDescription(PaymentTypesEnum.None))
    End Sub

    <Fact>
    Public Sub VoidCodeDescriptions()
        Assert.Equal("do not honor", GetEnumDescription(VoidResultResponseCodes.DoNotHonor))
        Assert.Equal(GetEnumDescription(VoidResultResponseCodes.ExpiredCard), GetEnumDescription(VoidResultResponseCodes.ExpiredCard2))
        ' Value 2 has no named member, so the description falls back to the number as text.
        Assert.Equal("2", GetEnumDescription(CType(2, VoidResultResponseCodes)))
    End Sub

    <Fact>
    Public Sub EnvelopesGoToXmlAndBack()
        Dim request As New ApiGateWayServiceData.Envelope With {.Body = New ApiGateWayServiceData.EnvelopeBody With {
            .EntryPageFunctionality = New ApiGateWayServiceData.EntryPageFunctionality With {
                .requestModelObj = New ApiGateWayServiceData.RequestModel With {.MerchantCode = "M1", .RefNo = "R1", .Amount = "1.00"}}}}
        ' ToString yields the SOAP envelope XML, with the envelope namespace on the root and the
        ' gateway namespace on EntryPageFunctionality.
        Dim xml = request.ToString()
        Assert.StartsWith("<Envelope ", xml)
        Assert.Contains("xmlns=""http://schemas.xmlsoap.org/soap/envelope/""", xml)
        Assert.Contains("<EntryPageFunctionality xmlns=""https://www.mobile88.com"">", xml)
        Dim back = XmlUtil.StringToXmlClass(Of ApiGateWayServiceData.Envelope)(xml)
        Assert.Equal("R1", back.Body.EntryPageFunctionality.requestModelObj.RefNo)

        Dim formatted As String = XmlUtil.FormatXMLFromString("<a><b>1</b></a>")
        ' Formatting indents by two spaces, separates lines with Environment.NewLine and adds no
        ' XML declaration.
        Assert.Equal("<a>" & Environment.NewLine & "  <b>1</b>" & Environment.NewLine & "</a>", formatted)
    End Sub

End Class
