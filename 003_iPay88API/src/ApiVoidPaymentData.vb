' Models the SOAP request that voids a card payment as XML-serializable classes nested in
' ApiVoidPaymentData. Envelope holds an EnvelopeBody, which holds one VoidTransaction carrying the
' merchant code, transaction id, amount, currency and signature. The envelope and body live in the
' SOAP envelope namespace, while the transaction element and its fields use the service's own
' namespace. Callers fill a VoidTransaction, place it in the body and call Envelope.ToString to
' get the request text.
Imports System.Xml.Serialization

Public Class ApiVoidPaymentData

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/"),
     XmlRootAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/", IsNullable:=False)> _
    Public Class Envelope

        Private bodyField As EnvelopeBody

        Public Property Body() As EnvelopeBody
            Get
                Return Me.bodyField
            End Get
            Set(value As EnvelopeBody)
                Me.bodyField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns whatever XmlUtil.XmlClassToString produces for the whole envelope, so the body
        ''' and transaction are included only if they were assigned first.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return XmlUtil.XmlClassToString(Me)
        End Function

    End Class

    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/")> _
    Public Class EnvelopeBody

        Private voidTransactionField As VoidTransaction

        ''' <summary>
        ''' Overrides the SOAP namespace inherited from the body, so the VoidTransaction element and
        ''' its children are written in the service namespace.
        ''' </summary>
        <XmlElement(Namespace:="https://www.mobile88.com")> _
        Public Property VoidTransaction() As VoidTransaction
            Get
                Return Me.voidTransactionField
            End Get
            Set(value As VoidTransaction)
                Me.voidTransactionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The root attribute lets a VoidTransaction also be serialized on its own, outside an
    ''' envelope.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com", IsNullable:=False)> _
    Public Class VoidTransaction

        Private merchantcodeField As String

        Private cctransidField As String

        Private amountField As Decimal

        Private currencyField As String

        Private signatureField As String

        ''' <summary>
        ''' These properties carry no element attributes, so their lowercase names become the XML
        ''' element names as written; renaming one changes the request.
        ''' </summary>
        Public Property merchantcode() As String
            Get
                Return Me.merchantcodeField
            End Get
            Set(value As String)
                Me.merchantcodeField = value
            End Set
        End Property

        Public Property cctransid() As String
            Get
                Return Me.cctransidField
            End Get
            Set(value As String)
                Me.cctransidField = value
            End Set
        End Property

        ''' <summary>
        ''' The amount is held as a Decimal but exposed as a String, and both directions go through
        ''' the current culture. Setting "1.50" stores 1.50, and reading it back gives "1.50"
        ''' because Decimal keeps the scale. An empty or non-numeric string makes CDec throw
        ''' InvalidCastException. An amount that was never set reads back as "0".
        ''' </summary>
        Public Property amount() As String
            Get
                Return CStr(Me.amountField)
            End Get
            Set(value As String)
                Me.amountField = CDec(value)
            End Set
        End Property

        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set(value As String)
                Me.currencyField = value
            End Set
        End Property

        Public Property signature() As String
            Get
                Return Me.signatureField
            End Get
            Set(value As String)
                Me.signatureField = value
            End Set
        End Property
    End Class

End Class
