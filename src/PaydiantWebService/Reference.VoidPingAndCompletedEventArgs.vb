' Defines XML message classes for two point-of-sale gateway operations, voiding a transaction and
' pinging connectivity, plus a family of completion argument classes for the asynchronous forms of
' many service operations. Each message class is a plain property bag. XmlSerializer maps its
' values onto attributes of one element in the namespace named in its XmlTypeAttribute, and only
' merchantTransactionData is written as a nested element. Each completion class wraps the object
' array, error, cancellation flag and user state of a finished call. Its Result property rethrows
' any failure before casting the first array slot to the operation's response type, so handlers
' should check Error and Cancelled, or catch, before reading Result. Option Strict Off permits
' implicit narrowing conversions and late binding in this file, while Option Explicit On still
' demands that every variable be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class voidTransactionRequest
        
        ''' <summary>
        ''' Request for a void. XmlSerializer writes this object as a child element, while every
        ''' other property below carries XmlAttributeAttribute and becomes an attribute of the
        ''' request element itself. A property left as Nothing is omitted from the XML rather than
        ''' sent as an empty attribute. An empty string, by contrast, is sent as an attribute with
        ''' no text.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        ''' <summary>
        ''' The string fields hold exactly what the caller assigned. No trimming, length check or
        ''' format check happens anywhere in this class, so malformed identifiers reach the wire
        ''' unchanged.
        ''' </summary>
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Held as an ordinary String and serialized like the other attributes, so its value
        ''' appears in plain form in the request XML and in any log of that XML.
        ''' </summary>
        Private merchantKeyField As String
        
        Private merchantTransactionRefIdField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paydiantTransactionRefIdField As String
        
        '''<remarks/>
        Public Property merchantTransactionData() As MerchantTransactionData
            Get
                Return Me.merchantTransactionDataField
            End Get
            Set
                ' Assigning Nothing here removes the nested element from the next serialized
                ' request. The property has no default instance, so a new request starts without
                ' it.
                Me.merchantTransactionDataField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class voidTransactionResponse
        
        ''' <summary>
        ''' Response to a void, filled in by XmlSerializer when the reply is read. Attributes absent
        ''' from the reply leave their fields at the type default: Nothing for strings, 0 for
        ''' Integer fields and False for the Specified flag. Only merchantTransactionData is read
        ''' from a child element.
        ''' </summary>
        Private merchantTransactionDataField As MerchantTransactionData
        
        Private checkoutTokenField As String
        
        Private merchantIdField As String
        
        Private merchantTransactionRefIdField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Integer with no Specified companion, so it is always written when serialized and stays 0
        ''' when the reply lacks the attribute. A reply that really carries 0 and one that omits it
        ''' look the same here. A non-numeric attribute value makes deserialization fail instead of
        ''' leaving 0.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        Private paymentStatusField As String
        
        ''' <summary>
        ''' Unlike statusCode, this Integer is paired with paymentStatusCodeFieldSpecified, which
        ''' XmlSerializer consults to decide whether the attribute exists at all.
        ''' </summary>
        Private paymentStatusCodeField As Integer
        
        ''' <summary>
        ''' False by default. When a reply contains paymentStatusCode="3", XmlSerializer sets the
        ''' code to 3 and this flag to True. When the attribute is absent, the code stays 0 and the
        ''' flag stays False, which is the only way to tell a real 0 from a missing value.
        ''' </summary>
        Private paymentStatusCodeFieldSpecified As Boolean
        
        Private externalPaymentStatusField As String
        
        ''' <summary>
        ''' Kept as a String even though paymentStatusCode is an Integer, so whatever text the reply
        ''' carries is accepted without parsing and never causes a deserialization error.
        ''' </summary>
        Private externalPaymentStatusCodeField As String
        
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
                ' Plain store with no range check; negative values and 0 serialize just like any
                ' other number.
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
                ' Setting the code alone does not set paymentStatusCodeSpecified. With the code
                ' set to 5 and the flag still False, XmlSerializer writes no paymentStatusCode
                ' attribute, so both must be set for the value to be sent.
                Me.paymentStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paymentStatusCodeSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute keeps this flag from appearing as an attribute of its own;
                ' the serializer uses it only through its naming link to paymentStatusCode.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class pingPosGatewayConnectivityRequest
        
        ''' <summary>
        ''' Ping request carrying merchant, store and terminal identifiers plus five free-form
        ''' terminal info strings. Every property is an attribute and none is a nested element, so
        ''' the request serializes as a single element with no children whose attributes are the
        ''' non-Nothing values.
        ''' </summary>
        Private merchantIdField As String
        
        Private merchantKeyField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
        ''' <summary>
        ''' The five terminalInfo slots are independent: none depends on another being set, and any
        ''' slot left as Nothing is dropped from the XML. Filling only slots 1 and 3 sends exactly
        ''' two of these attributes.
        ''' </summary>
        Private terminalInfo1Field As String
        
        Private terminalInfo2Field As String
        
        Private terminalInfo3Field As String
        
        Private terminalInfo4Field As String
        
        Private terminalInfo5Field As String
        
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
        Public Property terminalInfo1() As String
            Get
                Return Me.terminalInfo1Field
            End Get
            Set
                Me.terminalInfo1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalInfo2() As String
            Get
                Return Me.terminalInfo2Field
            End Get
            Set
                Me.terminalInfo2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalInfo3() As String
            Get
                Return Me.terminalInfo3Field
            End Get
            Set
                Me.terminalInfo3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalInfo4() As String
            Get
                Return Me.terminalInfo4Field
            End Get
            Set
                Me.terminalInfo4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property terminalInfo5() As String
            Get
                Return Me.terminalInfo5Field
            End Get
            Set
                Me.terminalInfo5Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class pingPosGatewayConnectivityResponse
        
        ''' <summary>
        ''' Ping reply. As in the void response, missing string attributes read back as Nothing and
        ''' missing Integer attributes as 0, since neither Integer here has a Specified flag.
        ''' </summary>
        Private merchantIdField As String
        
        ''' <summary>
        ''' The interval count and its unit arrive as two separate attributes and only make sense
        ''' together. Because this is a plain Integer, a reply without the attribute leaves 0 while
        ''' the unit stays Nothing. That cannot be told apart from a reply that sent a count of 0
        ''' and no unit.
        ''' </summary>
        Private nextIdlePingRequestField As Integer
        
        ''' <summary>
        ''' Free text rather than an enumeration, so any unit string the reply carries is accepted
        ''' unchanged. Converting it, together with nextIdlePingRequest, into a timer value is left
        ''' to the caller.
        ''' </summary>
        Private nextIdlePingRequestUnitField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Follows the same 0-when-absent rule as statusCode in the void response. The status and
        ''' statusDetails strings are separate values that nothing here keeps consistent with this
        ''' number.
        ''' </summary>
        Private statusCodeField As Integer
        
        Private statusDetailsField As String
        
        Private storeLocationIdField As String
        
        Private terminalIdField As String
        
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
        Public Property nextIdlePingRequest() As Integer
            Get
                Return Me.nextIdlePingRequestField
            End Get
            Set
                Me.nextIdlePingRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property nextIdlePingRequestUnit() As String
            Get
                Return Me.nextIdlePingRequestUnitField
            End Get
            Set
                Me.nextIdlePingRequestUnitField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveRefundReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the asynchronous refund-receipt call. The array is kept as passed,
        ''' by reference, so later changes to the caller's array show through Result; only index 0
        ''' is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only code in this assembly can build these arguments. The base
        ''' AsyncCompletedEventArgs stores exception, cancelled and userState and exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As retrieveRefundReceiptResponse
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, else an InvalidOperationException when Cancelled is True. Result
                ' therefore never returns a value for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType rather than TryCast. If results(0) holds another type this throws
                ' InvalidCastException, and if it holds Nothing the property returns Nothing. An
                ' empty or Nothing array fails on the index before the cast is reached.
                Return CType(Me.results(0),retrieveRefundReceiptResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class refreshCheckoutTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as the refund-receipt arguments. Here the first slot is expected to hold a
        ''' refreshCheckoutTokenResponse, and any further slots in the array are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As refreshCheckoutTokenResponse
            Get
                ' Reading Result inside a completion handler for a failed call throws from this
                ' line. Handlers that only need UserState or Error can avoid touching Result
                ' altogether.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),refreshCheckoutTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveConsumerInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The results array is the only state this class adds; everything else lives in the base
        ''' class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As retrieveConsumerInformationResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With a one-element array holding a retrieveConsumerInformationResponse, no error
                ' and Cancelled False, the check above passes and that object is returned. The
                ' same array with Cancelled True throws before the cast is reached.
                Return CType(Me.results(0),retrieveConsumerInformationResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class processTransactionAndConfirmationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result is computed on each read, not cached, so every read repeats the error check and
        ''' cast. Two reads of a successful call return the same object from slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As processTransactionAndConfirmationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),processTransactionAndConfirmationResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updatePurchaseTicketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The constructor does not check the array, so a Nothing array is stored without complaint
        ''' and only fails when Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As updatePurchaseTicketResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Because Error is checked first, a call that both failed and was marked cancelled
                ' surfaces as a TargetInvocationException, with the original exception available
                ' through InnerException.
                Return CType(Me.results(0),updatePurchaseTicketResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class voidTransactionByTenderIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for the void-by-tender-id call. Result reads slot 0 only after the failure
        ''' check, as in the other argument classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As voidTransactionByTenderIdResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off the CType is still a checked conversion. A slot holding
                ' an object of an unrelated type throws InvalidCastException rather than yielding
                ' Nothing.
                Return CType(Me.results(0),voidTransactionByTenderIdResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class processRefundAndConfirmationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UserState is whatever object was supplied when the call was started, passed through
        ''' untouched. This lets one handler tell apart several outstanding refund-and-confirmation
        ''' calls.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As processRefundAndConfirmationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),processRefundAndConfirmationResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class releaseCheckoutTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for the release-checkout-token call. The class adds nothing beyond the stored
        ''' array and Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As releaseCheckoutTokenResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),releaseCheckoutTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveTransactionConfirmationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for retrieving transaction confirmations, plural. This is a separate type from
        ''' retrieveTransactionConfirmationCompletedEventArgs further down, and each casts slot 0 to
        ''' its own response type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As retrieveTransactionConfirmationsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),retrieveTransactionConfirmationsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Cancelled here is the base-class flag for the asynchronous call itself, set through the
        ''' constructor. It is unrelated to the outcome of the cancel-transaction operation, which
        ''' arrives through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cancelTransactionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cancelTransactionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RetrieveTransactionMetadataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Named with a leading capital, unlike most of its neighbours. The name is used as it
        ''' stands, and the behaviour matches the other argument classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveTransactionMetadataResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveTransactionMetadataResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obtainCheckoutTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for obtaining a checkout token. Result returns the single object in slot 0,
        ''' shared with any other reader of the same arguments.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As obtainCheckoutTokenResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),obtainCheckoutTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class processTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for processTransaction. This is distinct from
        ''' processTransactionAndConfirmationCompletedEventArgs above, though both follow the same
        ''' error-check-then-cast order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As processTransactionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),processTransactionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fullTransactionReversalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Full-reversal arguments. The by-tender-id reversal further down has its own class and
        ''' response type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fullTransactionReversalResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fullTransactionReversalResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Error can be read without triggering any exception, so a handler can log Error and skip
        ''' Result entirely when Error is not Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateTransactionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateTransactionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class fullTransactionReversalByTenderIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fullTransactionReversalByTenderIdResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fullTransactionReversalByTenderIdResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RetrieveDataAccessAndFlowRuleSpecificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read, even when the array carries more entries. A two-element array
        ''' returns its first element and ignores the second.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveDataAccessAndFlowRuleSpecificationsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveDataAccessAndFlowRuleSpecificationsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveTransactionConfirmationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Arguments for retrieving a single confirmation, separate from the plural
        ''' retrieveTransactionConfirmations class earlier.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As retrieveTransactionConfirmationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),retrieveTransactionConfirmationResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class processReceiptDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Receipt-data arguments. Nothing is cached, so each Result read repeats the error check.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As processReceiptDataResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),processReceiptDataResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class voidTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for the void operation whose response class appears earlier in this
        ''' file. Result hands back that voidTransactionResponse with its paymentStatusCodeSpecified
        ''' flag as the serializer left it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As voidTransactionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),voidTransactionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pingPosGatewayConnectivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for the ping, returning the pingPosGatewayConnectivityResponse
        ''' defined earlier in this file.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As pingPosGatewayConnectivityResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' On success this returns the ping response, whose nextIdlePingRequest and unit
                ' the caller can read. On error or cancellation the check above throws first, so
                ' no response is produced.
                Return CType(Me.results(0),pingPosGatewayConnectivityResponse)
            End Get
        End Property
    End Class
    
End Namespace
