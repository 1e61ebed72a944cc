' Wraps the outcome of each asynchronous web-service call in its own event-arguments class, so a
' completion handler can read a typed value instead of a raw object array. Every class takes four
' values in a Friend constructor: the reply values, the error, the cancelled flag and the caller's
' state object. It passes the last three to AsyncCompletedEventArgs and keeps the array. Its
' read-only Result property first calls RaiseExceptionIfNecessary, so a failed or cancelled call
' throws rather than yielding a value. Only after that does it cast the first array element to the
' class's result type. Several classes share one result type, as the menu, order, voucher and
' web-order classes show, so handlers for related calls can share the code that follows Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI

    ''' <summary>
    ''' The three attributes affect tooling only. The debugger steps over these members instead of
    ''' into them, and the designer category makes the IDE open the type in the code editor. The
    ''' same set is repeated on every class below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderDatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values exactly as handed to the constructor. Only element 0 is ever
        ''' read, through Result, and no other member touches the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; a handler receives them
        ''' ready-made and cannot alter what they carry.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to come first.
            ' AsyncCompletedEventArgs keeps the error, the cancelled flag and the user state,
            ' which back Error, Cancelled and UserState and drive RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself, not a copy, so a later change to its elements by
            ' the code that passed it shows through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetOrderDatesResult
            Get
                ' Throws before any cast if the call failed or was cancelled. A non-null error is
                ' checked first and comes out wrapped in a TargetInvocationException; only then
                ' does the cancelled flag give an InvalidOperationException. A handler that wants
                ' no exception should test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Reads the first element only. An empty array throws IndexOutOfRangeException, a
                ' Nothing array throws NullReferenceException, and an element of an unrelated type
                ' throws InvalidCastException.
                Return CType(Me.results(0),cGetOrderDatesResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMenuByPriceLevelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so a handler cannot reach any element past index 0; the class exposes nothing
        ''' of the reply but the single typed value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns cGetGetMenuResult, the same type as the three other menu classes below. One
        ''' handler body can therefore process the result of any of those four calls.
        ''' </summary>
        Public ReadOnly Property Result() As cGetGetMenuResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element passes the reference cast and comes back as Nothing, so a call
                ' that succeeded can still give no result object.
                Return CType(Me.results(0),cGetGetMenuResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMenuByPriceLevelV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Takes its arguments in the same order as every other constructor here: reply values,
        ''' error, cancelled flag, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Differs from GetMenuByPriceLevelCompletedEventArgs only in the class name and so the
        ''' event it travels with; the Result type and the extraction are identical.
        ''' </summary>
        Public ReadOnly Property Result() As cGetGetMenuResult
            Get
                ' Not cached. Every read of Result repeats this check and the cast, so reading it
                ' twice on a failed call throws twice.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetGetMenuResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMenuV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Me is needed because the parameter of the same name hides the field inside the
            ' constructor; a bare results = results would assign the parameter to itself and leave
            ' the field Nothing.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetGetMenuResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Even with Option Strict Off, a CType from Object to a class type succeeds only
                ' when the element is that class or derived from it; no value conversion is
                ' attempted.
                Return CType(Me.results(0),cGetGetMenuResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMenuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here checks that the array is non-empty or holds the right type; such problems
        ''' surface only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetGetMenuResult
            Get
                ' Because this check precedes the cast, a failed call always reports its own
                ' error, never an index or cast error from a bad array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetGetMenuResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The only value-type Result in this file, so unlike the object results elsewhere it can
        ''' never be Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean goes through the Visual Basic conversion rules rather than a
                ' plain unbox. A Nothing element yields False, a number such as 3 yields True, 0
                ' yields False, and the string "True" is parsed, while a string that is not a
                ' Boolean throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGiftCardDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState comes back unchanged as UserState, which lets a handler tell apart several
        ''' gift card lookups running at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetGiftCardDetailsResult
            Get
                ' A cancelled lookup throws InvalidOperationException here even though no error
                ' was recorded.
                Me.RaiseExceptionIfNecessary
                ' The returned object is whatever the reply put first; this class does no checking
                ' of its contents.
                Return CType(Me.results(0),cGetGiftCardDetailsResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCompanyAccountDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' cGetCompanyAccountDetailsResult is used by this class alone among those here.
        ''' </summary>
        Public ReadOnly Property Result() As cGetCompanyAccountDetailsResult
            Get
                ' A caller catching the thrown TargetInvocationException finds the original error
                ' in its InnerException, the same object exposed by Error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetCompanyAccountDetailsResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned, since no other member writes it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetCustomerResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: a one-element array whose element is a cGetCustomerResult returns that
                ' object, while a zero-length array fails on the index before any cast.
                Return CType(Me.results(0),cGetCustomerResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Has its own result type, distinct from the cUpdateCustomerResult of
        ''' UpdateCustomerCompletedEventArgs below, so the two update events cannot share typed
        ''' handling after Result.
        ''' </summary>
        Public ReadOnly Property Result() As cUpdateCustomerFieldsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cUpdateCustomerFieldsResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception is Nothing for a successful call; only a non-null value, or a True cancelled
        ''' flag, makes Result throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cUpdateCustomerResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Any elements beyond index 0 stay in the field but are never read.
                Return CType(Me.results(0),cUpdateCustomerResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddDeliveryLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction never inspects the array, so building these arguments cannot fail on a
        ''' malformed reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cast when the arguments are built. A wrong element type is found only when a
        ''' handler reads this property.
        ''' </summary>
        Public ReadOnly Property Result() As cAddDeliveryLocationResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddDeliveryLocationResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' First of five classes here whose Result is cAddOrderResult: AddOrder, AddOrderV1,
        ''' AddOrderV2, AddOrderV3 and AAA_AddDummyOrder. Order handlers can therefore share code
        ''' after this property.
        ''' </summary>
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderV1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same type and extraction as AddOrderCompletedEventArgs; only the class, and so the event
        ''' it belongs to, differs.
        ''' </summary>
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetLocationStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps cancelled and exception separately, and RaiseExceptionIfNecessary
        ''' tests the exception first when both are set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On a failure this property throws, so no result is reachable through it, even if the
        ''' array happens to hold one.
        ''' </summary>
        Public ReadOnly Property Result() As cSetLocationStatusResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSetLocationStatusResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                ' The checks run in the same order as in the other order classes. A Nothing array
                ' on a failed call still reports the error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cancel-order reply is separate from the Cancelled flag. Cancelled means the
        ''' asynchronous call itself was cancelled, and then this property throws instead of
        ''' returning a cCancelOrderResult.
        ''' </summary>
        Public ReadOnly Property Result() As cCancelOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCancelOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                ' As in the other order classes, a Nothing element returns Nothing here rather
                ' than throwing.
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListVouchersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The whole reply comes back as one cListVouchersResult at index 0; further slots, if any,
        ''' are not read.
        ''' </summary>
        Public ReadOnly Property Result() As cListVouchersResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cListVouchersResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AAA_AddDummyOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares cAddOrderResult with the four AddOrder classes above, so the same handling
        ''' applies to its value.
        ''' </summary>
        Public ReadOnly Property Result() As cAddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddOrderResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckVoucherCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' cCheckVoucherCodeResult is also the Result type of UseVoucherCodeCompletedEventArgs
        ''' below, so checking and using a code yield the same shape of result.
        ''' </summary>
        Public ReadOnly Property Result() As cCheckVoucherCodeResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCheckVoucherCodeResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UseVoucherCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as cCheckVoucherCodeResult rather than a type of its own, so a handler reading it
        ''' gets the same members as after a voucher check.
        ''' </summary>
        Public ReadOnly Property Result() As cCheckVoucherCodeResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCheckVoucherCodeResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetPollModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like every constructor here, it only stores its arguments and does no validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' cPollResult appears only on this class here.
        ''' </summary>
        Public ReadOnly Property Result() As cPollResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing; a successful call is no guarantee of a
                ' non-null result.
                Return CType(Me.results(0),cPollResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWebOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares cGetWebOrdersResult with GetWebOrdersForCustomerCompletedEventArgs below.
        ''' </summary>
        Public ReadOnly Property Result() As cGetWebOrdersResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The single object at index 0 carries the whole reply; this class does not look
                ' inside it.
                Return CType(Me.results(0),cGetWebOrdersResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWebOrdersForCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same result type as GetWebOrdersCompletedEventArgs, so code written for that result can
        ''' take this one unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As cGetWebOrdersResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetWebOrdersResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetOrdersPolledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array is stored as given, so null or empty input is accepted here and fails only on
        ''' a later read of Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' cSetOrdersPolledResult is used only by this class.
        ''' </summary>
        Public ReadOnly Property Result() As cSetOrdersPolledResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast errors show up as InvalidCastException from this line, after the error and
                ' cancellation checks have passed.
                Return CType(Me.results(0),cSetOrdersPolledResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the same four-value contract as every other constructor in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddPaymentResult
            Get
                ' On a failed call the payment error arrives wrapped in TargetInvocationException;
                ' unwrap InnerException or read Error to see it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddPaymentResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PollWebOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns cPollWebOrdersResult, a separate type from the cGetWebOrdersResult of the two
        ''' order-list classes above.
        ''' </summary>
        Public ReadOnly Property Result() As cPollWebOrdersResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Re-evaluated on every read, so repeated access performs the check and cast each
                ' time.
                Return CType(Me.results(0),cPollWebOrdersResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalcAdjustmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' cCalcAdjustmentsResult belongs to this class alone.
        ''' </summary>
        Public ReadOnly Property Result() As cCalcAdjustmentsResult
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException; the handler
                ' must look at Cancelled to avoid it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cCalcAdjustmentsResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceiveDeliverooOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here tells one call apart from another except the userState passed in, which
        ''' comes back as UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as cResult, which no other class in this file uses.
        ''' </summary>
        Public ReadOnly Property Result() As cResult
            Get
                Me.RaiseExceptionIfNecessary
                ' As everywhere above, only element 0 is read, and a Nothing element passes
                ' through as Nothing.
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
End Namespace
