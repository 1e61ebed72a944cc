' Defines the XML data shapes exchanged with a point-of-sale payment gateway: a refund-receipt
' request, purchase and refund tickets, payment charges, tenders, offers and rule specifications,
' all mapped by XmlSerializer to and from elements in one shared target namespace. The classes
' hold no logic; each property reads or writes one private backing field, and nesting comes from
' properties typed as other classes here. For example, PaymentCharge holds a PaymentInstrument,
' which holds a PaymentTender, and the two ticket classes hold lineItem arrays and
' MerchantTransactionData. Scalar properties map to XML attributes, object and array properties
' map to child elements, and each XmlIgnore'd Specified flag decides whether its optional
' value-type attribute is written at all.
Option Strict On
Option Explicit On


Namespace PaydiantWebService
    
    ''' <summary>
    ''' Request for a refund receipt, carried entirely as six string attributes on one element.
    ''' AnonymousType:=true marks the schema type as declared inline rather than as a named complex
    ''' type, so no type name of its own appears in the XML. A property left as Nothing is omitted
    ''' from the element, while an empty string is still written as an empty attribute, so the two
    ''' cases reach the receiver differently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveRefundReceiptRequest
        
        ''' <summary>
        ''' The backing fields are the only state. Each property below reads and writes exactly one
        ''' of them with no validation, trimming or conversion, so whatever the caller sets is what
        ''' gets serialized.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' XmlAttribute with no explicit name takes the XML name from the property, giving
        ''' checkoutToken="..." on the request element. Renaming any of these properties therefore
        ''' changes the name written to and expected from the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Says what a data element requires: two boolean expectation flags and a DataElementType, all
    ''' written as attributes. Neither boolean has a Specified companion, so both are written on
    ''' every serialization, and a default instance sends them as false rather than leaving them
    ''' out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class DataAccessSpecification
        
        Private expectsCheckoutTokenField As Boolean
        
        Private expectsPaydiantReferenceIdField As Boolean
        
        ''' <summary>
        ''' Typed as the DataElementType enum, so the set of legal attribute values is whatever that
        ''' enum declares, and the serializer writes the member's XML name rather than its numeric
        ''' value.
        ''' </summary>
        Private dataElementTypeField As DataElementType
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property expectsCheckoutToken() As Boolean
            Get
                Return Me.expectsCheckoutTokenField
            End Get
            Set
                Me.expectsCheckoutTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property expectsPaydiantReferenceId() As Boolean
            Get
                Return Me.expectsPaydiantReferenceIdField
            End Get
            Set
                Me.expectsPaydiantReferenceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property dataElementType() As DataElementType
            Get
                Return Me.dataElementTypeField
            End Get
            Set
                Me.dataElementTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tender applied to a payment. The instrument goes in a child element, any number of
    ''' AdditionalData entries go in repeated elements, and the tender id, amount and currency go in
    ''' attributes. amount is a Double with no Specified flag, so an instance that never sets it
    ''' still sends amount="0".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class PaymentCharge
        
        Private paymentInstrumentField As PaymentInstrument
        
        ''' <summary>
        ''' Stays Nothing until assigned. A Nothing array produces no additionalPaymentData
        ''' elements, and entries are written in array order.
        ''' </summary>
        Private additionalPaymentDataField() As AdditionalData
        
        Private merchantTenderIdField As String
        
        Private amountField As Double
        
        Private currencyCodeField As String
        
        ''' <summary>
        ''' Because it carries no XML attribute, this property becomes a child element named
        ''' paymentInstrument holding a PaymentInstrument, and it is omitted when Nothing. This is
        ''' how the charge, instrument and tender levels nest inside each other.
        ''' </summary>
        Public Property paymentInstrument() As PaymentInstrument
            Get
                Return Me.paymentInstrumentField
            End Get
            Set
                Me.paymentInstrumentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each entry is written as its own sibling
        ''' additionalPaymentData element with key and value attributes, and no wrapper element
        ''' surrounds the list. For example, two entries give two consecutive additionalPaymentData
        ''' elements directly under the charge. On read, the array is built from however many such
        ''' elements appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("additionalPaymentData")>  _
        Public Property additionalPaymentData() As AdditionalData()
            Get
                Return Me.additionalPaymentDataField
            End Get
            Set
                Me.additionalPaymentDataField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTenderId() As String
            Get
                Return Me.merchantTenderIdField
            End Get
            Set
                Me.merchantTenderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a Double attribute in invariant form, so 12.5 appears as amount="12.5"
        ''' whatever the machine culture is. currencyCode is a separate free-text attribute, and
        ''' nothing in this class links the amount to the currency or limits its sign or precision.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property currencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies the payment source behind a charge. Its PaymentTender is a child element, its
    ''' extra key/value pairs reuse AdditionalData as repeated data elements, and its URI and id are
    ''' string attributes. It sits between PaymentCharge above and PaymentTender below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class PaymentInstrument
        
        Private paymentTenderField As PaymentTender
        
        Private dataField() As AdditionalData
        
        Private paymentInstrumentUriField As String
        
        Private paymentInstrumentIdField As String
        
        ''' <summary>
        ''' Serialized as a paymentTender child element because it has no XML attribute, and left
        ''' out when Nothing.
        ''' </summary>
        Public Property paymentTender() As PaymentTender
            Get
                Return Me.paymentTenderField
            End Get
            Set
                Me.paymentTenderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each AdditionalData entry becomes its own data element directly under the instrument.
        ''' This element name differs from the additionalPaymentData name PaymentCharge uses for the
        ''' same type, so the owning property decides the name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("data")>  _
        Public Property data() As AdditionalData()
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentInstrumentUri() As String
            Get
                Return Me.paymentInstrumentUriField
            End Get
            Set
                Me.paymentInstrumentUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentInstrumentId() As String
            Get
                Return Me.paymentInstrumentIdField
            End Get
            Set
                Me.paymentInstrumentIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes the account type and network behind an instrument, each as a name/URI string pair,
    ''' plus one optional split-payment flag. splitPaymentEnabled is the only member here that uses
    ''' the Specified pattern, so it is the only attribute whose absence can be told apart from a
    ''' false value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class PaymentTender
        
        Private accountTypeNameField As String
        
        Private accountTypeUriField As String
        
        Private networkTypeNameField As String
        
        Private networkTypeUriField As String
        
        ''' <summary>
        ''' Defaults to False, but that value reaches the XML only while the matching Specified
        ''' field is True.
        ''' </summary>
        Private splitPaymentEnabledField As Boolean
        
        ''' <summary>
        ''' Presence flag for splitPaymentEnabled. It is never written as a value itself; it only
        ''' gates whether the attribute appears.
        ''' </summary>
        Private splitPaymentEnabledFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property accountTypeName() As String
            Get
                Return Me.accountTypeNameField
            End Get
            Set
                Me.accountTypeNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property accountTypeUri() As String
            Get
                Return Me.accountTypeUriField
            End Get
            Set
                Me.accountTypeUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property networkTypeName() As String
            Get
                Return Me.networkTypeNameField
            End Get
            Set
                Me.networkTypeNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property networkTypeUri() As String
            Get
                Return Me.networkTypeUriField
            End Get
            Set
                Me.networkTypeUriField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this property with splitPaymentEnabledSpecified by name. It writes
        ''' the attribute only when that flag is True, and it sets the flag to True when it reads
        ''' the attribute. Setting this property alone does not touch the flag, so
        ''' splitPaymentEnabled = True with the flag still False sends no attribute at all.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property splitPaymentEnabled() As Boolean
            Get
                Return Me.splitPaymentEnabledField
            End Get
            Set
                Me.splitPaymentEnabledField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire. The serializer finds it only through the property
        ''' name plus the Specified suffix, so renaming either property silently breaks the pairing,
        ''' and the boolean is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property splitPaymentEnabledSpecified() As Boolean
            Get
                Return Me.splitPaymentEnabledFieldSpecified
            End Get
            Set
                Me.splitPaymentEnabledFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A key/value pair of strings written as key and value attributes, under whatever element name
    ''' the owning array property gives it, either additionalPaymentData or data. Nothing here
    ''' requires keys to be unique, so duplicate keys in an array are serialized as they stand and
    ''' their meaning is left to the reader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class AdditionalData
        
        Private keyField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside the Set block, value names the setter's implicit parameter, which shadows this
        ''' property of the same name. Me.valueField = value therefore stores the incoming string
        ''' and does not call the property recursively.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a refund against an earlier sale. The refunded line items and offers are repeated
    ''' child elements, the current and original MerchantTransactionData are child elements, and
    ''' references to the original transaction and receipt plus the amounts are attributes.
    ''' refundAmount, subTotal, tax and refundAllOffers are value types without Specified flags, so
    ''' all four are written every time. The class does not relate refundAmount to the line items or
    ''' to subTotal plus tax; any such consistency rests with whoever fills it in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class RefundTicket
        
        ''' <summary>
        ''' Uses the same lineItem type as PurchaseTicket, so sold and refunded items share one
        ''' element shape.
        ''' </summary>
        Private lineItemsField() As lineItem
        
        ''' <summary>
        ''' The offers picked for refund. refundAllOffers is a separate flag, and this class does
        ''' not reconcile the flag with the contents of this array.
        ''' </summary>
        Private toBeRefundedOffersField() As Offer
        
        Private merchantTransactionDataField As MerchantTransactionData
        
        ''' <summary>
        ''' Same MerchantTransactionData shape as the field above. Because it is serialized under a
        ''' different element name, the refund's own terminal data and the original sale's data can
        ''' both travel in one ticket.
        ''' </summary>
        Private originalMerchantTransactionDataField As MerchantTransactionData
        
        Private merchantTransactionRefIdField As String
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private originalMerchantTransactionRefIdField As String
        
        Private originalPaydiantReferenceIdField As String
        
        Private originalReceiptIdField As String
        
        Private refundAmountField As Double
        
        Private subTotalField As Double
        
        Private tableNumberField As String
        
        Private terminalIdField As String
        
        Private taxField As Double
        
        Private refundAllOffersField As Boolean
        
        ''' <summary>
        ''' Flattened array: each lineItem is written as its own sibling element named lineItems,
        ''' one item per element, directly under the ticket and with no wrapper. Three items
        ''' therefore produce three consecutive lineItems elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lineItems")>  _
        Public Property lineItems() As lineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened the same way as lineItems, so each Offer appears as a separate
        ''' toBeRefundedOffers element with its own attributes and any skuItems children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("toBeRefundedOffers")>  _
        Public Property toBeRefundedOffers() As Offer()
            Get
                Return Me.toBeRefundedOffersField
            End Get
            Set
                Me.toBeRefundedOffersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no XML attribute, this property becomes a merchantTransactionData child element and
        ''' is omitted when Nothing.
        ''' </summary>
        Public Property merchantTransactionData() As MerchantTransactionData
            Get
                Return Me.merchantTransactionDataField
            End Get
            Set
                Me.merchantTransactionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a separate originalMerchantTransactionData element. The two element names
        ''' come from the property names, and that is what keeps the two records apart on the wire.
        ''' </summary>
        Public Property originalMerchantTransactionData() As MerchantTransactionData
            Get
                Return Me.originalMerchantTransactionDataField
            End Get
            Set
                Me.originalMerchantTransactionDataField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierId() As String
            Get
                Return Me.cashierIdField
            End Get
            Set
                Me.cashierIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierName() As String
            Get
                Return Me.cashierNameField
            End Get
            Set
                Me.cashierNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkNumber() As String
            Get
                Return Me.checkNumberField
            End Get
            Set
                Me.checkNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalMerchantTransactionRefId() As String
            Get
                Return Me.originalMerchantTransactionRefIdField
            End Get
            Set
                Me.originalMerchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalPaydiantReferenceId() As String
            Get
                Return Me.originalPaydiantReferenceIdField
            End Get
            Set
                Me.originalPaydiantReferenceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalReceiptId() As String
            Get
                Return Me.originalReceiptIdField
            End Get
            Set
                Me.originalReceiptIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, so a ticket built without setting it sends refundAmount="0", and a
        ''' reader cannot tell an unset amount from a zero refund.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property refundAmount() As Double
            Get
                Return Me.refundAmountField
            End Get
            Set
                Me.refundAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property subTotal() As Double
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableNumber() As String
            Get
                Return Me.tableNumberField
            End Get
            Set
                Me.tableNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written as true or false. It defaults to false when never set, so it is sent as
        ''' false rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property refundAllOffers() As Boolean
            Get
                Return Me.refundAllOffersField
            End Get
            Set
                Me.refundAllOffersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of a purchase or refund ticket, carried entirely as attributes: category code and
    ''' names, description, count, total and unit price, plus an optional transaction subtype.
    ''' itemCount is a String, so the count is sent exactly as given. Nothing here computes
    ''' totalAmount from itemCount and unitPrice; for example, itemCount "2" with unitPrice 3.5 is
    ''' sent alongside whatever totalAmount was set, whether 7 or not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class lineItem
        
        Private categoryCodeField As String
        
        Private categoryDisplayNameField As String
        
        Private categoryNameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Held as text rather than a number, so no numeric parsing or formatting happens on either
        ''' side of serialization.
        ''' </summary>
        Private itemCountField As String
        
        Private totalAmountField As Double
        
        Private unitPriceField As Double
        
        Private otherTransactionTypeDescriptionField As String
        
        ''' <summary>
        ''' Optional subtype. Its value is written only while transactionSubTypeFieldSpecified is
        ''' True.
        ''' </summary>
        Private transactionSubTypeField As TransactionSubType
        
        Private transactionSubTypeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property categoryCode() As String
            Get
                Return Me.categoryCodeField
            End Get
            Set
                Me.categoryCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property categoryDisplayName() As String
            Get
                Return Me.categoryDisplayNameField
            End Get
            Set
                Me.categoryDisplayNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property categoryName() As String
            Get
                Return Me.categoryNameField
            End Get
            Set
                Me.categoryNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property itemCount() As String
            Get
                Return Me.itemCountField
            End Get
            Set
                Me.itemCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property totalAmount() As Double
            Get
                Return Me.totalAmountField
            End Get
            Set
                Me.totalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property unitPrice() As Double
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property otherTransactionTypeDescription() As String
            Get
                Return Me.otherTransactionTypeDescriptionField
            End Get
            Set
                Me.otherTransactionTypeDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this property with transactionSubTypeSpecified by name. It writes
        ''' the attribute only when that flag is True and sets the flag when it reads the attribute,
        ''' so a default enum value with the flag False is not sent and can be told apart from one
        ''' that was sent explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionSubType() As TransactionSubType
            Get
                Return Me.transactionSubTypeField
            End Get
            Set
                Me.transactionSubTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as XML itself. It must be set True alongside transactionSubType, or the subtype
        ''' is dropped from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionSubTypeSpecified() As Boolean
            Get
                Return Me.transactionSubTypeFieldSpecified
            End Get
            Set
                Me.transactionSubTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A promotion attached to a ticket: its processing point as a child element, its SKUs as
    ''' repeated skuItems elements, identifiers and campaign references as attributes, and the
    ''' combinable and refundable flags, reward type and an optional discount amount. discountAmount
    ''' is the only member here with a Specified companion, so it is the only one that can be left
    ''' out entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class Offer
        
        Private offerProcessingPointField As OfferProcessingPoint
        
        ''' <summary>
        ''' A string array. Each SKU is serialized as the text content of its own element rather
        ''' than as an attribute.
        ''' </summary>
        Private skuItemsField() As String
        
        Private offerIdField As String
        
        Private offerUriField As String
        
        Private offerCampaignExternalIdField As String
        
        Private offerCampaignUriField As String
        
        Private offerCombinableField As Boolean
        
        Private rewardTypeField As RewardType
        
        Private discountAmountField As Double
        
        Private discountAmountFieldSpecified As Boolean
        
        Private isRefundableField As Boolean
        
        ''' <summary>
        ''' Because it has no XML attribute, this property is written as an offerProcessingPoint
        ''' child element rather than an attribute of the offer.
        ''' </summary>
        Public Property offerProcessingPoint() As OfferProcessingPoint
            Get
                Return Me.offerProcessingPointField
            End Get
            Set
                Me.offerProcessingPointField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each string becomes its own skuItems element with the SKU as text. For example, two SKUs
        ''' produce two sibling skuItems elements, and an empty or Nothing array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("skuItems")>  _
        Public Property skuItems() As String()
            Get
                Return Me.skuItemsField
            End Get
            Set
                Me.skuItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property offerId() As String
            Get
                Return Me.offerIdField
            End Get
            Set
                Me.offerIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property offerUri() As String
            Get
                Return Me.offerUriField
            End Get
            Set
                Me.offerUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property offerCampaignExternalId() As String
            Get
                Return Me.offerCampaignExternalIdField
            End Get
            Set
                Me.offerCampaignExternalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property offerCampaignUri() As String
            Get
                Return Me.offerCampaignUriField
            End Get
            Set
                Me.offerCampaignUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property offerCombinable() As Boolean
            Get
                Return Me.offerCombinableField
            End Get
            Set
                Me.offerCombinableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property rewardType() As RewardType
            Get
                Return Me.rewardTypeField
            End Get
            Set
                Me.rewardTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when discountAmountSpecified is True. discountAmount = 2.5 with the flag
        ''' False produces no attribute, while the same value with the flag True produces
        ''' discountAmount="2.5". On read, the flag shows whether the value came from the message or
        ''' is just the default 0.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer locates it purely by the name
        ''' discountAmount plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountAmountSpecified() As Boolean
            Get
                Return Me.discountAmountFieldSpecified
            End Get
            Set
                Me.discountAmountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, unlike discountAmount, so an offer that never sets it is sent as not
        ''' refundable.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property isRefundable() As Boolean
            Get
                Return Me.isRefundableField
            End Get
            Set
                Me.isRefundableField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Terminal-side record of one transaction: local date and time, a switch key, terminal and
    ''' merchant reference ids, and a free-form merchantData string, all as string attributes. Both
    ''' ticket classes use it, and RefundTicket uses it twice, once for the refund and once for the
    ''' original sale.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class MerchantTransactionData
        
        ''' <summary>
        ''' Date and time are plain strings with no parsing, so no culture or time-zone conversion
        ''' happens during serialization, and their format is whatever the caller supplies.
        ''' </summary>
        Private terminalLocalDateField As String
        
        Private terminalLocalTimeField As String
        
        Private switchKeyField As String
        
        Private terminalIdField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' Free-form text attribute with no structure imposed here. Any encoding of multiple values
        ''' into it is up to the caller and the receiver.
        ''' </summary>
        Private merchantDataField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalLocalDate() As String
            Get
                Return Me.terminalLocalDateField
            End Get
            Set
                Me.terminalLocalDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalLocalTime() As String
            Get
                Return Me.terminalLocalTimeField
            End Get
            Set
                Me.terminalLocalTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property switchKey() As String
            Get
                Return Me.switchKeyField
            End Get
            Set
                Me.switchKeyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantData() As String
            Get
                Return Me.merchantDataField
            End Get
            Set
                Me.merchantDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a sale. It carries flattened lineItems and specialDiscountCategories arrays, a
    ''' MerchantTransactionData child element, and attributes for identifiers, amounts, tip and an
    ''' optional subtype. Most amounts are Doubles written on every serialization, while
    ''' originalAmountLessTaxes and transactionSubType are optional through their Specified flags.
    ''' The class computes nothing, so amount, subTotal, taxAmount, discountAmount and
    ''' discountedAmount relate to each other only as the caller set them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class PurchaseTicket
        
        ''' <summary>
        ''' Same lineItem shape as RefundTicket's line items, written as sibling lineItems elements.
        ''' </summary>
        Private lineItemsField() As lineItem
        
        Private specialDiscountCategoriesField() As specialDiscountCategory
        
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private merchantTransactionRefIdField As String
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private tableNumberField As String
        
        Private secondaryIdentifierField As String
        
        Private discountAmountField As Double
        
        Private discountedAmountField As Double
        
        Private taxAmountField As Double
        
        Private originalAmountLessTaxesField As Double
        
        ''' <summary>
        ''' Presence flag for originalAmountLessTaxes. While it is False, that amount is left out of
        ''' the XML even if the field holds a nonzero value.
        ''' </summary>
        Private originalAmountLessTaxesFieldSpecified As Boolean
        
        Private amountField As Double
        
        Private subTotalField As Double
        
        Private terminalIdField As String
        
        Private totalTicketTipAmountField As Double
        
        Private otherTransactionTypeDescriptionField As String
        
        Private transactionSubTypeField As TransactionSubType
        
        Private transactionSubTypeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("lineItems")>  _
        Public Property lineItems() As lineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each specialDiscountCategory becomes its own sibling specialDiscountCategories element
        ''' with cardType and discountedPrice attributes, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("specialDiscountCategories")>  _
        Public Property specialDiscountCategories() As specialDiscountCategory()
            Get
                Return Me.specialDiscountCategoriesField
            End Get
            Set
                Me.specialDiscountCategoriesField = value
            End Set
        End Property
        
        Public Property merchantTransactionData() As MerchantTransactionData
            Get
                Return Me.merchantTransactionDataField
            End Get
            Set
                Me.merchantTransactionDataField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierId() As String
            Get
                Return Me.cashierIdField
            End Get
            Set
                Me.cashierIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierName() As String
            Get
                Return Me.cashierNameField
            End Get
            Set
                Me.cashierNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkNumber() As String
            Get
                Return Me.checkNumberField
            End Get
            Set
                Me.checkNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableNumber() As String
            Get
                Return Me.tableNumberField
            End Get
            Set
                Me.tableNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property secondaryIdentifier() As String
            Get
                Return Me.secondaryIdentifierField
            End Get
            Set
                Me.secondaryIdentifierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, so an unset discount is sent as discountAmount="0" rather than omitted.
        ''' discountedAmount below follows the same rule independently.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountAmount() As Double
            Get
                Return Me.discountAmountField
            End Get
            Set
                Me.discountAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountedAmount() As Double
            Get
                Return Me.discountedAmountField
            End Get
            Set
                Me.discountedAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property taxAmount() As Double
            Get
                Return Me.taxAmountField
            End Get
            Set
                Me.taxAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with originalAmountLessTaxesSpecified. For example, 40 with the flag True
        ''' is written as originalAmountLessTaxes="40", while with the flag False no attribute
        ''' appears. The flag is also set True on read when the attribute is present.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalAmountLessTaxes() As Double
            Get
                Return Me.originalAmountLessTaxesField
            End Get
            Set
                Me.originalAmountLessTaxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire. Callers must set it True themselves whenever they
        ''' set originalAmountLessTaxes and want the value sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property originalAmountLessTaxesSpecified() As Boolean
            Get
                Return Me.originalAmountLessTaxesFieldSpecified
            End Get
            Set
                Me.originalAmountLessTaxesFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property subTotal() As Double
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, so a ticket with no tip sends totalTicketTipAmount="0".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property totalTicketTipAmount() As Double
            Get
                Return Me.totalTicketTipAmountField
            End Get
            Set
                Me.totalTicketTipAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property otherTransactionTypeDescription() As String
            Get
                Return Me.otherTransactionTypeDescriptionField
            End Get
            Set
                Me.otherTransactionTypeDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ticket-level subtype, independent of any per-line subtype on lineItem. It is written
        ''' only when transactionSubTypeSpecified is True, through the same name-based pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionSubType() As TransactionSubType
            Get
                Return Me.transactionSubTypeField
            End Get
            Set
                Me.transactionSubTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionSubTypeSpecified() As Boolean
            Get
                Return Me.transactionSubTypeFieldSpecified
            End Get
            Set
                Me.transactionSubTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a card type string with a discounted price, both as attributes. A PurchaseTicket can
    ''' carry any number of these as sibling elements. discountedPrice has no Specified flag, so it
    ''' is written as 0 when never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class specialDiscountCategory
        
        Private cardTypeField As String
        
        Private discountedPriceField As Double
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountedPrice() As Double
            Get
                Return Me.discountedPriceField
            End Get
            Set
                Me.discountedPriceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one step of a transaction flow: its step number, whether it is optional, the flow
    ''' rule and transaction type enums, and whether the step expects a checkout token or a
    ''' reference id. Every member is a value type with no Specified flag, so all six attributes are
    ''' written each time. The two expects flags have the same names as those in
    ''' DataAccessSpecification, but the two classes share no code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class TransactionFlowRuleSpecification
        
        Private expectsCheckoutTokenField As Boolean
        
        Private expectsPaydiantReferenceIdField As Boolean
        
        ''' <summary>
        ''' Plain Integer with no range check. Ordering between steps is carried only by the numbers
        ''' a caller assigns, and duplicate or zero step numbers are serialized as they are.
        ''' </summary>
        Private stepNumberField As Integer
        
        ''' <summary>
        ''' Defaults to false, so a specification built without setting this flag marks its step as
        ''' required.
        ''' </summary>
        Private stepOptionalField As Boolean
        
        Private transactionFlowRuleField As TransactionFlowRule
        
        Private transactionTypeField As TransactionType
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property expectsCheckoutToken() As Boolean
            Get
                Return Me.expectsCheckoutTokenField
            End Get
            Set
                Me.expectsCheckoutTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property expectsPaydiantReferenceId() As Boolean
            Get
                Return Me.expectsPaydiantReferenceIdField
            End Get
            Set
                Me.expectsPaydiantReferenceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property stepNumber() As Integer
            Get
                Return Me.stepNumberField
            End Get
            Set
                Me.stepNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property stepOptional() As Boolean
            Get
                Return Me.stepOptionalField
            End Get
            Set
                Me.stepOptionalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionFlowRule() As TransactionFlowRule
            Get
                Return Me.transactionFlowRuleField
            End Get
            Set
                Me.transactionFlowRuleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionType() As TransactionType
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
            End Set
        End Property
    End Class
    
End Namespace
