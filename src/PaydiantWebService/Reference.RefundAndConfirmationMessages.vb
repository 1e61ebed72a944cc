' Defines plain data classes that XmlSerializer maps to and from the XML messages the class names
' describe: voiding a tender, processing a refund with confirmation, releasing a checkout token,
' retrieving transaction confirmations and cancelling a transaction. Each class holds only private
' backing fields behind get/set properties and carries no logic, so the serialization attributes
' alone decide the wire shape. Most scalars become XML attributes named exactly like their
' properties, while arrays and the transaction-data member become child elements. Requests and
' responses share merchant, store location and terminal ids, and responses add a status text, an
' integer code and details. Some optional numbers travel with a companion Boolean flag that the
' serializer reads and writes together with the value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    ''' <summary>
    ''' Holds the reply to a void-by-tender call: one child element for transaction data plus flat
    ''' attributes for ids and both kinds of status. AnonymousType marks the class as an inline,
    ''' unnamed complex type in the schema. Namespace places its child elements in the gateway
    ''' namespace given in the attribute, while its XML attributes stay unqualified.
    ''' SerializableAttribute also allows runtime binary serialization of the private fields, so
    ''' renaming a field changes that format even when the XML does not change. DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class voidTransactionByTenderIdResponse
        Inherits Object
        
        ''' <summary>
        ''' Backs the only member of this class that is serialized as a child element rather than an
        ''' attribute, because its property has no XmlAttribute marking.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private merchantTenderIdField As String
        
        Private paydiantTenderIdField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' A plain Integer with no companion flag, so the serializer always writes it, and reading
        ''' a reply that omits it leaves 0, which cannot be told apart from a real code of 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Paired with the flag below, so a missing paymentStatusCode can be told apart from a code
        ''' of 0, which statusCode above cannot do.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' The serializer matches this flag through the property named paymentStatusCodeSpecified,
        ''' not through this field name, so only the property name must stay in step with
        ''' paymentStatusCode.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' Held as text, unlike the Integer paymentStatusCode, so any attribute value is accepted
        ''' on read and nothing is parsed as a number.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Without an XmlAttribute or XmlElement marking, the serializer writes this as a child
        ''' element named merchantTransactionData in the class namespace. A Nothing value is left
        ''' out on write, and a reply without the element leaves the property Nothing, so callers
        ''' must check it before use.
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
        ''' Attribute names come from the property names with no override, so renaming this or any
        ''' sibling property changes the XML it reads and writes. A Nothing string is omitted on
        ''' write, and an absent attribute reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTenderId() As String
            Get
                Return Me.merchantTenderIdField
            End Get
            Set
                Me.merchantTenderIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTenderId() As String
            Get
                Return Me.paydiantTenderIdField
            End Get
            Set
                Me.paydiantTenderIdField = value
            End Set
        End Property
        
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
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value-type attributes without a Specified companion are always emitted. An unset code
        ''' goes out as statusCode="0". Text that is not an integer makes Deserialize throw an
        ''' InvalidOperationException that wraps the parse error.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when paymentStatusCodeSpecified is True. For example, setting this to 3
        ''' while the flag stays False writes no attribute, while reading paymentStatusCode="3" sets
        ''' this to 3 and the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatusCode() As Integer
            Get
                Return Me.paymentStatusCodeField
            End Get
            Set
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; the serializer still consults it by name
        ''' to decide whether paymentStatusCode is written and sets it when that attribute is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                Return Me.paymentStatusCodeFieldSpecified
            End Get
            Set
                Me.paymentStatusCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatus() As String
            Get
                Return Me.externalPaymentStatusField
            End Get
            Set
                Me.externalPaymentStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatusCode() As String
            Get
                Return Me.externalPaymentStatusCodeField
            End Get
            Set
                Me.externalPaymentStatusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a refund request: repeated line items and a wrapped list of offers as child
    ''' elements, then credentials, cashier and table details, references to the earlier sale, and
    ''' the amount as attributes. It has no Specified flags, so every value-type member, the amount
    ''' and refundAllOffers, is always written, even when left at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processRefundAndConfirmationRequest
        Inherits Object
        
        ''' <summary>
        ''' Each entry becomes its own sibling element directly inside the request, with no wrapper
        ''' element, as set by the XmlElement marking on the property.
        ''' </summary>
        Private lineItemField() As lineItem
        
        ''' <summary>
        ''' Unlike lineItemField, this array is written inside a wrapper element, following the
        ''' XmlArrayItem marking on its property.
        ''' </summary>
        Private refundOffersField() As Offer
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Serialized as an ordinary attribute beside merchantId, in the same way as every other
        ''' string here. The same attribute name appears on the release, retrieve and cancel
        ''' requests.
        ''' </summary>
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' This and the next two fields each hold a different reference to the earlier transaction.
        ''' All three are optional strings and are omitted when Nothing, and nothing in this class
        ''' requires any one of them to be set.
        ''' </summary>
        Private originalMerchantTransactionRefIdField As String
        
        Private originalPaydiantReferenceIdField As String
        
        Private originalReceiptIdField As String
        
        ''' <summary>
        ''' A Double with no Specified flag, so the request always carries refundAmount, and an
        ''' unset value goes out as 0.
        ''' </summary>
        Private refundAmountField As Double
        
        Private storeLocationIdField As String
        
        Private tableNumberField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Always written as "true" or "false", since Boolean has no Specified companion here; on
        ''' read the serializer also accepts "1" and "0".
        ''' </summary>
        Private refundAllOffersField As Boolean
        
        ''' <summary>
        ''' XmlElement with a fixed name flattens the array: three entries produce three consecutive
        ''' lineItem elements, and Nothing or an empty array writes none. A request read with no
        ''' lineItem elements may leave this Nothing rather than empty, so guard before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lineItem")>  _
        Public Property lineItem() As lineItem()
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Produces a RefundOffers wrapper element holding one child per entry, named after Offer's
        ''' XML type name. IsNullable:=false means no xsi:nil markup is written for Nothing entries.
        ''' The wrapper name keeps the property's capital R, and XML names are case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property RefundOffers() As Offer()
            Get
                Return Me.refundOffersField
            End Get
            Set
                Me.refundOffersField = value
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
        ''' Written through the XML double format, which round-trips the value exactly. For example,
        ''' 12.5 becomes "12.5", but an amount computed as 0.1 + 0.2 becomes "0.30000000000000004",
        ''' so round to the currency's precision before assigning.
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
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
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
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent whether or not RefundOffers is filled; nothing in this class ties the flag to the
        ''' array.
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
    ''' Holds the refund reply: echoed ids and original references, the gateway and external payment
    ''' statuses, and the refunded amount. Two value members, paymentStatusCode and refundAmount,
    ''' have Specified flags and so can be absent, while statusCode is always present and defaults
    ''' to 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processRefundAndConfirmationResponse
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private originalMerchantTransactionRefIdField As String
        
        Private originalPaydiantReferenceIdField As String
        
        Private originalReceiptIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        Private paymentStatusField As String
        
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' The serializer reaches this flag through the paymentStatusCodeSpecified property, which
        ''' it sets to True when the reply carries the attribute.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        Private externalPaymentStatusCodeField As String
        
        ''' <summary>
        ''' Optional through the flag below, unlike the request's refundAmount, which is always
        ''' sent.
        ''' </summary>
        Private refundAmountField As Double
        
        ''' <summary>
        ''' False after reading a reply with no refundAmount attribute, in which case refundAmount
        ''' stays 0. Test this flag before treating 0 as an amount that was actually refunded.
        ''' </summary>
        Private refundAmountFieldSpecified As Boolean
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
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
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatusCode() As Integer
            Get
                Return Me.paymentStatusCodeField
            End Get
            Set
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same name-based pairing as in the void reply: hidden from the XML itself, and True
        ''' only when paymentStatusCode is to be written or was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                Return Me.paymentStatusCodeFieldSpecified
            End Get
            Set
                Me.paymentStatusCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatus() As String
            Get
                Return Me.externalPaymentStatusField
            End Get
            Set
                Me.externalPaymentStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a string while paymentStatusCode is an Integer, so the two codes cannot be
        ''' compared numerically without parsing this one first.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatusCode() As String
            Get
                Return Me.externalPaymentStatusCodeField
            End Get
            Set
                Me.externalPaymentStatusCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when refundAmountSpecified is True. Reading refundAmount="7.25" sets this
        ''' to 7.25 and the flag to True.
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
        
        ''' <summary>
        ''' Setting refundAmount alone does not make it appear in the output; this flag must also be
        ''' set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property refundAmountSpecified() As Boolean
            Get
                Return Me.refundAmountFieldSpecified
            End Get
            Set
                Me.refundAmountFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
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
    ''' A small request with only five string attributes: token, merchant id and key, store location
    ''' and terminal. Any of them left Nothing is omitted from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class releaseCheckoutTokenRequest
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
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
    ''' The reply to the token release echoes the token and location ids and adds the status text,
    ''' code and details shared by the other replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class releaseCheckoutTokenResponse
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Always present after reading, with 0 when the reply omits the attribute, because there
        ''' is no Specified companion.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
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
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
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
    ''' Asks for confirmations of several transactions at once: each key entry becomes a repeated
    ''' child element, and the credentials and location travel as attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveTransactionConfirmationsRequest
        Inherits Object
        
        ''' <summary>
        ''' Each entry becomes its own transactionKeyInformation element; the array length sets how
        ''' many are sent.
        ''' </summary>
        Private transactionKeyInformationField() As transactionKeyInformation
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Flattened with no wrapper: two entries write two sibling transactionKeyInformation
        ''' elements, and Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("transactionKeyInformation")>  _
        Public Property transactionKeyInformation() As transactionKeyInformation()
            Get
                Return Me.transactionKeyInformationField
            End Get
            Set
                Me.transactionKeyInformationField = value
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
    ''' One lookup key inside the retrieve request: three optional string attributes naming the
    ''' transaction by token, merchant reference or gateway reference. A Nothing value is dropped,
    ''' so an entry can carry any subset of the three, and this class does not check that any is
    ''' present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class transactionKeyInformation
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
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
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply to the retrieve request: a flat list of per-transaction confirmation records plus
    ''' the reply-level status and echoed ids.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveTransactionConfirmationsResponse
        Inherits Object
        
        ''' <summary>
        ''' Read from repeated purchaseTransactionConfirmationInformation elements. Nothing in this
        ''' class links each record back to a particular key entry of the request, apart from the
        ''' ids the record itself carries.
        ''' </summary>
        Private purchaseTransactionConfirmationInformationField() As purchaseTransactionConfirmationInformation
        
        Private merchantIdField As String
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Flattened like the request's key array. A reply with no records may leave this Nothing
        ''' instead of an empty array, so check before indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("purchaseTransactionConfirmationInformation")>  _
        Public Property purchaseTransactionConfirmationInformation() As purchaseTransactionConfirmationInformation()
            Get
                Return Me.purchaseTransactionConfirmationInformationField
            End Get
            Set
                Me.purchaseTransactionConfirmationInformationField = value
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
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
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
    ''' One confirmation record: the redeemed offers as a wrapped child list, then ids, card type,
    ''' status fields and amounts as attributes. Four value members, paidAmount, paymentStatusCode,
    ''' tipAmount and transactionAmount, each pair with a Specified flag, so any of them may be
    ''' missing. statusCode has no flag and reads as 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class purchaseTransactionConfirmationInformation
        Inherits Object
        
        ''' <summary>
        ''' Serialized inside a RedeemedOffers wrapper element rather than as flat siblings, as set
        ''' by the XmlArrayItem marking on its property.
        ''' </summary>
        Private redeemedOffersField() As Offer
        
        Private cardTypeField As String
        
        Private checkoutTokenField As String
        
        Private externalPaymentStatusField As String
        
        Private externalPaymentStatusCodeField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' Meaningful only when paidAmountFieldSpecified is True; otherwise it stays at the Double
        ''' default of 0.
        ''' </summary>
        Private paidAmountField As Double
        
        Private paidAmountFieldSpecified As Boolean
        
        Private paydiantTransactionRefIdField As String
        
        Private paymentStatusField As String
        
        Private paymentStatusCodeField As Integer
        
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        ''' <summary>
        ''' Optional in the same way as paidAmount. No member of this class sums or checks it
        ''' against transactionAmount or paidAmount.
        ''' </summary>
        Private tipAmountField As Double
        
        Private tipAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last of the four optional value members, paired with the flag that follows it.
        ''' </summary>
        Private transactionAmountField As Double
        
        Private transactionAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The wrapper element is named RedeemedOffers with a capital R, and each Offer entry is a
        ''' child inside it. IsNullable:=false keeps xsi:nil markup off Nothing entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property RedeemedOffers() As Offer()
            Get
                Return Me.redeemedOffersField
            End Get
            Set
                Me.redeemedOffersField = value
            End Set
        End Property
        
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
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatus() As String
            Get
                Return Me.externalPaymentStatusField
            End Get
            Set
                Me.externalPaymentStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatusCode() As String
            Get
                Return Me.externalPaymentStatusCodeField
            End Get
            Set
                Me.externalPaymentStatusCodeField = value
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
        
        ''' <summary>
        ''' For example, a record carrying paidAmount="20.5" reads back as 20.5 with
        ''' paidAmountSpecified True, while one without it gives 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paidAmount() As Double
            Get
                Return Me.paidAmountField
            End Get
            Set
                Me.paidAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the XML by XmlIgnore, but paired by name with paidAmount: it decides whether
        ''' paidAmount is written and is set when paidAmount is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paidAmountSpecified() As Boolean
            Get
                Return Me.paidAmountFieldSpecified
            End Get
            Set
                Me.paidAmountFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatusCode() As Integer
            Get
                Return Me.paymentStatusCodeField
            End Get
            Set
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                Return Me.paymentStatusCodeFieldSpecified
            End Get
            Set
                Me.paymentStatusCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tipAmount() As Double
            Get
                Return Me.tipAmountField
            End Get
            Set
                Me.tipAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same pairing for tipAmount: when False, tipAmount is not written, and after reading
        ''' it shows whether the record had a tip attribute at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipAmountSpecified() As Boolean
            Get
                Return Me.tipAmountFieldSpecified
            End Get
            Set
                Me.tipAmountFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionAmount() As Double
            Get
                Return Me.transactionAmountField
            End Get
            Set
                Me.transactionAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same pairing for transactionAmount. Check it before comparing transactionAmount with
        ''' paidAmount, since an absent value reads as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionAmountSpecified() As Boolean
            Get
                Return Me.transactionAmountFieldSpecified
            End Get
            Set
                Me.transactionAmountFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Asks to cancel a transaction, identified by token and by either or both reference ids,
    ''' together with the merchant credentials and location. Every member is a string, so each one
    ''' left Nothing is simply omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class cancelTransactionRequest
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The cancel reply echoes the identifying ids and adds the shared status triple. Like the
    ''' other replies, its only value-type member, statusCode, has no Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class cancelTransactionResponse
        Inherits Object
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Reads as 0 both when the reply says 0 and when it leaves the attribute out; statusCode
        ''' alone cannot tell the two apart.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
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
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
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
        
        ''' <summary>
        ''' The last attribute of the cancel reply. Like every property here, its XML name is the
        ''' property name, so renaming it changes what the serializer reads.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
    End Class
    
End Namespace
