' Defines the XML message shapes for a point-of-sale payment web service. There are
' request/response pairs for retrieving transaction metadata, obtaining a checkout token,
' processing a transaction and reversing a whole transaction, plus an update request. Each class
' holds private fields behind plain get/set properties, and XmlSerializer reads the attributes on
' those properties to build the wire format: scalar identifiers become XML attributes, while
' nested objects and arrays become child elements in declaration order. Every request carries
' merchantId, merchantKey, storeLocationId and terminalId, and every response carries those
' identifiers except merchantKey, along with status, statusCode and statusDetails. The
' checkoutToken exposed by the token response is the same attribute the metadata, update and
' reversal requests accept, so a value read from one reply can be set on a later request.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    ''' <summary>
    ''' Request whose reply, RetrieveTransactionMetadataResponse, returns customer, wallet, loyalty,
    ''' offer, payment and receipt data. Identifiers travel as attributes of the message element,
    ''' and the wanted data element types and the merchant transaction data travel as child
    ''' elements. With AnonymousType set to true, XmlSerializer writes no xsi:type naming this
    ''' class. The Namespace setting puts the type and its child elements in the service's namespace
    ''' instead of the empty one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class RetrieveTransactionMetadataRequest
        
        ''' <summary>
        ''' Backing array for dataElementTypes. A null array and an empty array both produce no
        ''' dataElementTypes elements on output, because the array is written as unwrapped repeated
        ''' elements with nothing to mark it as present.
        ''' </summary>
        Private dataElementTypesField() As DataElementType
        
        ''' <summary>
        ''' Has no XML attribute on its property, so XmlSerializer maps it to a child element named
        ''' merchantTransactionData. A null value simply leaves that element out.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        ''' <summary>
        ''' Holds the same kind of token string that obtainCheckoutTokenResponse exposes. The setter
        ''' accepts any string, and a null value means the checkoutToken attribute is not written at
        ''' all.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' The merchantKey value appears only on the request classes in this file. No response
        ''' class has a matching member, so it is never read back from a reply.
        ''' </summary>
        Private merchantKeyField As String
        
        ''' <summary>
        ''' A second transaction reference id, distinct from any merchant reference. The
        ''' processTransaction and reversal responses expose the same attribute name, so a value
        ''' read there can be placed here; nothing in this class requires it or checkoutToken to be
        ''' set.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' The explicit XmlElement name writes each array entry as its own sibling dataElementTypes
        ''' element with no wrapper. For example, a two-entry array produces two consecutive
        ''' elements of that name, and reading them back yields a two-entry array in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dataElementTypes")>  _
        Public Property dataElementTypes() As DataElementType()
            Get
                ' Returns the stored array instance itself. Changes a caller makes to its entries
                ' after assignment therefore show up in the serialized output.
                Return Me.dataElementTypesField
            End Get
            Set
                Me.dataElementTypesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a child element because it carries no XmlAttribute. It is written after
        ''' any dataElementTypes elements, since XmlSerializer emits elements in the order the
        ''' properties are declared.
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
        ''' XmlAttribute makes this an attribute of the request element. Attributes are written on
        ''' the start tag regardless of where the property sits among the element properties, so
        ''' moving it does not change element order.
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
        
        ''' <summary>
        ''' merchantId, storeLocationId and terminalId appear on every class in this file, request
        ''' or response, and always as attributes rather than child elements.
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
        ''' Sent as a plain attribute string; the class does not transform it in any way before
        ''' XmlSerializer writes it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional from this class's point of view: leaving it null omits the attribute, and the
        ''' service then has only checkoutToken or the other identifiers to go on.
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
    ''' Reply to RetrieveTransactionMetadataRequest. Wallet, loyalty, offer, payment, receipt and
    ''' flow-rule data come as child elements, while the outcome and identifiers come as attributes.
    ''' A nested single object whose element is absent from the XML stays null after
    ''' deserialization, so callers check each one before using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class RetrieveTransactionMetadataResponse
        
        ''' <summary>
        ''' Results for the data access, written as repeated dataAccessResults elements; it is the
        ''' first element group in output because it is declared first.
        ''' </summary>
        Private dataAccessResultsField() As DataAccessResult
        
        Private customerField As Customer
        
        Private walletIssuerField As WalletIssuer
        
        Private deviceField As Device
        
        Private thirdPartyLoyaltyInstrumentsField() As LoyaltyInstrument
        
        Private loyaltyProgramsField() As LoyaltyProgram
        
        Private loyaltyPointBalancesField() As LoyaltyPointBalance
        
        Private allOffersInWalletField() As Offer
        
        Private customerSelectedOffersField() As Offer
        
        Private allPaymentInstrumentsInWalletField() As PaymentInstrument
        
        Private customerSelectedPaymentInstrumentsField() As PaymentInstrument
        
        ''' <summary>
        ''' A single nested object rather than an array, so at most one cashWithdrawalTicket element
        ''' is written or read.
        ''' </summary>
        Private cashWithdrawalTicketField As CashWithdrawalTicket
        
        Private currentTransactionStatusField As TransactionStatus
        
        ''' <summary>
        ''' Companion flag for currentTransactionStatus. XmlSerializer writes
        ''' currentTransactionStatus only while this is True, sets it True when the element is read,
        ''' and leaves it False when the element is absent. It starts False for a new instance.
        ''' </summary>
        Private currentTransactionStatusFieldSpecified As Boolean
        
        Private transactionDetailsField As TransactionDetails
        
        ''' <summary>
        ''' Holds one Receipt, while refundEligibleReceiptsField holds an array of the same type.
        ''' The two map to differently named elements, so they never mix when read back.
        ''' </summary>
        Private customerSelectedRefundableReceiptField As Receipt
        
        Private refundEligibleReceiptsField() As Receipt
        
        ''' <summary>
        ''' Array of flow rule specifications returned by the service. The UpdateTransactionRequest
        ''' class sends a separate TransactionFlowRule array under its own element name.
        ''' </summary>
        Private nextTransactionFlowRuleSpecificationsField() As TransactionFlowRuleSpecification
        
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Status text attribute; it is a plain string with no fixed set of values enforced here.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Integer with no Specified companion, so XmlSerializer always writes it. A response
        ''' object that was never filled in serializes statusCode as 0, and a reply lacking the
        ''' attribute also reads back as 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Unwrapped array mapping: each DataAccessResult becomes one dataAccessResults element, in
        ''' array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dataAccessResults")>  _
        Public Property dataAccessResults() As DataAccessResult()
            Get
                Return Me.dataAccessResultsField
            End Get
            Set
                Me.dataAccessResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mapped to a child element named customer by default, because no XmlAttribute or
        ''' XmlElement name is given.
        ''' </summary>
        Public Property customer() As Customer
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property walletIssuer() As WalletIssuer
            Get
                Return Me.walletIssuerField
            End Get
            Set
                Me.walletIssuerField = value
            End Set
        End Property
        
        Public Property device() As Device
            Get
                Return Me.deviceField
            End Get
            Set
                Me.deviceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("thirdPartyLoyaltyInstruments")>  _
        Public Property thirdPartyLoyaltyInstruments() As LoyaltyInstrument()
            Get
                Return Me.thirdPartyLoyaltyInstrumentsField
            End Get
            Set
                Me.thirdPartyLoyaltyInstrumentsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("loyaltyPrograms")>  _
        Public Property loyaltyPrograms() As LoyaltyProgram()
            Get
                Return Me.loyaltyProgramsField
            End Get
            Set
                Me.loyaltyProgramsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("loyaltyPointBalances")>  _
        Public Property loyaltyPointBalances() As LoyaltyPointBalance()
            Get
                Return Me.loyaltyPointBalancesField
            End Get
            Set
                Me.loyaltyPointBalancesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both this and customerSelectedOffers hold Offer arrays. They are told apart only by
        ''' element name, so allOffersInWallet elements fill this array and customerSelectedOffers
        ''' elements fill the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("allOffersInWallet")>  _
        Public Property allOffersInWallet() As Offer()
            Get
                Return Me.allOffersInWalletField
            End Get
            Set
                Me.allOffersInWalletField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customerSelectedOffers")>  _
        Public Property customerSelectedOffers() As Offer()
            Get
                Return Me.customerSelectedOffersField
            End Get
            Set
                Me.customerSelectedOffersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the offers: the full set and the customer-selected set of
        ''' PaymentInstrument are separate repeated elements with different names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("allPaymentInstrumentsInWallet")>  _
        Public Property allPaymentInstrumentsInWallet() As PaymentInstrument()
            Get
                Return Me.allPaymentInstrumentsInWalletField
            End Get
            Set
                Me.allPaymentInstrumentsInWalletField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customerSelectedPaymentInstruments")>  _
        Public Property customerSelectedPaymentInstruments() As PaymentInstrument()
            Get
                Return Me.customerSelectedPaymentInstrumentsField
            End Get
            Set
                Me.customerSelectedPaymentInstrumentsField = value
            End Set
        End Property
        
        Public Property cashWithdrawalTicket() As CashWithdrawalTicket
            Get
                Return Me.cashWithdrawalTicketField
            End Get
            Set
                Me.cashWithdrawalTicketField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A child element, not an attribute. Assigning a value here alone does not make it appear
        ''' in output; currentTransactionStatusSpecified must also be True.
        ''' </summary>
        Public Property currentTransactionStatus() As TransactionStatus
            Get
                Return Me.currentTransactionStatusField
            End Get
            Set
                Me.currentTransactionStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, but XmlSerializer still finds it by the
        ''' name pattern member plus Specified and consults it. For example, reading a reply without
        ''' a currentTransactionStatus element leaves this False and the status at its default, so
        ''' test this flag rather than the status value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property currentTransactionStatusSpecified() As Boolean
            Get
                Return Me.currentTransactionStatusFieldSpecified
            End Get
            Set
                Me.currentTransactionStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property transactionDetails() As TransactionDetails
            Get
                Return Me.transactionDetailsField
            End Get
            Set
                Me.transactionDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single receipt element. The XML schema cannot be inferred from here, so a caller checks
        ''' for null rather than assuming one is returned.
        ''' </summary>
        Public Property customerSelectedRefundableReceipt() As Receipt
            Get
                Return Me.customerSelectedRefundableReceiptField
            End Get
            Set
                Me.customerSelectedRefundableReceiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Receipt in the array is written as its own refundEligibleReceipts element, with no
        ''' enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("refundEligibleReceipts")>  _
        Public Property refundEligibleReceipts() As Receipt()
            Get
                Return Me.refundEligibleReceiptsField
            End Get
            Set
                Me.refundEligibleReceiptsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated nextTransactionFlowRuleSpecifications elements. Their declared position places
        ''' them after the receipt elements and before merchantTransactionData in output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nextTransactionFlowRuleSpecifications")>  _
        Public Property nextTransactionFlowRuleSpecifications() As TransactionFlowRuleSpecification()
            Get
                Return Me.nextTransactionFlowRuleSpecificationsField
            End Get
            Set
                Me.nextTransactionFlowRuleSpecificationsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last child element of the response, because it is the last element property declared.
        ''' The status and identifier properties below it are attributes and do not affect element
        ''' order.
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
        
        ''' <summary>
        ''' Present on this response but not on RetrieveTransactionMetadataRequest, so the merchant
        ''' reference can be learned here even when the request supplied only a token or the other
        ''' reference id.
        ''' </summary>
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
        ''' status, statusCode and statusDetails form the outcome triple that every response class
        ''' in this file carries as attributes.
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
        
        ''' <summary>
        ''' Always serialized, as noted on statusCodeField. A value of 0 cannot be told apart from
        ''' an absent attribute after reading.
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
        
        ''' <summary>
        ''' Free-text detail attribute; null when the reply omits it.
        ''' </summary>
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
    ''' Request for a new checkout token. It has no child elements, only attributes, so the whole
    ''' message serializes as a single empty element carrying merchantId, merchantKey,
    ''' storeLocationId, terminalId and, when flagged, tokenUsageType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class obtainCheckoutTokenRequest
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Stores the requested usage type. It only reaches the XML together with
        ''' tokenUsageTypeFieldSpecified being True.
        ''' </summary>
        Private tokenUsageTypeField As TokenUsageType
        
        ''' <summary>
        ''' Defaults to False, so a request built without touching tokenUsageTypeSpecified sends no
        ''' tokenUsageType attribute.
        ''' </summary>
        Private tokenUsageTypeFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Written as an attribute only when tokenUsageTypeSpecified is True. With the flag left
        ''' False, the service receives no tokenUsageType attribute even though a value was assigned
        ''' here.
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
        
        ''' <summary>
        ''' XmlIgnore hides this flag from the XML itself. XmlSerializer pairs it with
        ''' tokenUsageType by name, and renaming either property breaks that pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenUsageTypeSpecified() As Boolean
            Get
                Return Me.tokenUsageTypeFieldSpecified
            End Get
            Set
                Me.tokenUsageTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply carrying the issued checkoutToken along with the outcome attributes. Like its request
    ''' it is attribute-only, so it reads and writes as one empty element whose attributes hold all
    ''' the data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class obtainCheckoutTokenResponse
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Same pairing as on the request: tokenUsageType is meaningful only when
        ''' tokenUsageTypeFieldSpecified is True.
        ''' </summary>
        Private tokenUsageTypeField As TokenUsageType
        
        Private tokenUsageTypeFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Always present in serialized output, as on every response here, because it has no
        ''' Specified flag.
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
        ''' Read from the reply's tokenUsageType attribute when present. When it is absent, this
        ''' keeps its default value and tokenUsageTypeSpecified stays False.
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
        
        ''' <summary>
        ''' Check this before trusting tokenUsageType on a deserialized reply, since the default
        ''' value and a real value look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenUsageTypeSpecified() As Boolean
            Get
                Return Me.tokenUsageTypeFieldSpecified
            End Get
            Set
                Me.tokenUsageTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request describing a transaction for processing. Line items and discount categories go as
    ''' repeated child elements, and amounts, cashier, check, table and sub-type details go as
    ''' attributes. It carries merchantTransactionRefId but no checkoutToken, unlike the metadata,
    ''' reversal and update requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processTransactionRequest
        
        ''' <summary>
        ''' Each entry becomes one lineItem element, and array order is kept in the XML and on
        ''' reading. A null or empty array sends no line items.
        ''' </summary>
        Private lineItemField() As lineItem
        
        ''' <summary>
        ''' Repeated specialDiscountCategory elements, written after all lineItem elements because
        ''' of declaration order.
        ''' </summary>
        Private specialDiscountCategoryField() As specialDiscountCategory
        
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        ''' <summary>
        ''' Double value for discountedPrice. It reaches the XML only together with
        ''' discountedPriceFieldSpecified.
        ''' </summary>
        Private discountedPriceField As Double
        
        ''' <summary>
        ''' Starts False, which keeps discountedPrice out of the message until a caller opts in.
        ''' </summary>
        Private discountedPriceFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private tableNumberField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Double with no Specified flag, so it is always written; left unset, it goes out as 0.
        ''' XmlSerializer formats it with invariant culture, so 12.5 is sent as 12.5 even on a
        ''' machine whose locale uses a comma separator.
        ''' </summary>
        Private transactionAmountField As Double
        
        ''' <summary>
        ''' Optional free-text attribute; null leaves it off the element.
        ''' </summary>
        Private otherTransactionTypeDescriptionField As String
        
        ''' <summary>
        ''' Paired with transactionSubTypeFieldSpecified, so a sub-type is sent only when explicitly
        ''' flagged.
        ''' </summary>
        Private transactionSubTypeField As TransactionSubType
        
        Private transactionSubTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The property name matches its element type name, lineItem. The XmlElement name fixes the
        ''' XML element as lineItem regardless of any later rename of the property.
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
        ''' Explicit element name for the repeated discount category entries; no wrapper element
        ''' surrounds them.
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
        
        ''' <summary>
        ''' Written only when discountedPriceSpecified is True. For example, setting discountedPrice
        ''' to 8.5 with the flag False sends no discountedPrice attribute, while transactionAmount,
        ''' which has no flag, is sent even at 0.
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
        ''' Set this True whenever a discounted price should reach the service. On a deserialized
        ''' request it shows whether the attribute was present.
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
        ''' Always emitted. Callers that leave it unset send an explicit zero amount, not an absent
        ''' one.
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
        ''' Plain string attribute with no length or content rules applied here.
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
        ''' Attribute output depends on transactionSubTypeSpecified, not on whether this holds a
        ''' non-default value.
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
        ''' XmlIgnore keeps this flag out of the XML while XmlSerializer uses it to decide whether
        ''' transactionSubType is written.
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
    ''' Reply to processTransactionRequest. It is attribute-only and returns a checkoutToken, the
    ''' merchant reference, a second transaction reference id and the outcome triple.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class processTransactionResponse
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' The second reference id returned for the processed transaction. The reversal and update
        ''' requests have an attribute of the same name, so a value read here can be set there.
        ''' </summary>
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
        
        ''' <summary>
        ''' No Specified flag, so it is always present in output and reads back as 0 when the reply
        ''' omits it.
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
        ''' Declared last but written as an attribute, so its position has no effect on the XML
        ''' layout.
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
    
    ''' <summary>
    ''' Request to reverse a whole transaction. It can identify the transaction by any mix of
    ''' checkoutToken, merchantTransactionRefId and the second reference id, with merchant
    ''' transaction data as the only child element. Nothing here requires a particular identifier,
    ''' and unset strings are left off the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class fullTransactionReversalRequest
        
        ''' <summary>
        ''' The only field mapped to a child element. All the other members are attributes, so a
        ''' request with this null serializes as an empty element with attributes.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Child element named merchantTransactionData, shaped the same as on the metadata request
        ''' and response.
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
        ''' Optional reference id attribute; null omits it from the reversal request.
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
    
    ''' <summary>
    ''' Reply to fullTransactionReversalRequest. Besides the outcome triple, it reports payment
    ''' status both as text and as codes. It returns merchant transaction data as its only child
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class fullTransactionReversalResponse
        
        ''' <summary>
        ''' Single child element; stays null when the reply has no merchantTransactionData element.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Payment-level status text, separate from the overall status attribute.
        ''' </summary>
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Integer code that, unlike statusCode, has a Specified companion and so may be absent.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' True only when paymentStatusCode was present in the reply or was explicitly flagged for
        ''' output.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' Held as a string, not an integer, so XmlSerializer does not parse it as a number and any
        ''' text in the attribute is accepted.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Declared first among the properties and the only element property, so its position
        ''' relative to the attributes does not matter.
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
        ''' Read this only after checking paymentStatusCodeSpecified. An absent attribute leaves it
        ''' at 0, which would otherwise look like a real code.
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
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer still writes paymentStatusCode
        ''' only while this is True.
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
        ''' String code attribute from the external payment side; no format is enforced by this
        ''' class.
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
    ''' Request that sends transaction updates: flow rules, processed offers, purchase and refund
    ''' tickets, a receipt, requested payments, payment results and loyalty accrual activities, all
    ''' as child elements, with identifiers as attributes. Elements are written in the order
    ''' declared here, from transactionFlowRules through posProcessedLoyaltyAccrualActivities, so
    ''' reordering properties changes the message layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class UpdateTransactionRequest
        
        ''' <summary>
        ''' First element group in output. Each TransactionFlowRule becomes one transactionFlowRules
        ''' element.
        ''' </summary>
        Private transactionFlowRulesField() As TransactionFlowRule
        
        Private posProcessedOffersField() As Offer
        
        ''' <summary>
        ''' Single ticket object; null leaves out the purchaseTicket element.
        ''' </summary>
        Private purchaseTicketField As PurchaseTicket
        
        ''' <summary>
        ''' Independent of purchaseTicketField. Both, one or neither may be set, and this class does
        ''' not prevent either combination.
        ''' </summary>
        Private refundTicketField As RefundTicket
        
        ''' <summary>
        ''' Single Receipt element written after the tickets and before the payment arrays.
        ''' </summary>
        Private receiptField As Receipt
        
        ''' <summary>
        ''' PaymentCharge array sent as repeated posRequestedPayments elements.
        ''' </summary>
        Private posRequestedPaymentsField() As PaymentCharge
        
        ''' <summary>
        ''' PaymentResult array written after the requested payments, under its own element name.
        ''' </summary>
        Private posProcessedPaymentResultsField() As PaymentResult
        
        ''' <summary>
        ''' Last element group of the request because it is the last element property declared.
        ''' </summary>
        Private posProcessedLoyaltyAccrualActivitiesField() As LoyaltyAccrualActivity
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Explicit element name, so the XML name stays transactionFlowRules even if the property
        ''' is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("transactionFlowRules")>  _
        Public Property transactionFlowRules() As TransactionFlowRule()
            Get
                Return Me.transactionFlowRulesField
            End Get
            Set
                Me.transactionFlowRulesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Offer array sent as repeated posProcessedOffers elements, using the same Offer type that
        ''' the metadata response returns in its offer lists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("posProcessedOffers")>  _
        Public Property posProcessedOffers() As Offer()
            Get
                Return Me.posProcessedOffersField
            End Get
            Set
                Me.posProcessedOffersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element named purchaseTicket by default, since no XmlElement name is given.
        ''' </summary>
        Public Property purchaseTicket() As PurchaseTicket
            Get
                Return Me.purchaseTicketField
            End Get
            Set
                Me.purchaseTicketField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element named refundTicket, emitted right after purchaseTicket when both are set.
        ''' </summary>
        Public Property refundTicket() As RefundTicket
            Get
                Return Me.refundTicketField
            End Get
            Set
                Me.refundTicketField = value
            End Set
        End Property
        
        Public Property receipt() As Receipt
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each PaymentCharge is written as a separate posRequestedPayments element, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("posRequestedPayments")>  _
        Public Property posRequestedPayments() As PaymentCharge()
            Get
                Return Me.posRequestedPaymentsField
            End Get
            Set
                Me.posRequestedPaymentsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated posProcessedPaymentResults elements; an empty array and null both send none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("posProcessedPaymentResults")>  _
        Public Property posProcessedPaymentResults() As PaymentResult()
            Get
                Return Me.posProcessedPaymentResultsField
            End Get
            Set
                Me.posProcessedPaymentResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated posProcessedLoyaltyAccrualActivities elements, the final child elements of the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("posProcessedLoyaltyAccrualActivities")>  _
        Public Property posProcessedLoyaltyAccrualActivities() As LoyaltyAccrualActivity()
            Get
                Return Me.posProcessedLoyaltyAccrualActivitiesField
            End Get
            Set
                Me.posProcessedLoyaltyAccrualActivitiesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the request element; null omits it, leaving the reference ids and other
        ''' identifiers as the only link to a transaction.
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
        
        ''' <summary>
        ''' Same reference id attribute that processTransactionResponse and
        ''' fullTransactionReversalResponse return, so a value read there can be reused here.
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
End Namespace
