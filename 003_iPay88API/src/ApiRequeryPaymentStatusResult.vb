Imports System.Xml.Serialization

''' <summary>
''' Container only. The nested classes map the SOAP reply to the card-info transaction details
''' inquiry. XmlSerializer binds elements by exact name and namespace. If a property is renamed or a
''' namespace changed, that value silently stays Nothing and no error is raised.
''' </summary>
Public Class ApiRequeryPaymentStatusResult

    ''' <summary>
    ''' Root of the SOAP response envelope. IsNullable False means a null root is never written as
    ''' an xsi:nil element.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/"),
     XmlRootAttribute([Namespace]:="http://schemas.xmlsoap.org/soap/envelope/", IsNullable:=False)> _
    Public Class Envelope

        ''' <summary>
        ''' Backing store for Body. XmlSerializer ignores private fields and reads and writes only
        ''' through the public property below, so this field is never bound to XML directly.
        ''' </summary>
        Private bodyField As EnvelopeBody

        ''' <summary>
        ''' With no XmlElement attribute, the element name is "Body", taken from the property name.
        ''' Its namespace is the envelope namespace from the class's XmlType. A reply whose Body is
        ''' missing or in another namespace leaves this Nothing, so every lookup further down the
        ''' chain must check for that first.
        ''' </summary>
        Public Property Body() As EnvelopeBody
            Get
                ' Returns the same instance the deserializer stored, so callers read and change
                ' the nested objects in place rather than a copy.
                Return Me.bodyField
            End Get
            Set(value As EnvelopeBody)
                ' The deserializer sets the finished EnvelopeBody through here. A setter that
                ' dropped or replaced the value would lose the whole reply.
                Me.bodyField = value
            End Set
        End Property

        ''' <summary>
        ''' ToString is delegated to XmlUtil.XmlClassToString, so concatenating or logging an
        ''' envelope gives what that helper renders, not the type name.
        ''' </summary>
        Public Overrides Function ToString() As String
            ' Only Envelope overrides ToString, so calling ToString on any nested class gives the
            ' default type name. Pass the envelope itself, not a nested object, when rendering a
            ' reply as text.
            Return XmlUtil.XmlClassToString(Me)
        End Function

    End Class

    ''' <summary>
    ''' Body sits in the envelope namespace. Only its child element is qualified with the service
    ''' namespace.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="http://schemas.xmlsoap.org/soap/envelope/")> _
    Public Class EnvelopeBody

        ''' <summary>
        ''' Stays Nothing when the Body holds some other child element. XmlSerializer skips unknown
        ''' elements without raising an error, so an unexpected reply shape shows up only as this
        ''' Nothing.
        ''' </summary>
        Private txDetailsInquiryCardInfoResponseField As TxDetailsInquiryCardInfoResponse

        ''' <summary>
        ''' This namespace must match the reply element exactly. Without it the element is looked
        ''' for in the envelope namespace, and the property stays Nothing.
        ''' </summary>
        <XmlElement(Namespace:="https://www.mobile88.com/epayment/webservice")> _
        Public Property TxDetailsInquiryCardInfoResponse() As TxDetailsInquiryCardInfoResponse
            Get
                ' Callers must test this for Nothing before reaching
                ' TxDetailsInquiryCardInfoResult, or the next member access throws a
                ' NullReferenceException.
                Return Me.txDetailsInquiryCardInfoResponseField
            End Get
            Set(value As TxDetailsInquiryCardInfoResponse)
                Me.txDetailsInquiryCardInfoResponseField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper element of the service reply. Its child elements take this namespace because no
    ''' member declares its own.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com/epayment/webservice"),
     XmlRootAttribute([Namespace]:="https://www.mobile88.com/epayment/webservice", IsNullable:=False)> _
    Public Class TxDetailsInquiryCardInfoResponse

        ''' <summary>
        ''' Holds the result element. Because the class namespace is applied to it, a result element
        ''' in any other namespace is not matched and this stays Nothing.
        ''' </summary>
        Private txDetailsInquiryCardInfoResultField As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResult

        ''' <summary>
        ''' The element name is "TxDetailsInquiryCardInfoResult", taken from the property, in the
        ''' service namespace inherited from the class.
        ''' </summary>
        Public Property TxDetailsInquiryCardInfoResult() As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResult
            Get
                Return Me.txDetailsInquiryCardInfoResultField
            End Get
            Set(value As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResult)
                Me.txDetailsInquiryCardInfoResultField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Every field is a String, so deserialization never fails on badly formed amounts, dates,
    ''' rates or status values. Callers parse them and must allow Nothing for any element missing
    ''' from the reply. Element names are the property names with case included, so Errdesc,
    ''' Iplocation, U_bankname and Xfield1 must keep their exact spelling and casing.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com/epayment/webservice")> _
    Public Class TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResult

        ''' <summary>
        ''' A single refund element, bound separately from the Refund list further down. Either,
        ''' both or neither may be present in a reply.
        ''' </summary>
        Private refundTranxField As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTranx

        ''' <summary>
        ''' Each String field below starts as Nothing and is set only if its element appears in the
        ''' reply. An element that is present but empty, such as an empty Remark element, gives an
        ''' empty string instead, so callers should test for both Nothing and "".
        ''' </summary>
        Private merchantCodeField As String

        Private paymentIdField As String

        Private refNoField As String

        ''' <summary>
        ''' Kept as raw text. An element written as 1,000.00 arrives here as the string "1,000.00".
        ''' Converting it to a number is left to the caller, and the culture used there decides how
        ''' the comma and the point are read.
        ''' </summary>
        Private amountField As String

        Private currencyField As String

        Private remarkField As String

        Private transIdField As String

        Private authCodeField As String

        ''' <summary>
        ''' Status, TransStatus and ResultCode are three separate elements with no link enforced
        ''' here. Each is filled only from its own element, so one can be present while another
        ''' stays Nothing.
        ''' </summary>
        Private statusField As String

        Private errdescField As String

        ''' <summary>
        ''' An array field rather than a list. Deserialization builds the items first and then hands
        ''' the finished array to the Refund setter.
        ''' </summary>
        Private refundField() As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTransaction

        Private iplocationField As String

        Private creditcardnoField As String

        Private u_banknameField As String

        Private u_countryField As String

        Private s_banknameField As String

        Private s_countryField As String

        Private threeDStatusField As String

        Private bankMIDField As String

        ''' <summary>
        ''' Left as text, so no date format is assumed or checked. A reply with any date layout
        ''' deserializes unchanged, and parsing failures can only appear in caller code.
        ''' </summary>
        Private tranDateField As String

        Private dCCStatusField As String

        Private originalAmountField As String

        Private originalCurrencyField As String

        Private settlementAmountField As String

        ''' <summary>
        ''' The rate is kept as text, so no rounding or precision loss happens while reading. Every
        ''' digit the reply sends is still here for the caller to parse.
        ''' </summary>
        Private dCCConversionRateField As String

        Private settlementCurrencyField As String

        Private transStatusField As String

        Private resultCodeField As String

        Private cCNameField As String

        Private cardTypeField As String

        Private discountField As String

        Private paymentTypeField As String

        ''' <summary>
        ''' Held as received, with no trimming or conversion in this class. Any comparison against a
        ''' value computed elsewhere works on this raw string.
        ''' </summary>
        Private signatureField As String

        Private tokenidField As String

        Private bindCardErrDescField As String

        Private cardCategoryField As String

        Private xfield1Field As String

        ''' <summary>
        ''' Field order has no effect on the XML. Only the order of the public properties below
        ''' decides the element order on output.
        ''' </summary>
        Private xfield2Field As String

        ''' <summary>
        ''' When serializing, members are written in declaration order, so the ToString output
        ''' follows this order.
        ''' </summary>
        Public Property RefundTranx() As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTranx
            Get
                ' Nothing when the reply has no RefundTranx element. A caller gathering refund
                ' entries must read both this and Refund, checking each for Nothing.
                Return Me.refundTranxField
            End Get
            Set(value As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTranx)
                Me.refundTranxField = value
            End Set
        End Property

        ''' <summary>
        ''' Matched against the element named MerchantCode in the service namespace. The same
        ''' element name in any other namespace is not bound here.
        ''' </summary>
        Public Property MerchantCode() As String
            Get
                Return Me.merchantCodeField
            End Get
            Set(value As String)
                Me.merchantCodeField = value
            End Set
        End Property

        Public Property PaymentId() As String
            Get
                Return Me.paymentIdField
            End Get
            Set(value As String)
                Me.paymentIdField = value
            End Set
        End Property

        Public Property RefNo() As String
            Get
                Return Me.refNoField
            End Get
            Set(value As String)
                Me.refNoField = value
            End Set
        End Property

        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(value As String)
                Me.amountField = value
            End Set
        End Property

        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set(value As String)
                Me.currencyField = value
            End Set
        End Property

        Public Property Remark() As String
            Get
                Return Me.remarkField
            End Get
            Set(value As String)
                Me.remarkField = value
            End Set
        End Property

        Public Property TransId() As String
            Get
                Return Me.transIdField
            End Get
            Set(value As String)
                Me.transIdField = value
            End Set
        End Property

        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set(value As String)
                Me.authCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Read as text, so a numeric code such as 1 arrives as "1". Compare it as a string or
        ''' parse it first, and allow for Nothing when the element is absent.
        ''' </summary>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer matches element names case-sensitively, so a reply element spelled ErrDesc
        ''' would not bind here and this would stay Nothing.
        ''' </summary>
        Public Property Errdesc() As String
            Get
                Return Me.errdescField
            End Get
            Set(value As String)
                Me.errdescField = value
            End Set
        End Property

        ''' <summary>
        ''' Reads a Refund wrapper element holding RefundTransaction children. For example, two
        ''' RefundTransaction children give an array of length two. With no Refund element the
        ''' property stays Nothing, so check it before indexing or looping. IsNullable False means
        ''' null items are left out when serializing rather than written as nil.
        ''' </summary>
        <XmlArrayItemAttribute("RefundTransaction", IsNullable:=False)> _
        Public Property Refund() As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTransaction()
            Get
                ' Returns the array itself rather than a copy, so changing an item changes this
                ' result object. A Refund element with no RefundTransaction children gives an
                ' empty array, not Nothing, so callers may see either Nothing or a length of zero.
                Return Me.refundField
            End Get
            Set(value As TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTransaction())
                ' The deserializer fills the array from the RefundTransaction children and assigns
                ' it through here. For example, three children produce an array of three items in
                ' document order.
                Me.refundField = value
            End Set
        End Property

        Public Property Iplocation() As String
            Get
                Return Me.iplocationField
            End Get
            Set(value As String)
                Me.iplocationField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds whatever text the reply carries in this element. Nothing here masks or alters it,
        ''' so anything callers log or store is that text unchanged.
        ''' </summary>
        Public Property Creditcardno() As String
            Get
                Return Me.creditcardnoField
            End Get
            Set(value As String)
                Me.creditcardnoField = value
            End Set
        End Property

        ''' <summary>
        ''' U_bankname, U_country, S_bankname and S_country are four independent elements. No check
        ''' ties them together, so a pair may differ or be partly absent.
        ''' </summary>
        Public Property U_bankname() As String
            Get
                Return Me.u_banknameField
            End Get
            Set(value As String)
                Me.u_banknameField = value
            End Set
        End Property

        Public Property U_country() As String
            Get
                Return Me.u_countryField
            End Get
            Set(value As String)
                Me.u_countryField = value
            End Set
        End Property

        Public Property S_bankname() As String
            Get
                Return Me.s_banknameField
            End Get
            Set(value As String)
                Me.s_banknameField = value
            End Set
        End Property

        Public Property S_country() As String
            Get
                Return Me.s_countryField
            End Get
            Set(value As String)
                Me.s_countryField = value
            End Set
        End Property

        Public Property ThreeDStatus() As String
            Get
                Return Me.threeDStatusField
            End Get
            Set(value As String)
                Me.threeDStatusField = value
            End Set
        End Property

        Public Property BankMID() As String
            Get
                Return Me.bankMIDField
            End Get
            Set(value As String)
                Me.bankMIDField = value
            End Set
        End Property

        Public Property TranDate() As String
            Get
                Return Me.tranDateField
            End Get
            Set(value As String)
                Me.tranDateField = value
            End Set
        End Property

        ''' <summary>
        ''' No relation between DCCStatus, OriginalAmount, OriginalCurrency, SettlementAmount,
        ''' SettlementCurrency and DCCConversionRate is checked here. Any arithmetic linking them,
        ''' and any check that they agree, is up to the caller.
        ''' </summary>
        Public Property DCCStatus() As String
            Get
                Return Me.dCCStatusField
            End Get
            Set(value As String)
                Me.dCCStatusField = value
            End Set
        End Property

        Public Property OriginalAmount() As String
            Get
                Return Me.originalAmountField
            End Get
            Set(value As String)
                Me.originalAmountField = value
            End Set
        End Property

        Public Property OriginalCurrency() As String
            Get
                Return Me.originalCurrencyField
            End Get
            Set(value As String)
                Me.originalCurrencyField = value
            End Set
        End Property

        Public Property SettlementAmount() As String
            Get
                Return Me.settlementAmountField
            End Get
            Set(value As String)
                Me.settlementAmountField = value
            End Set
        End Property

        Public Property DCCConversionRate() As String
            Get
                Return Me.dCCConversionRateField
            End Get
            Set(value As String)
                Me.dCCConversionRateField = value
            End Set
        End Property

        Public Property SettlementCurrency() As String
            Get
                Return Me.settlementCurrencyField
            End Get
            Set(value As String)
                Me.settlementCurrencyField = value
            End Set
        End Property

        Public Property TransStatus() As String
            Get
                Return Me.transStatusField
            End Get
            Set(value As String)
                Me.transStatusField = value
            End Set
        End Property

        Public Property ResultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set(value As String)
                Me.resultCodeField = value
            End Set
        End Property

        Public Property CCName() As String
            Get
                Return Me.cCNameField
            End Get
            Set(value As String)
                Me.cCNameField = value
            End Set
        End Property

        Public Property CardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set(value As String)
                Me.cardTypeField = value
            End Set
        End Property

        Public Property Discount() As String
            Get
                Return Me.discountField
            End Get
            Set(value As String)
                Me.discountField = value
            End Set
        End Property

        Public Property PaymentType() As String
            Get
                Return Me.paymentTypeField
            End Get
            Set(value As String)
                Me.paymentTypeField = value
            End Set
        End Property

        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set(value As String)
                Me.signatureField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is "Tokenid" with a lower-case "id". Casing has to match the reply
        ''' exactly for the value to bind.
        ''' </summary>
        Public Property Tokenid() As String
            Get
                Return Me.tokenidField
            End Get
            Set(value As String)
                Me.tokenidField = value
            End Set
        End Property

        Public Property BindCardErrDesc() As String
            Get
                Return Me.bindCardErrDescField
            End Get
            Set(value As String)
                Me.bindCardErrDescField = value
            End Set
        End Property

        Public Property CardCategory() As String
            Get
                Return Me.cardCategoryField
            End Get
            Set(value As String)
                Me.cardCategoryField = value
            End Set
        End Property

        ''' <summary>
        ''' Upper-case X here, while both refund classes use xField1. Code copied between these
        ''' classes must keep each spelling as it stands.
        ''' </summary>
        Public Property Xfield1() As String
            Get
                Return Me.xfield1Field
            End Get
            Set(value As String)
                Me.xfield1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Only this class has a second extra field. The refund classes carry a single xField1 and
        ''' nothing corresponding to Xfield2.
        ''' </summary>
        Public Property Xfield2() As String
            Get
                Return Me.xfield2Field
            End Get
            Set(value As String)
                Me.xfield2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same six fields as the RefundTransaction item type, but a separate class bound to the single
    ''' RefundTranx element. A change to one class does not carry over to the other.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com/epayment/webservice")> _
    Public Class TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTranx

        ''' <summary>
        ''' These fields default to Nothing, like those of the result class. A RefundTranx element
        ''' carrying only some child elements leaves the others Nothing.
        ''' </summary>
        Private statusField As String

        Private descriptionField As String

        Private amountField As String

        Private refundTypeField As String

        Private xField1Field As String

        Private createDateField As String

        ''' <summary>
        ''' Reads the Status element inside RefundTranx only. It is separate from the result class's
        ''' Status, which comes from a different parent element.
        ''' </summary>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' A refund amount kept as text, handled like Amount on the result class. To total several
        ''' refunds, check each value for Nothing and parse it first.
        ''' </summary>
        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(value As String)
                Me.amountField = value
            End Set
        End Property

        Public Property RefundType() As String
            Get
                Return Me.refundTypeField
            End Get
            Set(value As String)
                Me.refundTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Lower-case x here, unlike Xfield1 on the result class. The element name follows the
        ''' property name exactly.
        ''' </summary>
        Public Property xField1() As String
            Get
                Return Me.xField1Field
            End Get
            Set(value As String)
                Me.xField1Field = value
            End Set
        End Property

        ''' <summary>
        ''' CreateDate stays text, so no ordering of refund entries by date happens here. Items keep
        ''' the order in which they appeared in the reply.
        ''' </summary>
        Public Property CreateDate() As String
            Get
                Return Me.createDateField
            End Get
            Set(value As String)
                Me.createDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of the Refund array. Each RefundTransaction element becomes one instance.
    ''' </summary>
    <XmlTypeAttribute(AnonymousType:=True, Namespace:="https://www.mobile88.com/epayment/webservice")> _
    Public Class TxDetailsInquiryCardInfoResponseTxDetailsInquiryCardInfoResultRefundTransaction

        ''' <summary>
        ''' One instance per RefundTransaction child. Fields stay Nothing for any child element that
        ''' a given entry lacks.
        ''' </summary>
        Private statusField As String

        Private descriptionField As String

        Private amountField As String

        Private refundTypeField As String

        Private xField1Field As String

        Private createDateField As String

        ''' <summary>
        ''' Property names must stay identical to those on RefundTranx, so that both classes read
        ''' the same child element names from their respective parent elements.
        ''' </summary>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(value As String)
                Me.amountField = value
            End Set
        End Property

        Public Property RefundType() As String
            Get
                Return Me.refundTypeField
            End Get
            Set(value As String)
                Me.refundTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Lower-case x, as on RefundTranx. Both refund classes read an element named xField1,
        ''' while the result class reads Xfield1.
        ''' </summary>
        Public Property xField1() As String
            Get
                Return Me.xField1Field
            End Get
            Set(value As String)
                Me.xField1Field = value
            End Set
        End Property

        Public Property CreateDate() As String
            Get
                Return Me.createDateField
            End Get
            Set(value As String)
                Me.createDateField = value
            End Set
        End Property
    End Class

End Class
