' Defines data classes that XmlSerializer maps to and from web service XML for receipts, payment
' results, loyalty accruals and balances, customer details, data-access results and checkout-token
' refresh. Each class keeps private backing fields behind pass-through properties, and the
' attributes on each property decide whether a value becomes an XML attribute or a child element.
' The classes nest by reference: a Receipt holds arrays of PaymentResult, TransactionDetails holds
' PaymentResult and LoyaltyAccrualActivity arrays, LoyaltyPointBalance holds a LoyaltyInstrument
' and a LoyaltyProgram, and Customer holds a CustomerInformation. A value-type member paired with
' a Boolean ...Specified property is written only while that flag is True, and reading sets the
' flag when the value was present. No accessor checks or transforms its value, so every rule about
' presence, defaults and order comes from the serializer attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    ''' <summary>
    ''' Receipt gathers three flattened arrays (payments, offers, lineItems) and one nested
    ''' merchantTransactionData element with a long run of scalar identifiers, amounts and texts,
    ''' which all become attributes of the receipt element. SerializableAttribute also lets runtime
    ''' formatters copy the private fields directly, including the Specified flag.
    ''' DebuggerStepThroughAttribute makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class Receipt
        
        ''' <summary>
        ''' Stays Nothing until a caller assigns it or reading finds at least one payments element,
        ''' so any loop over it must test for Nothing first. The setter stores the caller's array
        ''' itself, so later changes to that array show through this property.
        ''' </summary>
        Private paymentsField() As PaymentResult
        
        Private offersField() As Offer
        
        ''' <summary>
        ''' Element type lineItem is lower-case, unlike the other element types here. The
        ''' XmlElementAttribute below names the XML element lineItems independently of that type
        ''' name.
        ''' </summary>
        Private lineItemsField() As lineItem
        
        ''' <summary>
        ''' Single nested object rather than an array; it is omitted from the XML when Nothing.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        ''' <summary>
        ''' String members of Receipt are written as attributes only when they are not Nothing. A
        ''' missing attribute leaves the field Nothing after reading, and an empty string is written
        ''' as an empty attribute, so code reading these must tell Nothing from "" itself.
        ''' </summary>
        Private merchantTransactionRefIdField As String
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        ''' <summary>
        ''' Has no Specified companion, so it is always written. If it is never assigned it holds
        ''' the default Date value, Date.MinValue, and that value goes out as an ordinary
        ''' xs:dateTime.
        ''' </summary>
        Private timeField As Date
        
        ''' <summary>
        ''' The three original... identifiers sit beside the current merchantTransactionRefId,
        ''' paydiant reference and receiptId as separate attributes. Nothing in this class links
        ''' them or checks them against each other.
        ''' </summary>
        Private originalMerchantTransactionRefIdField As String
        
        Private originalPaydiantTransactionReferenceIdField As String
        
        Private originalReceiptIdField As String
        
        Private paydiantTransactionReferenceIdField As String
        
        Private receiptIdField As String
        
        ''' <summary>
        ''' An enum with no Specified flag is always written using the enum's XML name for the
        ''' current value. An unassigned field holds underlying value 0, and XmlSerializer rejects
        ''' any enum value that matches no member, both when writing and when reading.
        ''' </summary>
        Private receiptTypeField As ReceiptType
        
        ''' <summary>
        ''' The Double amounts have no Specified flag, so a value never set goes out as "0" and an
        ''' absent attribute reads back as 0. The two cases cannot be told apart. Doubles hold
        ''' decimal fractions inexactly: 0.1 + 0.2 gives 0.30000000000000004, which is also the text
        ''' written. Totals built from these fields need rounding before they are compared.
        ''' </summary>
        Private savingsField As Double
        
        Private subTotalField As Double
        
        Private tableNumberField As String
        
        Private taxField As Double
        
        Private terminalIdField As String
        
        Private tipAmountField As Double
        
        Private totalAmountField As Double
        
        Private otherTransactionTypeDescriptionField As String
        
        ''' <summary>
        ''' Only emitted while transactionSubTypeFieldSpecified is True. Assigning
        ''' transactionSubType through its setter does not raise that flag, so a caller must set
        ''' both.
        ''' </summary>
        Private transactionSubTypeField As TransactionSubType
        
        ''' <summary>
        ''' Reading sets this flag to True when the transactionSubType attribute is present, so
        ''' after a round trip it tells "absent" apart from the enum's zero value.
        ''' </summary>
        Private transactionSubTypeFieldSpecified As Boolean
        
        Private additionalTextField As String
        
        Private externalSystemReceiptLinkField As String
        
        ''' <summary>
        ''' With XmlElementAttribute on an array and no XmlArrayAttribute, each PaymentResult
        ''' becomes its own payments element directly under the receipt, with no wrapper. An empty
        ''' or Nothing array writes no element. Declaration order sets element order, so payments
        ''' come before offers and lineItems.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("payments")>  _
        Public Property payments() As PaymentResult()
            Get
                Return Me.paymentsField
            End Get
            Set
                Me.paymentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Offers are flattened the same way as payments, as repeated offers elements. Reading
        ''' collects every offers element into a new array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("offers")>  _
        Public Property offers() As Offer()
            Get
                Return Me.offersField
            End Get
            Set
                Me.offersField = value
            End Set
        End Property
        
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
        ''' Has no XML attribute marker, so XmlSerializer writes it as a child element named after
        ''' the property. It follows the three array elements because it is declared after them.
        ''' </summary>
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
        
        ''' <summary>
        ''' The name time is used as it stands for the attribute. The XML attribute name must match
        ''' exactly, because matching is case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property time() As Date
            Get
                Return Me.timeField
            End Get
            Set
                Me.timeField = value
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
        Public Property originalPaydiantTransactionReferenceId() As String
            Get
                Return Me.originalPaydiantTransactionReferenceIdField
            End Get
            Set
                Me.originalPaydiantTransactionReferenceIdField = value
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
        Public Property paydiantTransactionReferenceId() As String
            Get
                Return Me.paydiantTransactionReferenceIdField
            End Get
            Set
                Me.paydiantTransactionReferenceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property receiptId() As String
            Get
                Return Me.receiptIdField
            End Get
            Set
                Me.receiptIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with receiptTypeField, which has no presence flag, unlike transactionSubType
        ''' further down.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property receiptType() As ReceiptType
            Get
                Return Me.receiptTypeField
            End Get
            Set
                Me.receiptTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Savings, subTotal, tax, tipAmount and totalAmount are independent attributes. The class
        ''' computes none of them from the others and keeps no relation between them.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savings() As Double
            Get
                Return Me.savingsField
            End Get
            Set
                Me.savingsField = value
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
        Public Property tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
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
        Public Property tipAmount() As Double
            Get
                Return Me.tipAmountField
            End Get
            Set
                Me.tipAmountField = value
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
        Public Property otherTransactionTypeDescription() As String
            Get
                Return Me.otherTransactionTypeDescriptionField
            End Get
            Set
                Me.otherTransactionTypeDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored even when transactionSubTypeSpecified is False. It is just not
        ''' serialized until the flag is set.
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
        ''' XmlIgnoreAttribute keeps the flag itself out of the XML. The serializer finds it by the
        ''' name pattern member name plus Specified, so renaming either property silently breaks the
        ''' pairing and the value is then always written.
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property additionalText() As String
            Get
                Return Me.additionalTextField
            End Get
            Set
                Me.additionalTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last attribute declared. Attribute order in the output carries no meaning to XML
        ''' readers, unlike element order.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalSystemReceiptLink() As String
            Get
                Return Me.externalSystemReceiptLinkField
            End Get
            Set
                Me.externalSystemReceiptLinkField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PaymentResult describes one tender's outcome: a nested paymentInstrument element, a
    ''' flattened list of additionalPaymentResultData elements, then tender ids, amount, status, URI
    ''' and currency as attributes. The same type appears in Receipt.payments and
    ''' TransactionDetails.processedPaymentResults, so a change here alters both messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class PaymentResult
        
        ''' <summary>
        ''' Written as a child element ahead of the additionalPaymentResultData list because it is
        ''' declared first; omitted when Nothing.
        ''' </summary>
        Private paymentInstrumentField As PaymentInstrument
        
        ''' <summary>
        ''' Stays Nothing when the XML has no additionalPaymentResultData elements.
        ''' </summary>
        Private additionalPaymentResultDataField() As AdditionalData
        
        ''' <summary>
        ''' The merchant's and the service's tender identifiers are separate strings. Either can be
        ''' Nothing and is then left out.
        ''' </summary>
        Private merchantTenderIdField As String
        
        Private paydiantTenderIdField As String
        
        ''' <summary>
        ''' Bare Double amount, always written, with no currency of its own. The currency is the
        ''' separate currencyCode string below, and nothing checks that they agree.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Status is carried twice, as free text here and as the Integer code below. The class
        ''' keeps no rule tying the text to the code.
        ''' </summary>
        Private paymentStatusField As String
        
        ''' <summary>
        ''' An Integer with no Specified flag is always written, so an unset code appears as "0" and
        ''' cannot be told apart from a real code 0.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        Private paymentTransactionUriField As String
        
        ''' <summary>
        ''' External status code is a String, not an Integer like paymentStatusCode, so it is passed
        ''' through as text without numeric parsing.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        Private externalPaymentStatusDescriptionField As String
        
        Private currencyCodeField As String
        
        Public Property paymentInstrument() As PaymentInstrument
            Get
                Return Me.paymentInstrumentField
            End Get
            Set
                Me.paymentInstrumentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("additionalPaymentResultData")>  _
        Public Property additionalPaymentResultData() As AdditionalData()
            Get
                Return Me.additionalPaymentResultDataField
            End Get
            Set
                Me.additionalPaymentResultDataField = value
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
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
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
        ''' Reading fails if the attribute text is not a valid xs:int, for example "12.5" or a value
        ''' above 2147483647.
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentTransactionUri() As String
            Get
                Return Me.paymentTransactionUriField
            End Get
            Set
                Me.paymentTransactionUriField = value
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
        Public Property externalPaymentStatusDescription() As String
            Get
                Return Me.externalPaymentStatusDescriptionField
            End Get
            Set
                Me.externalPaymentStatusDescriptionField = value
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
    ''' LoyaltyAccrualActivity records one loyalty accrual entry. Every member is an attribute, so
    ''' the element has no children. Only transactionTime has a presence flag; the Integer, Double
    ''' and enum members are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class LoyaltyAccrualActivity
        
        Private accrualActivityUriField As String
        
        Private customerUriField As String
        
        ''' <summary>
        ''' Always written. The same enum rule applies as for Receipt.receiptType: an unassigned
        ''' value is underlying 0, and an undefined value fails serialization.
        ''' </summary>
        Private loyaltyAccrualActivityTypeField As LoyaltyAccrualActivityType
        
        Private loyaltyProgramUriField As String
        
        Private paydiantRefIdField As String
        
        ''' <summary>
        ''' Integer points, so the range is that of Int32; fractional points in the XML fail to
        ''' read. Defaults to 0 when unset or absent.
        ''' </summary>
        Private pointsField As Integer
        
        ''' <summary>
        ''' Separate string from paydiantRefId. The class does not check whether it is set only for
        ''' refunds.
        ''' </summary>
        Private refundPaydiantRefIdField As String
        
        ''' <summary>
        ''' Always written as a Double, even when the activity has no monetary amount, in which case
        ''' it goes out as "0".
        ''' </summary>
        Private transactionAmountField As Double
        
        ''' <summary>
        ''' Unlike Receipt.time, this Date has a Specified companion, so it is left out entirely
        ''' unless transactionTimeSpecified is True.
        ''' </summary>
        Private transactionTimeField As Date
        
        ''' <summary>
        ''' Set True by reading when the transactionTime attribute is present. The transactionTime
        ''' setter never changes it.
        ''' </summary>
        Private transactionTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer weight, always written; defaults to 0.
        ''' </summary>
        Private transactionWeightField As Integer
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property accrualActivityUri() As String
            Get
                Return Me.accrualActivityUriField
            End Get
            Set
                Me.accrualActivityUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customerUri() As String
            Get
                Return Me.customerUriField
            End Get
            Set
                Me.customerUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyAccrualActivityType() As LoyaltyAccrualActivityType
            Get
                Return Me.loyaltyAccrualActivityTypeField
            End Get
            Set
                Me.loyaltyAccrualActivityTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyProgramUri() As String
            Get
                Return Me.loyaltyProgramUriField
            End Get
            Set
                Me.loyaltyProgramUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantRefId() As String
            Get
                Return Me.paydiantRefIdField
            End Get
            Set
                Me.paydiantRefIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property points() As Integer
            Get
                Return Me.pointsField
            End Get
            Set
                Me.pointsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property refundPaydiantRefId() As String
            Get
                Return Me.refundPaydiantRefIdField
            End Get
            Set
                Me.refundPaydiantRefIdField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionTime() As Date
            Get
                Return Me.transactionTimeField
            End Get
            Set
                Me.transactionTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML; it only steers whether transactionTime is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionTimeSpecified() As Boolean
            Get
                Return Me.transactionTimeFieldSpecified
            End Get
            Set
                Me.transactionTimeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionWeight() As Integer
            Get
                Return Me.transactionWeightField
            End Get
            Set
                Me.transactionWeightField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TransactionDetails differs from the other classes: its three amounts have no XML attribute
    ''' marker, so they become child elements, each gated by its own Specified flag. After them come
    ''' three flattened arrays. For example, tipAmount = 2.5 with tipAmountSpecified False writes no
    ''' tipAmount element; setting the flag True writes &lt;tipAmount&gt;2.5&lt;/tipAmount&gt;.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class TransactionDetails
        
        ''' <summary>
        ''' Element, not attribute, and written only when totalAmountPaidFieldSpecified is True;
        ''' after reading, a False flag means the element was absent and this field holds 0.
        ''' </summary>
        Private totalAmountPaidField As Double
        
        Private totalAmountPaidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same name as Receipt.tipAmount, but here it is a Specified-gated element rather than an
        ''' always-written attribute.
        ''' </summary>
        Private tipAmountField As Double
        
        Private tipAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared after tipAmount, so when present its element follows the tipAmount element in
        ''' the output.
        ''' </summary>
        Private totalAmountDueField As Double
        
        Private totalAmountDueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened as repeated processedOffers elements after the three amount elements. Nothing
        ''' means no such elements.
        ''' </summary>
        Private processedOffersField() As Offer
        
        ''' <summary>
        ''' Each LoyaltyAccrualActivity becomes a processedLoyaltyAccrualActivities element carrying
        ''' only attributes.
        ''' </summary>
        Private processedLoyaltyAccrualActivitiesField() As LoyaltyAccrualActivity
        
        ''' <summary>
        ''' Flattened PaymentResult list, written last in the element sequence because it is
        ''' declared last.
        ''' </summary>
        Private processedPaymentResultsField() As PaymentResult
        
        ''' <summary>
        ''' No attribute marker, so XmlSerializer defaults to a child element named totalAmountPaid.
        ''' </summary>
        Public Property totalAmountPaid() As Double
            Get
                Return Me.totalAmountPaidField
            End Get
            Set
                Me.totalAmountPaidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside totalAmountPaid for the element to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalAmountPaidSpecified() As Boolean
            Get
                Return Me.totalAmountPaidFieldSpecified
            End Get
            Set
                Me.totalAmountPaidFieldSpecified = value
            End Set
        End Property
        
        Public Property tipAmount() As Double
            Get
                Return Me.tipAmountField
            End Get
            Set
                Me.tipAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipAmountSpecified() As Boolean
            Get
                Return Me.tipAmountFieldSpecified
            End Get
            Set
                Me.tipAmountFieldSpecified = value
            End Set
        End Property
        
        Public Property totalAmountDue() As Double
            Get
                Return Me.totalAmountDueField
            End Get
            Set
                Me.totalAmountDueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalAmountDueSpecified() As Boolean
            Get
                Return Me.totalAmountDueFieldSpecified
            End Get
            Set
                Me.totalAmountDueFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("processedOffers")>  _
        Public Property processedOffers() As Offer()
            Get
                Return Me.processedOffersField
            End Get
            Set
                Me.processedOffersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("processedLoyaltyAccrualActivities")>  _
        Public Property processedLoyaltyAccrualActivities() As LoyaltyAccrualActivity()
            Get
                Return Me.processedLoyaltyAccrualActivitiesField
            End Get
            Set
                Me.processedLoyaltyAccrualActivitiesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("processedPaymentResults")>  _
        Public Property processedPaymentResults() As PaymentResult()
            Get
                Return Me.processedPaymentResultsField
            End Get
            Set
                Me.processedPaymentResultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CashWithdrawalTicket pairs a nested paymentInstrument element with a single amount
    ''' attribute. The amount is always written and is "0" when never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class CashWithdrawalTicket
        
        Private paymentInstrumentField As PaymentInstrument
        
        Private amountField As Double
        
        Public Property paymentInstrument() As PaymentInstrument
            Get
                Return Me.paymentInstrumentField
            End Get
            Set
                Me.paymentInstrumentField = value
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
    End Class
    
    ''' <summary>
    ''' LoyaltyPointBalance nests a loyaltyInstrument element and then a loyaltyProgram element, in
    ''' that order, and carries the balances and reward currency as attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class LoyaltyPointBalance
        
        ''' <summary>
        ''' Omitted from the XML when Nothing; reading leaves it Nothing if the element is absent.
        ''' </summary>
        Private loyaltyInstrumentField As LoyaltyInstrument
        
        Private loyaltyProgramField As LoyaltyProgram
        
        ''' <summary>
        ''' Point balance is a Double here, whereas LoyaltyAccrualActivity.points is an Integer, so
        ''' a fractional balance reads without error in this class.
        ''' </summary>
        Private loyaltyPointBalanceField As Double
        
        Private loyaltyRewardBalanceField As Double
        
        ''' <summary>
        ''' Currency for loyaltyRewardBalance only, as a plain string. The point balance has no
        ''' currency.
        ''' </summary>
        Private loyaltyRewardCurrencyField As String
        
        Public Property loyaltyInstrument() As LoyaltyInstrument
            Get
                Return Me.loyaltyInstrumentField
            End Get
            Set
                Me.loyaltyInstrumentField = value
            End Set
        End Property
        
        Public Property loyaltyProgram() As LoyaltyProgram
            Get
                Return Me.loyaltyProgramField
            End Get
            Set
                Me.loyaltyProgramField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyPointBalance() As Double
            Get
                Return Me.loyaltyPointBalanceField
            End Get
            Set
                Me.loyaltyPointBalanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyRewardBalance() As Double
            Get
                Return Me.loyaltyRewardBalanceField
            End Get
            Set
                Me.loyaltyRewardBalanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyRewardCurrency() As String
            Get
                Return Me.loyaltyRewardCurrencyField
            End Get
            Set
                Me.loyaltyRewardCurrencyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' LoyaltyInstrument nests a paymentTender element and a flattened data list, and identifies
    ''' the instrument through two string attributes, its URI and its id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class LoyaltyInstrument
        
        Private paymentTenderField As PaymentTender
        
        ''' <summary>
        ''' Written as repeated data elements directly under the instrument, after paymentTender.
        ''' </summary>
        Private dataField() As AdditionalData
        
        Private loyaltyInstrumentUriField As String
        
        Private loyaltyInstrumentIdField As String
        
        Public Property paymentTender() As PaymentTender
            Get
                Return Me.paymentTenderField
            End Get
            Set
                Me.paymentTenderField = value
            End Set
        End Property
        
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
        Public Property loyaltyInstrumentUri() As String
            Get
                Return Me.loyaltyInstrumentUriField
            End Get
            Set
                Me.loyaltyInstrumentUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyInstrumentId() As String
            Get
                Return Me.loyaltyInstrumentIdField
            End Get
            Set
                Me.loyaltyInstrumentIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' LoyaltyProgram wraps a single URI attribute. LoyaltyAccrualActivity carries a string of the
    ''' same name directly instead of holding this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class LoyaltyProgram
        
        Private loyaltyProgramUriField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property loyaltyProgramUri() As String
            Get
                Return Me.loyaltyProgramUriField
            End Get
            Set
                Me.loyaltyProgramUriField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Device carries two string attributes, a URI and a free-text type. It nests no other class,
    ''' and any attribute left Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class Device
        
        Private deviceUriField As String
        
        Private deviceTypeField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property deviceUri() As String
            Get
                Return Me.deviceUriField
            End Get
            Set
                Me.deviceUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property deviceType() As String
            Get
                Return Me.deviceTypeField
            End Get
            Set
                Me.deviceTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' WalletIssuer holds a flattened data element list followed by name and walletId attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class WalletIssuer
        
        Private dataField() As AdditionalData
        
        Private nameField As String
        
        Private walletIdField As String
        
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
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property walletId() As String
            Get
                Return Me.walletIdField
            End Get
            Set
                Me.walletIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerInformation keeps customer contact and address details as string attributes, plus a
    ''' date-only birth date gated by a Specified flag. None of the setters validates format or
    ''' length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class CustomerInformation
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' The serializer reads this only through the dateOfBirth property below, which writes the
        ''' date part alone.
        ''' </summary>
        Private dateOfBirthField As Date
        
        ''' <summary>
        ''' Set True by reading when dateOfBirth is present. Callers writing a birth date must set
        ''' it True themselves.
        ''' </summary>
        Private dateOfBirthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Address, contact and location strings are independent attributes, each omitted when
        ''' Nothing. Nothing checks zipCode, state, country, phone or email against any format.
        ''' </summary>
        Private address1Field As String
        
        Private address2Field As String
        
        Private cityField As String
        
        Private zipCodeField As String
        
        Private stateField As String
        
        Private countryField As String
        
        Private phoneField As String
        
        Private emailField As String
        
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
        ''' DataType:="date" writes only the yyyy-MM-dd part and drops the time of day. For example,
        ''' a value holding 14:30 is written without it and reads back at midnight of the same day.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")>  _
        Public Property dateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML; dateOfBirth is written only while this is True.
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
        Public Property address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customer nests a customerInformation element, then a flattened data list, then customerUri
    ''' and customerId attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class Customer
        
        ''' <summary>
        ''' Omitted when Nothing, so a Customer can be sent with identifiers and no personal
        ''' details.
        ''' </summary>
        Private customerInformationField As CustomerInformation
        
        Private dataField() As AdditionalData
        
        Private customerUriField As String
        
        Private customerIdField As String
        
        Public Property customerInformation() As CustomerInformation
            Get
                Return Me.customerInformationField
            End Get
            Set
                Me.customerInformationField = value
            End Set
        End Property
        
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
        Public Property customerUri() As String
            Get
                Return Me.customerUriField
            End Get
            Set
                Me.customerUriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' DataAccessResult reports the outcome of a request for one kind of customer data: three
    ''' Boolean flags and the DataElementType they refer to. All four are attributes and are always
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class DataAccessResult
        
        ''' <summary>
        ''' Booleans have no Specified flag, so each is written as "true" or "false" even when never
        ''' set. Reading also accepts "1" and "0".
        ''' </summary>
        Private dataAvailableField As Boolean
        
        Private dataAccessTimeOutField As Boolean
        
        Private customerDidNotProvideDataField As Boolean
        
        ''' <summary>
        ''' Always written. The same enum rules apply as for the other enum attributes.
        ''' </summary>
        Private dataElementTypeField As DataElementType
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property dataAvailable() As Boolean
            Get
                Return Me.dataAvailableField
            End Get
            Set
                Me.dataAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property dataAccessTimeOut() As Boolean
            Get
                Return Me.dataAccessTimeOutField
            End Get
            Set
                Me.dataAccessTimeOutField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property customerDidNotProvideData() As Boolean
            Get
                Return Me.customerDidNotProvideDataField
            End Get
            Set
                Me.customerDidNotProvideDataField = value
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
    ''' AnonymousType:=true means this XML type has no name of its own in the schema; it describes
    ''' the content of an element declared inline. retrieveRefundReceiptResponse returns a refund
    ''' lookup: an Offer list, a status triple, store and terminal ids, current and original
    ''' transaction references, and the original sale amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class retrieveRefundReceiptResponse
        
        ''' <summary>
        ''' Flattened as repeated Offer elements. Element matching is case-sensitive, so this name
        ''' differs from the lower-case offers used in Receipt and must stay exactly "Offer".
        ''' </summary>
        Private offerField() As Offer
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private originalReceiptIdField As String
        
        ''' <summary>
        ''' status text, statusCode and statusDetails come back together. The Integer code is always
        ''' written and is 0 when unset, so it cannot by itself show that no status was given.
        ''' </summary>
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' This attribute name ends in RefId, while the original counterpart below and the Receipt
        ''' attributes end in ReferenceId. The property names must match the XML names exactly for
        ''' values to be read.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        Private originalPaydiantTransactionReferenceIdField As String
        
        Private originalMerchantTransactionRefIdField As String
        
        ''' <summary>
        ''' Always-written Double, so an absent attribute reads as 0 rather than Nothing.
        ''' </summary>
        Private originalSaleAmountField As Double
        
        <System.Xml.Serialization.XmlElementAttribute("Offer")>  _
        Public Property Offer() As Offer()
            Get
                Return Me.offerField
            End Get
            Set
                Me.offerField = value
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
        Public Property originalReceiptId() As String
            Get
                Return Me.originalReceiptIdField
            End Get
            Set
                Me.originalReceiptIdField = value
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
        Public Property originalPaydiantTransactionReferenceId() As String
            Get
                Return Me.originalPaydiantTransactionReferenceIdField
            End Get
            Set
                Me.originalPaydiantTransactionReferenceIdField = value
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
        Public Property originalSaleAmount() As Double
            Get
                Return Me.originalSaleAmountField
            End Get
            Set
                Me.originalSaleAmountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' refreshCheckoutTokenRequest is an anonymous-type request whose whole content is six
    ''' attributes. The checkout token, merchant, store and terminal identifiers go out as strings,
    ''' and the token usage type as an enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class refreshCheckoutTokenRequest
        
        ''' <summary>
        ''' Omitted from the request when Nothing, like every other string attribute in this class.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Held as a plain String and written as an ordinary attribute, with no transformation by
        ''' this class.
        ''' </summary>
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Always written. An unassigned value is underlying 0, and the serializer rejects a value
        ''' that names no member of TokenUsageType.
        ''' </summary>
        Private tokenUsageTypeField As TokenUsageType
        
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
    
End Namespace
