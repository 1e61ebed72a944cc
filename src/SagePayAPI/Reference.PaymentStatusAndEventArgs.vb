' Defines the XML-serializable record returned by a payment status check, plus the completion
' arguments handed to callers when each asynchronous web-service operation finishes. Each
' event-args class receives the raw results array along with any error, the cancellation flag and
' the caller's state, and passes the last three to AsyncCompletedEventArgs. Reading Result first
' calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of returning data.
' Otherwise the first array element is cast to the operation's response type.
' PaymentStatusCompletedEventArgs yields CheckPaymentStatusResponse,
' BulkCloudPaymentsStatusCompletedEventArgs yields BulkCloudPaymentsResponse, and the other four
' yield PaymentResponse.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SagePayAPI
    
    ''' <summary>
    ''' Holds the outcome of a status check. The XmlType namespace tells the XML serializer which
    ''' namespace this type's elements belong to, so changing it would stop responses in that
    ''' namespace from binding here. Every member is a String, including date, time, value and
    ''' gratuity, so nothing is parsed or validated in this class and callers must convert values
    ''' themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ws.payrouter.net/")>  _
    Public Class CheckPaymentStatusResponse
        
        ''' <summary>
        ''' Each backing field starts as Nothing and stays Nothing when its element is absent from
        ''' the response, so readers should allow for Nothing on any property.
        ''' </summary>
        Private responseCodeField As String
        
        Private messageField As String
        
        Private errorNumberField As String
        
        Private paymentReferenceField As String
        
        Private transactionDateField As String
        
        Private transactionTimeField As String
        
        Private tenderTypeField As String
        
        Private transactionTypeField As String
        
        Private currencyCodeField As String
        
        ''' <summary>
        ''' The amount is stored as received text; no numeric format or currency scale is enforced
        ''' here.
        ''' </summary>
        Private transactionValueField As String
        
        Private operatorIdField As String
        
        Private departmentIdField As String
        
        Private deviceIdField As String
        
        Private authCodeField As String
        
        Private cardSchemeField As String
        
        Private tokenField As String
        
        Private authMessageField As String
        
        Private panIINField As String
        
        Private panLastFourField As String
        
        Private gratuityField As String
        
        ''' <summary>
        ''' The properties are plain pass-throughs. With no XmlElement attribute renaming them, the
        ''' serializer uses the public property names as element names, so renaming a property
        ''' changes which element it reads.
        ''' </summary>
        Public Property ResponseCode() As String
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property ErrorNumber() As String
            Get
                Return Me.errorNumberField
            End Get
            Set
                Me.errorNumberField = value
            End Set
        End Property
        
        Public Property PaymentReference() As String
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                Me.paymentReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date and time arrive as two separate strings, and combining or parsing them is left to
        ''' the caller.
        ''' </summary>
        Public Property TransactionDate() As String
            Get
                Return Me.transactionDateField
            End Get
            Set
                Me.transactionDateField = value
            End Set
        End Property
        
        Public Property TransactionTime() As String
            Get
                Return Me.transactionTimeField
            End Get
            Set
                Me.transactionTimeField = value
            End Set
        End Property
        
        Public Property TenderType() As String
            Get
                Return Me.tenderTypeField
            End Get
            Set
                Me.tenderTypeField = value
            End Set
        End Property
        
        Public Property TransactionType() As String
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
            End Set
        End Property
        
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is returned exactly as stored. For example, "12.50" stays text, and a string
        ''' comparison would place "9.00" after "12.50", so convert the value before comparing or
        ''' summing.
        ''' </summary>
        Public Property TransactionValue() As String
            Get
                Return Me.transactionValueField
            End Get
            Set
                Me.transactionValueField = value
            End Set
        End Property
        
        Public Property OperatorId() As String
            Get
                Return Me.operatorIdField
            End Get
            Set
                Me.operatorIdField = value
            End Set
        End Property
        
        Public Property DepartmentId() As String
            Get
                Return Me.departmentIdField
            End Get
            Set
                Me.departmentIdField = value
            End Set
        End Property
        
        Public Property DeviceId() As String
            Get
                Return Me.deviceIdField
            End Get
            Set
                Me.deviceIdField = value
            End Set
        End Property
        
        Public Property AuthCode() As String
            Get
                Return Me.authCodeField
            End Get
            Set
                Me.authCodeField = value
            End Set
        End Property
        
        Public Property CardScheme() As String
            Get
                Return Me.cardSchemeField
            End Get
            Set
                Me.cardSchemeField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property AuthMessage() As String
            Get
                Return Me.authMessageField
            End Get
            Set
                Me.authMessageField = value
            End Set
        End Property
        
        Public Property PanIIN() As String
            Get
                Return Me.panIINField
            End Get
            Set
                Me.panIINField = value
            End Set
        End Property
        
        Public Property PanLastFour() As String
            Get
                Return Me.panLastFourField
            End Get
            Set
                Me.panLastFourField = value
            End Set
        End Property
        
        Public Property Gratuity() As String
            Get
                Return Me.gratuityField
            End Get
            Set
                Me.gratuityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous add-payment call to its completion handler, exposing
    ''' the service's reply through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference passed to the constructor, not a copy. Only element 0 is ever
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. Exception, cancelled and userState
        ''' go to the base class, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PaymentResponse
            Get
                ' If Error is set, this throws a TargetInvocationException wrapping it. If
                ' Cancelled is True, it throws an InvalidOperationException. Either way, results
                ' is never touched for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType on a reference type succeeds only when element 0 is a PaymentResponse or
                ' Nothing, and otherwise throws InvalidCastException. For results = {reply},
                ' Result returns reply itself.
                Return CType(Me.results(0),PaymentResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous update-payment call. They behave the same as the
    ''' add-payment version and return the same response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create one. Error, cancellation and user state are stored
        ''' by the base class, and the results array is stored by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PaymentResponse
            Get
                ' Throws before any result is read when the call failed or was cancelled, so
                ' handlers should check Error and Cancelled first if they want to avoid
                ' exceptions.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PaymentResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous delete-payment call. The service reply is again
    ''' read as a PaymentResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeletePaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PaymentResponse
            Get
                ' A successful call needs a non-empty results array here, because element 0 is
                ' read directly.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PaymentResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous status check. Unlike the payment operations, Result
    ''' is typed as CheckPaymentStatusResponse, so handlers receive the string fields defined above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PaymentStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class receives the error, cancellation flag and user state. Only the results
        ''' array is kept in this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CheckPaymentStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CheckPaymentStatusResponse. Any other element type raises
                ' InvalidCastException when Result is read.
                Return CType(Me.results(0),CheckPaymentStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous split-payment call, with a PaymentResponse result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SplitPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PaymentResponse
            Get
                ' Rethrows a stored error or reports cancellation before reading the array, as the
                ' other Result properties do.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PaymentResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous bulk status request. Result is typed as
    ''' BulkCloudPaymentsResponse rather than the single-payment types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BulkCloudPaymentsStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BulkCloudPaymentsResponse
            Get
                ' Throws when the request failed or was cancelled. Otherwise control falls through
                ' to read element 0.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to BulkCloudPaymentsResponse. Nothing passes through
                ' unchanged, and any other type raises InvalidCastException.
                Return CType(Me.results(0),BulkCloudPaymentsResponse)
            End Get
        End Property
    End Class
    
End Namespace
