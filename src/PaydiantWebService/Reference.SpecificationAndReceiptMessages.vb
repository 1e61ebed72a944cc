' Defines the XML message classes for five exchanges with a point-of-sale gateway: the reply to a
' transaction update, a full reversal by tender, a lookup of data-access and flow-rule
' specifications, a transaction confirmation lookup, and a receipt data submission. Each property
' reads and writes one private backing field with no checks or conversions, so XmlSerializer does
' all the mapping between instances and XML. Scalars marked XmlAttribute go on the element's start
' tag, while nested objects and arrays become child elements. Optional value-type members are
' paired with an XmlIgnore'd ...Specified Boolean that decides whether the value is written and
' records whether it was read. The response classes share a status, statusCode and statusDetails
' trio, and every request class here carries merchantKey while no response class does.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class UpdateTransactionResponse
        
        ''' <summary>
        ''' Backs customerConfirmationForPOSRequestedPayments. That property has no XmlAttribute, so
        ''' it travels as a child element rather than an attribute. As a Boolean it can never be
        ''' Nothing, so False alone cannot tell "sent as false" from "not sent"; the companion flag
        ''' below settles that.
        ''' </summary>
        Private customerConfirmationForPOSRequestedPaymentsField As Boolean
        
        ''' <summary>
        ''' Follows the XmlSerializer ...Specified convention. On reading, the serializer sets it
        ''' True only when the confirmation element was present. On writing, the confirmation value
        ''' is emitted only while this flag is True. Setting the confirmation property does not
        ''' touch the flag, so a caller who sets confirmation = True but leaves this False gets XML
        ''' with no confirmation element at all.
        ''' </summary>
        Private customerConfirmationForPOSRequestedPaymentsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested child element holding the transaction's details. When the reply has no such
        ''' element this stays Nothing, so readers must check it before dereferencing.
        ''' </summary>
        Private transactionDetailsField As TransactionDetails
        
        ''' <summary>
        ''' Because XmlElement is applied to the array property, each entry is written as its own
        ''' nextTransactionFlowRuleSpecifications sibling element with no wrapper element around
        ''' them. Callers should treat both Nothing and a zero-length array as "no further rules".
        ''' </summary>
        Private nextTransactionFlowRuleSpecificationsField() As TransactionFlowRuleSpecification
        
        ''' <summary>
        ''' String attributes in this class follow one rule: a Nothing value omits the attribute on
        ''' output, and an absent attribute reads back as Nothing rather than an empty string.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' The merchant's own reference for the transaction. The reference id on the next field is
        ''' a separate identifier, and neither is required or cross-checked by this class.
        ''' </summary>
        Private merchantTransactionRefIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Unlike the optional Boolean above, this Integer has no ...Specified partner, so it is
        ''' always written. An incoming reply that lacks the attribute leaves it at 0, which cannot
        ''' be told apart from an explicit statusCode="0".
        ''' </summary>
        Private statusCodeField As Integer
        
        ''' <summary>
        ''' Free-text companion to status and statusCode; it is Nothing whenever the attribute is
        ''' missing.
        ''' </summary>
        Private statusDetailsField As String
        
        ''' <summary>
        ''' Store and terminal identifiers appear on every request and response class here except
        ''' the receipt response, so mapping code can copy them between messages of the same
        ''' exchange.
        ''' </summary>
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        '''<remarks/>
        Public Property customerConfirmationForPOSRequestedPayments() As Boolean
            Get
                ' Getters in this file return the stored value directly, with no defaulting. The
                ' Boolean reads False both when the element held false and when it was never
                ' present.
                Return Me.customerConfirmationForPOSRequestedPaymentsField
            End Get
            Set
                Me.customerConfirmationForPOSRequestedPaymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property customerConfirmationForPOSRequestedPaymentsSpecified() As Boolean
            Get
                Return Me.customerConfirmationForPOSRequestedPaymentsFieldSpecified
            End Get
            Set
                Me.customerConfirmationForPOSRequestedPaymentsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionDetails() As TransactionDetails
            Get
                Return Me.transactionDetailsField
            End Get
            Set
                Me.transactionDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("nextTransactionFlowRuleSpecifications")>  _
        Public Property nextTransactionFlowRuleSpecifications() As TransactionFlowRuleSpecification()
            Get
                ' The getter hands out the field's own array reference. Changing an element of the
                ' returned array changes this object's content, and a later serialization writes
                ' the changed values.
                Return Me.nextTransactionFlowRuleSpecificationsField
            End Get
            Set
                Me.nextTransactionFlowRuleSpecificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                ' No range is enforced: any Integer, including negatives, round-trips unchanged
                ' through the attribute.
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class fullTransactionReversalByTenderIdRequest
        
        ''' <summary>
        ''' This is the only member of the reversal request that is an element rather than an
        ''' attribute. Attributes always sit on the start tag whatever their declaration order, so
        ''' reordering the properties below changes nothing in the XML.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        ''' <summary>
        ''' One of two tender identifiers carried side by side. The class imposes no rule that one
        ''' or both be set; each is simply omitted when Nothing.
        ''' </summary>
        Private merchantTenderIdField As String
        
        Private paydiantTenderIdField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Sent as a plain attribute next to merchantId, and present on each request class in this
        ''' file but on none of the responses. It is included in the serialized XML text like any
        ''' other attribute.
        ''' </summary>
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Declared after terminalId here but after merchantTransactionRefId in the response
        ''' classes. Because it is an attribute, the difference in position has no effect on the XML
        ''' produced.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        '''<remarks/>
        Public Property merchantTransactionData() As MerchantTransactionData
            Get
                Return Me.merchantTransactionDataField
            End Get
            Set
                ' The setter stores the reference it is given rather than a copy, so later changes
                ' to the assigned MerchantTransactionData object show up when this request is
                ' serialized.
                Me.merchantTransactionDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTenderId() As String
            Get
                Return Me.merchantTenderIdField
            End Get
            Set
                Me.merchantTenderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTenderId() As String
            Get
                Return Me.paydiantTenderIdField
            End Get
            Set
                Me.paydiantTenderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class fullTransactionReversalByTenderIdResponse
        
        ''' <summary>
        ''' The reversal response repeats the request's transaction data, tender ids, checkout token
        ''' and identifying attributes, and adds status and payment-status fields. merchantKey is
        ''' the one request attribute it does not repeat.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private merchantTenderIdField As String
        
        Private paydiantTenderIdField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' As elsewhere, this Integer has no ...Specified flag, so it is always written and reads
        ''' as 0 when absent.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Unlike statusCode, this code has a ...Specified partner, so it may legitimately be
        ''' missing from a reply. Read paymentStatusCodeSpecified before trusting a 0 here.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' Set True by the serializer only when the paymentStatusCode attribute was present. When
        ''' building a response by hand, set it together with the code, or the code is dropped on
        ''' output.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' This external code is a String, while the other two status codes are Integers. Compare
        ''' it as text: "05" and "5" are different values here, and no numeric parsing happens.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        ''' <summary>
        ''' Declared last, but as an attribute it lands on the start tag with the others regardless
        ''' of position.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        '''<remarks/>
        Public Property merchantTransactionData() As MerchantTransactionData
            Get
                Return Me.merchantTransactionDataField
            End Get
            Set
                Me.merchantTransactionDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTenderId() As String
            Get
                Return Me.merchantTenderIdField
            End Get
            Set
                Me.merchantTenderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTenderId() As String
            Get
                Return Me.paydiantTenderIdField
            End Get
            Set
                Me.paydiantTenderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatusCode() As Integer
            Get
                Return Me.paymentStatusCodeField
            End Get
            Set
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                Return Me.paymentStatusCodeFieldSpecified
            End Get
            Set
                ' Setting this to False suppresses paymentStatusCode on output even when the code
                ' holds a non-zero value such as 200.
                Me.paymentStatusCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatus() As String
            Get
                Return Me.externalPaymentStatusField
            End Get
            Set
                Me.externalPaymentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatusCode() As String
            Get
                Return Me.externalPaymentStatusCodeField
            End Get
            Set
                Me.externalPaymentStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class RetrieveDataAccessAndFlowRuleSpecificationsRequest
        
        ''' <summary>
        ''' This specification lookup carries only identity attributes and retrieval switches, with
        ''' no checkout token or transaction references, unlike the other requests in this file.
        ''' </summary>
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' This Boolean has no ...Specified partner, so it is always written. False goes out
        ''' explicitly as retrieveFlowRuleSpecifications="false" rather than being left off.
        ''' </summary>
        Private retrieveFlowRuleSpecificationsField As Boolean
        
        ''' <summary>
        ''' Independent of the flow-rule switch. Each retrieval switch is serialized on its own, so
        ''' setting both to True asks for both lists in one call.
        ''' </summary>
        Private retrieveDataAccessSpecificationsField As Boolean
        
        ''' <summary>
        ''' Enum-typed attribute. XmlSerializer writes the member's XML name, and reading text that
        ''' matches no member throws an InvalidOperationException during deserialization. An unset
        ''' field holds the enum's zero value.
        ''' </summary>
        Private retrieveFlowRuleSpecificationsForTransactionTypeField As TransactionType
        
        ''' <summary>
        ''' Controls whether the transaction-type filter is sent. With this False the attribute is
        ''' omitted whatever the enum field holds. Example: retrieveFlowRuleSpecifications = True, a
        ''' chosen type, and this flag True put all three attributes on the start tag; with this
        ''' flag False only the Boolean switches appear among them.
        ''' </summary>
        Private retrieveFlowRuleSpecificationsForTransactionTypeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property retrieveFlowRuleSpecifications() As Boolean
            Get
                Return Me.retrieveFlowRuleSpecificationsField
            End Get
            Set
                Me.retrieveFlowRuleSpecificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property retrieveDataAccessSpecifications() As Boolean
            Get
                Return Me.retrieveDataAccessSpecificationsField
            End Get
            Set
                Me.retrieveDataAccessSpecificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property retrieveFlowRuleSpecificationsForTransactionType() As TransactionType
            Get
                Return Me.retrieveFlowRuleSpecificationsForTransactionTypeField
            End Get
            Set
                Me.retrieveFlowRuleSpecificationsForTransactionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property retrieveFlowRuleSpecificationsForTransactionTypeSpecified() As Boolean
            Get
                Return Me.retrieveFlowRuleSpecificationsForTransactionTypeFieldSpecified
            End Get
            Set
                ' Setting the enum property alone leaves this flag False; set both, or the filter
                ' silently never reaches the service.
                Me.retrieveFlowRuleSpecificationsForTransactionTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class RetrieveDataAccessAndFlowRuleSpecificationsResponse
        
        ''' <summary>
        ''' Flattened array: each entry is a separate dataAccessSpecifications child element with no
        ''' wrapper. It is Nothing or empty when the reply carries none, for example when retrieval
        ''' was not requested.
        ''' </summary>
        Private dataAccessSpecificationsField() As DataAccessSpecification
        
        ''' <summary>
        ''' Same flattened layout as the data-access list, with repeated
        ''' transactionFlowRuleSpecifications elements. This response and UpdateTransactionResponse
        ''' both hold TransactionFlowRuleSpecification arrays, so code handling rules can share
        ''' logic across the two.
        ''' </summary>
        Private transactionFlowRuleSpecificationsField() As TransactionFlowRuleSpecification
        
        ''' <summary>
        ''' The response repeats merchantId, store and terminal but has no merchantKey and no
        ''' transaction references, because the lookup is not tied to any transaction.
        ''' </summary>
        Private merchantIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Always present on output. An absent attribute on input reads as 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("dataAccessSpecifications")>  _
        Public Property dataAccessSpecifications() As DataAccessSpecification()
            Get
                Return Me.dataAccessSpecificationsField
            End Get
            Set
                Me.dataAccessSpecificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("transactionFlowRuleSpecifications")>  _
        Public Property transactionFlowRuleSpecifications() As TransactionFlowRuleSpecification()
            Get
                ' Returns the live array. Sorting or replacing its elements in place changes what
                ' this object holds.
                Return Me.transactionFlowRuleSpecificationsField
            End Get
            Set
                Me.transactionFlowRuleSpecificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class retrieveTransactionConfirmationRequest
        
        ''' <summary>
        ''' The confirmation request carries the same identifying attributes as the reversal
        ''' request, minus the tender ids and the nested transaction data. All are optional strings
        ''' that are omitted when Nothing.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Travels with merchantId, as on the other request classes.
        ''' </summary>
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Either this reference or merchantTransactionRefId may be supplied; the class does not
        ''' require either, and an unset one is simply left off the XML.
        ''' </summary>
        Private paydiantTransactionRefIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class retrieveTransactionConfirmationResponse
        
        ''' <summary>
        ''' Unlike the flattened arrays elsewhere, this array has XmlArrayItem but no XmlElement. It
        ''' is therefore written inside one wrapper element named RedeemedOffers, taken from the
        ''' capitalised property name, with one child per Offer. IsNullable:=false means Nothing
        ''' entries are not written as nil elements.
        ''' </summary>
        Private redeemedOffersField() As Offer
        
        ''' <summary>
        ''' Plain string attribute; no set of card type values is enforced by this class.
        ''' </summary>
        Private cardTypeField As String
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' Amount fields use Double, so values are binary approximations: 0.1 + 0.2 evaluates to
        ''' 0.30000000000000004. Round or compare with a tolerance when adding paid, transaction and
        ''' tip amounts. XmlSerializer formats Doubles culture-invariantly, so the decimal separator
        ''' is always a period.
        ''' </summary>
        Private paidAmountField As Double
        
        ''' <summary>
        ''' Present-flag for paidAmount. A confirmation without the attribute leaves paidAmount at 0
        ''' and this False, which is how "not reported" differs from "paid 0".
        ''' </summary>
        Private paidAmountFieldSpecified As Boolean
        
        Private paydiantTransactionRefIdField As String
        
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Optional payment code with its own flag on the next field, in contrast to statusCode
        ''' below, which has none and is always written.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' Text code, as in the reversal response; no numeric conversion is applied.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Always serialized; reads as 0 when missing.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' Total for the transaction as reported; this class does not relate it to paidAmount or
        ''' tipAmount.
        ''' </summary>
        Private transactionAmountField As Double
        
        ''' <summary>
        ''' Must be True for transactionAmount to be written. The serializer sets it on read only
        ''' when the attribute exists.
        ''' </summary>
        Private transactionAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: tipAmount = 2.5 with tipAmountSpecified = True writes tipAmount="2.5"; with the
        ''' flag False the attribute is absent and a reader sees 0 with the flag False.
        ''' </summary>
        Private tipAmountField As Double
        
        Private tipAmountFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property RedeemedOffers() As Offer()
            Get
                Return Me.redeemedOffersField
            End Get
            Set
                ' Assigns the array reference as given. Assigning Nothing omits the RedeemedOffers
                ' wrapper on output.
                Me.redeemedOffersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkoutToken() As String
            Get
                Return Me.checkoutTokenField
            End Get
            Set
                Me.checkoutTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paidAmount() As Double
            Get
                Return Me.paidAmountField
            End Get
            Set
                Me.paidAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paidAmountSpecified() As Boolean
            Get
                Return Me.paidAmountFieldSpecified
            End Get
            Set
                ' Nothing links this flag to paidAmount: assigning an amount leaves it False, and
                ' clearing it does not reset the amount.
                Me.paidAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatus() As String
            Get
                Return Me.paymentStatusField
            End Get
            Set
                Me.paymentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paymentStatusCode() As Integer
            Get
                Return Me.paymentStatusCodeField
            End Get
            Set
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                Return Me.paymentStatusCodeFieldSpecified
            End Get
            Set
                Me.paymentStatusCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatus() As String
            Get
                Return Me.externalPaymentStatusField
            End Get
            Set
                Me.externalPaymentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalPaymentStatusCode() As String
            Get
                Return Me.externalPaymentStatusCodeField
            End Get
            Set
                Me.externalPaymentStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionAmount() As Double
            Get
                Return Me.transactionAmountField
            End Get
            Set
                Me.transactionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property transactionAmountSpecified() As Boolean
            Get
                Return Me.transactionAmountFieldSpecified
            End Get
            Set
                Me.transactionAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tipAmount() As Double
            Get
                Return Me.tipAmountField
            End Get
            Set
                Me.tipAmountField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class processReceiptDataRequest
        
        ''' <summary>
        ''' Flattened repeated lineItem elements, one per array entry, with no wrapper. The property
        ''' shares its name with its element type lineItem, so inside this class an unqualified
        ''' lineItem refers to the property.
        ''' </summary>
        Private lineItemField() As lineItem
        
        ''' <summary>
        ''' Neither amount nor amountPaid has a ...Specified partner, so both are always written. A
        ''' zero goes out as amount="0", and a missing attribute on input reads as 0.
        ''' </summary>
        Private amountField As Double
        
        Private amountPaidField As Double
        
        ''' <summary>
        ''' Cashier, check and table values are optional strings, each omitted when Nothing.
        ''' </summary>
        Private cashierIdField As String
        
        Private cashierNameField As String
        
        Private checkNumberField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Carried with merchantId, as on the other requests.
        ''' </summary>
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        ''' <summary>
        ''' The "original" attributes are all optional strings with no cross-check between them;
        ''' each is written only when not Nothing.
        ''' </summary>
        Private originalMerchantTransactionRefIdField As String
        
        Private originalReceiptIdField As String
        
        ''' <summary>
        ''' This class names its reference attribute ...ReferenceId, whereas the other classes use
        ''' ...TransactionRefId. Code that maps between them cannot rely on a shared property name.
        ''' </summary>
        Private paydiantReferenceIdField As String
        
        Private receiptIdField As String
        
        ''' <summary>
        ''' Integer with no ...Specified partner, so it is always written, as 0 when unset. This
        ''' class assigns no meaning to particular values.
        ''' </summary>
        Private receiptTypeField As Integer
        
        ''' <summary>
        ''' Optional Double, emitted only while the flag on the next field is True. The same
        ''' binary-rounding caution as the other amounts applies.
        ''' </summary>
        Private savingsDiscountsField As Double
        
        ''' <summary>
        ''' XmlIgnore'd present-flag. Leaving it False drops savingsDiscounts from the XML even if
        ''' the value is non-zero.
        ''' </summary>
        Private savingsDiscountsFieldSpecified As Boolean
        
        Private storeLocationIdField As String
        
        Private tableNumberField As String
        
        ''' <summary>
        ''' Tax follows the optional-amount pattern: written only when taxSpecified is True, and
        ''' read as 0 with the flag False when absent.
        ''' </summary>
        Private taxField As Double
        
        Private taxFieldSpecified As Boolean
        
        ''' <summary>
        ''' Tip is optional here, while amount and amountPaid always appear. Set tipAmountSpecified
        ''' to include it.
        ''' </summary>
        Private tipAmountField As Double
        
        Private tipAmountFieldSpecified As Boolean
        
        Private terminalIdField As String
        
        Private originalPaydiantReferenceIdField As String
        
        ''' <summary>
        ''' Free-text description attribute; Nothing omits it.
        ''' </summary>
        Private otherTransactionTypeDescriptionField As String
        
        ''' <summary>
        ''' Enum attribute written by member name. Unknown text on input makes deserialization
        ''' throw, and an unset field holds the enum's zero value.
        ''' </summary>
        Private transactionSubTypeField As TransactionSubType
        
        ''' <summary>
        ''' Must be set True alongside transactionSubType, or the subtype attribute is left off the
        ''' request.
        ''' </summary>
        Private transactionSubTypeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lineItem")>  _
        Public Property lineItem() As lineItem()
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property amountPaid() As Double
            Get
                Return Me.amountPaidField
            End Get
            Set
                Me.amountPaidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierId() As String
            Get
                Return Me.cashierIdField
            End Get
            Set
                Me.cashierIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cashierName() As String
            Get
                Return Me.cashierNameField
            End Get
            Set
                Me.cashierNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property checkNumber() As String
            Get
                Return Me.checkNumberField
            End Get
            Set
                Me.checkNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantKey() As String
            Get
                Return Me.merchantKeyField
            End Get
            Set
                Me.merchantKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalMerchantTransactionRefId() As String
            Get
                Return Me.originalMerchantTransactionRefIdField
            End Get
            Set
                Me.originalMerchantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalReceiptId() As String
            Get
                Return Me.originalReceiptIdField
            End Get
            Set
                Me.originalReceiptIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantReferenceId() As String
            Get
                Return Me.paydiantReferenceIdField
            End Get
            Set
                Me.paydiantReferenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property receiptId() As String
            Get
                Return Me.receiptIdField
            End Get
            Set
                Me.receiptIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property receiptType() As Integer
            Get
                Return Me.receiptTypeField
            End Get
            Set
                ' Stores any Integer without range checks; validation, if any, happens outside
                ' this class.
                Me.receiptTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savingsDiscounts() As Double
            Get
                Return Me.savingsDiscountsField
            End Get
            Set
                Me.savingsDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property savingsDiscountsSpecified() As Boolean
            Get
                Return Me.savingsDiscountsFieldSpecified
            End Get
            Set
                Me.savingsDiscountsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property storeLocationId() As String
            Get
                Return Me.storeLocationIdField
            End Get
            Set
                Me.storeLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableNumber() As String
            Get
                Return Me.tableNumberField
            End Get
            Set
                Me.tableNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxSpecified() As Boolean
            Get
                Return Me.taxFieldSpecified
            End Get
            Set
                ' As with the other flags, the setter only records the Boolean and has no effect
                ' on the stored tax value.
                Me.taxFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tipAmount() As Double
            Get
                Return Me.tipAmountField
            End Get
            Set
                Me.tipAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipAmountSpecified() As Boolean
            Get
                Return Me.tipAmountFieldSpecified
            End Get
            Set
                Me.tipAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalId() As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property originalPaydiantReferenceId() As String
            Get
                Return Me.originalPaydiantReferenceIdField
            End Get
            Set
                Me.originalPaydiantReferenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property otherTransactionTypeDescription() As String
            Get
                Return Me.otherTransactionTypeDescriptionField
            End Get
            Set
                Me.otherTransactionTypeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property transactionSubType() As TransactionSubType
            Get
                Return Me.transactionSubTypeField
            End Get
            Set
                Me.transactionSubTypeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class processReceiptDataResponse
        
        ''' <summary>
        ''' The smallest response in this file: the status trio plus the two transaction references,
        ''' with no store, terminal or merchant identifiers.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Always written; an absent attribute on input leaves it 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private paydiantTransactionRefIdField As String
        
        ''' <summary>
        ''' Optional string attribute, Nothing when the reply omits it.
        ''' </summary>
        Private merchantTransactionRefIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusCode() As Integer
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property statusDetails() As String
            Get
                Return Me.statusDetailsField
            End Get
            Set
                Me.statusDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property paydiantTransactionRefId() As String
            Get
                Return Me.paydiantTransactionRefIdField
            End Get
            Set
                Me.paydiantTransactionRefIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property merchantTransactionRefId() As String
            Get
                Return Me.merchantTransactionRefIdField
            End Get
            Set
                Me.merchantTransactionRefIdField = value
            End Set
        End Property
    End Class
    
End Namespace
