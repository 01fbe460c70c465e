Imports System.Xml.Serialization

''' <summary>
''' Container for the SOAP reply of VoidTransaction. VoidTransactionResult holds the response code
''' that VoidResultResponseCodes describes ("0" approved).
''' </summary>
Public Class ApiVoidPaymentResult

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
        ''' Like the gateway reply, the response element sits in the service namespace inside a Body
        ''' that uses the SOAP envelope namespace.
        ''' </summary>
        <XmlElement(Namespace:="https://www.mobile88.com")>
        Public Property VoidTransactionResponse() As VoidTransactionResponse
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com", IsNullable:=False)>
    Public Class VoidTransactionResponse
        ''' <summary>
        ''' Unlike the gateway reply, there is no nested result object. The response code is the
        ''' element's plain text, kept as a string so a code such as "0" keeps its exact form, and
        ''' an absent element leaves Nothing rather than any code.
        ''' </summary>
        Public Property VoidTransactionResult() As String
    End Class

End Class
