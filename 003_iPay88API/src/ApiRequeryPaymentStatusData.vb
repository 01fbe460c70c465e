Imports System.Xml.Serialization

''' <summary>
''' Container for the SOAP request of TxDetailsInquiryCardInfo; the reply is
''' ApiRequeryPaymentStatusResult.
''' </summary>
Public Class ApiRequeryPaymentStatusData

    ''' <summary>
    ''' The envelope is written with the same XmlUtil call as the other envelopes; only the
    ''' namespace of the body's element differs.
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
        ''' This inquiry uses the epayment/webservice namespace, not the bare service namespace of
        ''' the gateway and void messages, so its body element cannot be swapped with theirs.
        ''' </summary>
        <XmlElement(Namespace:="https://www.mobile88.com/epayment/webservice")>
        Public Property TxDetailsInquiryCardInfo() As TxDetailsInquiryCardInfo
    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com/epayment/webservice"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com/epayment/webservice", IsNullable:=False)>
    Public Class TxDetailsInquiryCardInfo
        ''' <summary>
        ''' Elements are written in this order, and a property left Nothing is omitted from the
        ''' request.
        ''' </summary>
        Public Property MerchantCode() As String
        Public Property ReferenceNo() As String
        Public Property Amount() As String
        Public Property Version() As String
    End Class

End Class
