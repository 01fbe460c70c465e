Imports System.Xml.Serialization

''' <summary>
''' Container for the SOAP request of EntryPageFunctionality (a payment by barcode at a terminal).
''' Element names are the property names, written in declaration order.
''' </summary>
Public Class ApiGateWayServiceData

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/"),
     XmlRootAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/", IsNullable:=False)>
    Public Class Envelope
        Public Property Body() As EnvelopeBody

        Public Overrides Function ToString() As String
            Return XmlUtil.XmlClassToString(Me)
        End Function
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/")>
    Public Class EnvelopeBody
        <XmlElement(Namespace:="https://www.mobile88.com")>
        Public Property EntryPageFunctionality() As EntryPageFunctionality
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com", IsNullable:=False)>
    Public Class EntryPageFunctionality
        Public Property requestModelObj() As RequestModel
    End Class

    ''' <summary>
    ''' MerchantCode, RefNo, Amount, Currency, BarcodeNo, TerminalID and xfield1 are what
    ''' PaymentSignatureContainer signs; Amount is sent with its separator, e.g. "1.00".
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com")>
    Public Class RequestModel
        Public Property MerchantCode() As String
        Public Property PaymentId() As String
        Public Property RefNo() As String
        Public Property Amount() As String
        Public Property Currency() As String
        Public Property ProdDesc() As String
        Public Property UserName() As String
        Public Property UserEmail() As String
        Public Property UserContact() As String
        Public Property Remark() As String
        Public Property Lang() As String
        Public Property SignatureType() As String
        Public Property Signature() As String
        Public Property BarcodeNo() As String
        Public Property TerminalID() As String
        Public Property xfield1() As String
    End Class

End Class
