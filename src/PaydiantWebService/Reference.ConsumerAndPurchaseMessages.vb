' Describes the XML bodies exchanged with a point-of-sale gateway service. These are a
' token-refresh reply, a consumer-information request and reply, a transaction-and-confirmation
' request and reply, a purchase-ticket update request and reply, and a void-by-tender-id request.
' Each class is a plain data holder whose properties read and write a private backing field with
' no checks, so XmlSerializer alone decides the wire form from the attributes on each property.
' Most members become attributes of a single element in the gateway namespace, while arrays and
' the nested merchant data become child elements. Optional numbers, dates and enums are paired
' with an XmlIgnore'd Specified flag, which gates writing and records presence on reading.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    ''' <summary>
    ''' Reply to a checkout-token refresh, holding the token before and after the refresh beside the
    ''' status trio and the merchant, store and terminal identifiers. The XmlType attribute marks
    ''' the type as anonymous in the schema and places it in the gateway namespace, so an element in
    ''' another namespace will not bind to this class. Serializable lets formatters that copy
    ''' private fields persist every backing field, and DebuggerStepThrough makes the debugger step
    ''' over these one-line accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class refreshCheckoutTokenResponse
        
        Private merchantIdField As String
        
        Private newCheckoutTokenField As String
        
        Private oldCheckoutTokenField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Unlike the optional numbers elsewhere in this namespace, this Integer has no Specified
        ''' partner. It is written on every serialization, and a reply that leaves the attribute out
        ''' reads back as 0, which cannot be told apart from a real code of 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Enum-typed value with no Specified flag: it is always written, and a missing attribute
        ''' leaves the enum's zero-valued member in place.
        ''' </summary>
        Private tokenUsageTypeField As TokenUsageType
        
        ''' <summary>
        ''' String attributes are omitted from the XML when the property is Nothing, and come back
        ''' as Nothing when the attribute is absent. An attribute that is present but empty yields
        ''' an empty string instead, so callers that test only for Nothing will treat the two cases
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class checks that the old and new tokens differ or that either is set; a
        ''' reply lacking either attribute just leaves that property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property newCheckoutToken() As String
            Get
                Return Me.newCheckoutTokenField
            End Get
            Set
                Me.newCheckoutTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property oldCheckoutToken() As String
            Get
                Return Me.oldCheckoutTokenField
            End Get
            Set
                Me.oldCheckoutTokenField = value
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
        ''' Read this together with status and statusDetails. With no Specified flag, a freshly
        ''' constructed instance already reports statusCode 0 before any reply has been read into
        ''' it.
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
        
        ''' <summary>
        ''' On reading, the attribute text must match a TokenUsageType member's XML name exactly,
        ''' including case, or XmlSerializer stops with an InvalidOperationException. Renaming an
        ''' enum member therefore changes the accepted wire text unless the member carries its own
        ''' XmlEnum name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tokenUsageType() As TokenUsageType
            Get
                Return Me.tokenUsageTypeField
            End Get
            Set
                Me.tokenUsageTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for a consumer's profile tied to a checkout token, with the merchant key and both
    ''' transaction references sent as attributes. Only retrieveLoyaltyInfo is a value type here, so
    ''' it is the one member always present in the serialized element; every string left as Nothing
    ''' is dropped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveConsumerInformationRequest
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Defaults to False, so unless a caller sets it, the request always carries
        ''' retrieveLoyaltyInfo="false" rather than leaving the attribute out.
        ''' </summary>
        Private retrieveLoyaltyInfoField As Boolean
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' The class stores whatever token text it is given, including Nothing, which removes the
        ''' attribute from the request entirely.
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
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean attributes are written in XML Schema form as lowercase true or false; on
        ''' reading, the values 1 and 0 are accepted as well.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property retrieveLoyaltyInfo() As Boolean
            Get
                Return Me.retrieveLoyaltyInfoField
            End Get
            Set
                Me.retrieveLoyaltyInfoField = value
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
    ''' Reply to the consumer-information request. It carries the same token, merchant, store,
    ''' terminal, reference and loyalty-flag attributes as the request and adds profile data,
    ''' loyalty card details, four custom fields and the status trio. Among the value types only
    ''' dateOfBirth is optional, guarded by dateOfBirthSpecified; statusCode and retrieveLoyaltyInfo
    ''' fall back to 0 and False when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveConsumerInformationResponse
        
        Private checkoutTokenField As String
        
        Private customFieldFourField As String
        
        Private customFieldOneField As String
        
        Private customFieldThreeField As String
        
        Private customFieldTwoField As String
        
        ''' <summary>
        ''' Only meaningful when dateOfBirthFieldSpecified is True. Otherwise it stays at Date's
        ''' default value, which the reply did not supply.
        ''' </summary>
        Private dateOfBirthField As Date
        
        ''' <summary>
        ''' Backing flag for dateOfBirthSpecified. It is part of the private state that Serializable
        ''' formatters copy, so a copied object still knows whether a date was received.
        ''' </summary>
        Private dateOfBirthFieldSpecified As Boolean
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private loyaltyCardNumberField As String
        
        Private loyaltyCardTypeField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        Private retrieveLoyaltyInfoField As Boolean
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private zipCodeField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four custom fields are opaque strings with no meaning assigned in this class. Their
        ''' declaration order (four, one, three, two) has no effect, because the order of XML
        ''' attributes is not significant.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customFieldFour() As String
            Get
                Return Me.customFieldFourField
            End Get
            Set
                Me.customFieldFourField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customFieldOne() As String
            Get
                Return Me.customFieldOneField
            End Get
            Set
                Me.customFieldOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customFieldThree() As String
            Get
                Return Me.customFieldThreeField
            End Get
            Set
                Me.customFieldThreeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customFieldTwo() As String
            Get
                Return Me.customFieldTwoField
            End Get
            Set
                Me.customFieldTwoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written as xs:dateTime text by XmlSerializer. When serializing, this value is
        ''' skipped entirely unless dateOfBirthSpecified is True, so setting only this property
        ''' sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property dateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire, while XmlSerializer's Specified naming
        ''' rule links it to dateOfBirth and sets it True when the reply contains that attribute.
        ''' Example: a reply without dateOfBirth leaves this False, and dateOfBirth still holds its
        ''' default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateOfBirthSpecified() As Boolean
            Get
                Return Me.dateOfBirthFieldSpecified
            End Get
            Set
                Me.dateOfBirthFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Loyalty details arrive as two strings. The card number is not parsed or checked against
        ''' loyaltyCardType here, so leading zeros and any formatting in the reply are preserved as
        ''' sent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyCardNumber() As String
            Get
                Return Me.loyaltyCardNumberField
            End Get
            Set
                Me.loyaltyCardNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyCardType() As String
            Get
                Return Me.loyaltyCardTypeField
            End Get
            Set
                Me.loyaltyCardTypeField = value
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
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property retrieveLoyaltyInfo() As Boolean
            Get
                Return Me.retrieveLoyaltyInfoField
            End Get
            Set
                Me.retrieveLoyaltyInfoField = value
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
        ''' A statusCode attribute that is non-numeric or outside the Int32 range makes
        ''' deserialization of the whole reply fail, rather than leaving this field unset.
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
        
        ''' <summary>
        ''' Kept as a string, so postal codes with leading zeros or letters survive unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that submits a purchase: line items and special discount categories as repeated
    ''' child elements, a transaction amount and optional discounted price, cashier and table
    ''' details, and an optional transaction subtype with a free-text description. It has the same
    ''' members as updatePurchaseTicketRequest except for one reference id there. The two classes
    ''' have no common base, so a member meant for both must be added to each by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processTransactionAndConfirmationRequest
        
        ''' <summary>
        ''' Array field that is Nothing by default; in that state no lineItem elements are written
        ''' at all.
        ''' </summary>
        Private lineItemField() As lineItem
        
        Private specialDiscountCategoryField() As specialDiscountCategory
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private checkoutTokenField As String
        
        Private discountedPriceField As Double
        
        ''' <summary>
        ''' Backing for discountedPriceSpecified. It stays False until set, so a discountedPrice
        ''' assigned without it is silently dropped from the request.
        ''' </summary>
        Private discountedPriceFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private tableNumberField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Amount with no Specified flag: it is always serialized, so a request where it was never
        ''' set sends transactionAmount="0".
        ''' </summary>
        Private transactionAmountField As Double
        
        Private otherTransactionTypeDescriptionField As String
        
        Private transactionSubTypeField As TransactionSubType
        
        ''' <summary>
        ''' Backing for transactionSubTypeSpecified; until it is True, the transactionSubType
        ''' attribute is omitted even if a value was assigned.
        ''' </summary>
        Private transactionSubTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement with an explicit name writes each array entry as its own lineItem element
        ''' directly under the request, with no wrapping list element. These come before the
        ''' specialDiscountCategory elements because XmlSerializer follows declaration order.
        ''' Example: an array of three items yields three sibling lineItem elements.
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
        ''' Same flat layout as lineItem: each category is a sibling specialDiscountCategory
        ''' element. Moving this property above lineItem would change the element order in the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("specialDiscountCategory")>  _
        Public Property specialDiscountCategory() As specialDiscountCategory()
            Get
                Return Me.specialDiscountCategoryField
            End Get
            Set
                Me.specialDiscountCategoryField = value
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
        
        ''' <summary>
        ''' Double values are formatted through XmlConvert as round-trip text. For example, 17.5
        ''' becomes "17.5", and 19.99 is written as "19.99" even though the stored binary value is
        ''' only an approximation.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountedPrice() As Double
            Get
                Return Me.discountedPriceField
            End Get
            Set
                Me.discountedPriceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside discountedPrice. Example: discountedPrice = 17.5 with this
        ''' False produces no discountedPrice attribute; with it True, the element gains
        ''' discountedPrice="17.5".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountedPriceSpecified() As Boolean
            Get
                Return Me.discountedPriceFieldSpecified
            End Get
            Set
                Me.discountedPriceFieldSpecified = value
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
        
        ''' <summary>
        ''' Written on every request, even when zero. Because the type is Double, sums are binary
        ''' approximations: adding 0.1 and 0.2 gives 0.30000000000000004, and that full text is what
        ''' goes on the wire.
        ''' </summary>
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
        ''' Free-text companion to the subtype. It is a plain string attribute and is sent whenever
        ''' it is not Nothing, regardless of transactionSubTypeSpecified.
        ''' </summary>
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
        ''' Written as the TransactionSubType member's XML name, but only when
        ''' transactionSubTypeSpecified is True. If never assigned, it holds the enum's zero member.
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
        ''' Presence flag for transactionSubType, kept off the wire by XmlIgnore. Example: if
        ''' transactionSubType is assigned but this is left False, the request goes out with no
        ''' subtype attribute.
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
    ''' Reply to the transaction-and-confirmation request. It carries redeemed offers, card type,
    ''' paid, transaction and tip amounts, a numeric and text payment status, an external payment
    ''' status pair and the status trio. Four value members are optional (paidAmount,
    ''' paymentStatusCode, transactionAmount and tipAmount), so check each Specified flag before
    ''' using the number; statusCode is the only value member with no flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processTransactionAndConfirmationResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no RedeemedOffers element, so callers must test for
        ''' Nothing before iterating.
        ''' </summary>
        Private redeemedOffersField() As Offer
        
        Private cardTypeField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paidAmountField As Double
        
        Private paidAmountFieldSpecified As Boolean
        
        Private paydiantTransactionRefIdField As String
        
        Private paymentStatusField As String
        
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' Set by the serializer when paymentStatusCode is present. Without it,
        ''' paymentStatusCodeField keeps 0, so a payment code of 0 is real only when this is True.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' Unlike paymentStatusCode, the external code is kept as text, so any value the reply
        ''' sends, numeric or not, is accepted without a parse failure.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private transactionAmountField As Double
        
        Private transactionAmountFieldSpecified As Boolean
        
        Private tipAmountField As Double
        
        Private tipAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlArrayItem puts the offers inside one RedeemedOffers wrapper element, each as a child
        ''' named by the Offer type's XML name. IsNullable False means Nothing entries are skipped
        ''' on writing instead of being emitted as nil elements. The wrapper name is case-sensitive
        ''' and capitalized unlike the other members, so incoming XML must use RedeemedOffers
        ''' exactly.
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
        
        ''' <summary>
        ''' Amount paid, held separately from transactionAmount and tipAmount. This class does not
        ''' relate the three, so any check that the paid amount equals amount plus tip is left to
        ''' the caller.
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
        ''' True only when the reply carried paidAmount; while False, paidAmount reads 0.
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
        
        ''' <summary>
        ''' Numeric payment code. An attribute value that is not a valid Int32 aborts
        ''' deserialization of the whole reply, unlike the string externalPaymentStatusCode.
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
        
        ''' <summary>
        ''' The text status travels with statusCode and statusDetails; nothing here checks that the
        ''' three agree.
        ''' </summary>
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
        ''' Optional here, unlike in the request, where it is always written. A reply without it
        ''' leaves 0 and transactionAmountSpecified False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionAmount() As Double
            Get
                Return Me.transactionAmountField
            End Get
            Set
                Me.transactionAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionAmountSpecified() As Boolean
            Get
                Return Me.transactionAmountFieldSpecified
            End Get
            Set
                Me.transactionAmountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The tip is reported separately from transactionAmount. XmlConvert parsing also accepts
        ''' INF, -INF and NaN, so this can hold a non-finite value if the reply sends one.
        ''' </summary>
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
        ''' Guards tipAmount. A reply with no tip attribute leaves this False and tipAmount 0, the
        ''' same number a zero tip would show.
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
    End Class
    
    ''' <summary>
    ''' Request that updates a purchase ticket. Its members and their XML layout match
    ''' processTransactionAndConfirmationRequest, plus one more string reference attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class updatePurchaseTicketRequest
        
        Private lineItemField() As lineItem
        
        Private specialDiscountCategoryField() As specialDiscountCategory
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private checkoutTokenField As String
        
        Private discountedPriceField As Double
        
        Private discountedPriceFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' The one field this request has beyond the transaction request; as a string attribute, it
        ''' is dropped when Nothing.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private tableNumberField As String
        
        Private terminalIdField As String
        
        Private transactionAmountField As Double
        
        Private otherTransactionTypeDescriptionField As String
        
        Private transactionSubTypeField As TransactionSubType
        
        Private transactionSubTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flat repeated lineItem elements with no wrapper, emitted before the
        ''' specialDiscountCategory elements exactly as in the transaction request, so code that
        ''' builds both requests can fill the arrays the same way.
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
        
        <System.Xml.Serialization.XmlElementAttribute("specialDiscountCategory")>  _
        Public Property specialDiscountCategory() As specialDiscountCategory()
            Get
                Return Me.specialDiscountCategoryField
            End Get
            Set
                Me.specialDiscountCategoryField = value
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
        
        ''' <summary>
        ''' Sent only when discountedPriceSpecified is True, the same gating as the transaction
        ''' request's discountedPrice.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property discountedPrice() As Double
            Get
                Return Me.discountedPriceField
            End Get
            Set
                Me.discountedPriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discountedPriceSpecified() As Boolean
            Get
                Return Me.discountedPriceFieldSpecified
            End Get
            Set
                Me.discountedPriceFieldSpecified = value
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
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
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
        
        ''' <summary>
        ''' No Specified partner: every update request carries transactionAmount, which is "0" when
        ''' unset.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionAmount() As Double
            Get
                Return Me.transactionAmountField
            End Get
            Set
                Me.transactionAmountField = value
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
        ''' Must be True for transactionSubType to be written; XmlIgnore keeps the flag itself out
        ''' of the XML.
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
    ''' Reply to a ticket update, holding only identifiers and the status trio. statusCode is the
    ''' sole value member and reads 0 when its attribute is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class updatePurchaseTicketResponse
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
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
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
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
    ''' Request to void by tender id. It sends a merchant tender id and a second tender id alongside
    ''' the merchant, store, terminal, token and reference attributes, plus a nested
    ''' merchantTransactionData element. Every member is a reference type, so nothing is written for
    ''' a member left Nothing, and there are no Specified flags to manage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class voidTransactionByTenderIdRequest
        
        ''' <summary>
        ''' The only member here with no XmlAttribute marker, so it serializes as a child element
        ''' rather than an attribute.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private merchantTenderIdField As String
        
        Private paydiantTenderIdField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' With no XML attribute of its own, this is written as a child element named
        ''' merchantTransactionData in the gateway namespace, and XmlSerializer recurses into
        ''' MerchantTransactionData's own members. Nothing omits the element.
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
        ''' Two tender identifiers are carried side by side; this class neither requires either one
        ''' nor relates them to each other.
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
        
        ''' <summary>
        ''' Declared last, after terminalId, but attribute order does not affect the XML's meaning;
        ''' like the other strings, it is omitted when Nothing.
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
