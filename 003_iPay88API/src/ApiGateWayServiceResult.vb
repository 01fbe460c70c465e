Imports System.Xml.Serialization

''' <summary>
''' Container for the SOAP reply of EntryPageFunctionality. Status "1" is a successful payment;
''' otherwise ErrDesc says why.
''' </summary>
Public Class ApiGateWayServiceResult

    ''' <summary>
    ''' Only Envelope is a serialization root. The SOAP 1.1 envelope namespace applies to Envelope
    ''' and Body, while elements under EntryPageFunctionalityResponse use the service namespace.
    ''' Elements in any other namespace are skipped, and their properties stay Nothing.
    ''' </summary>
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
        ''' <summary>
        ''' This attribute switches the namespace for the single Body child, so the response element
        ''' must arrive qualified with the service namespace.
        ''' </summary>
        <XmlElement(Namespace:="https://www.mobile88.com")>
        Public Property EntryPageFunctionalityResponse() As EntryPageFunctionalityResponse
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com", IsNullable:=False)>
    Public Class EntryPageFunctionalityResponse
        Public Property EntryPageFunctionalityResult() As EntryPageFunctionalityResult
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com")>
    Public Class EntryPageFunctionalityResult
        ''' <summary>
        ''' Every field is a string, including Amount and Status, so nothing is parsed as a number
        ''' during deserialization, and a missing element leaves Nothing.
        ''' </summary>
        Public Property MerchantCode() As String
        Public Property PaymentId() As String
        Public Property RefNo() As String
        Public Property Amount() As String
        Public Property Currency() As String
        Public Property Remark() As String
        Public Property TransId() As String
        Public Property AuthCode() As String
        Public Property Status() As String
        Public Property ErrDesc() As String
        Public Property Signature() As String
    End Class

End Class
