' Each class wraps the outcome of one asynchronous web service call so that a completion handler
' can read it in typed form. Code in the same assembly builds an instance from four things: the
' raw result array, any error, the cancelled flag and the caller's user state. The last three go
' to AsyncCompletedEventArgs, and the class keeps the array. Two properties unpack fixed positions
' of that array: element 0 is the operation's return value and element 1 its response object. Both
' properties first let the base class throw for a failed or cancelled call, so a handler must
' check Error or Cancelled before reading them, or else catch the exception.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace CylanixWebService2
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
    ''' makes Visual Studio open the file as code rather than in a designer. The other nine classes
    ''' below have the same shape and differ only in the type their Result property casts element 0
    ''' to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RedeemRewardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference exactly as handed to the constructor, with no copy and no
        ''' length check. After a successful call it must have at least two entries, or the getters
        ''' below fail with IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one. The base class exposes the
        ''' exception, cancelled flag and state as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, or an InvalidOperationException when it was cancelled. As a
                ' result, the array is indexed only for a call that neither failed nor was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                ' CType on a Nothing entry yields Nothing rather than throwing, while an entry of
                ' another type throws InvalidCastException.
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the second entry. For a results array {r, resp}, Result returns r and
                ' response returns resp.
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RedeemPointsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same slot layout as above: slot 0 is a CylanixHostResult, slot 1 a
        ''' CylanixHostResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the reward class. Because the array is kept by reference, a later
        ''' change to that array by its builder would show through both properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException instead of
                ' returning an empty value; test Cancelled first to avoid it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                ' The check runs again on every property read, so reading response alone, without
                ' Result, still throws for a failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RedeemPointsRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The points refund shares the redemption layout: the return value is first and the
        ''' response second.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                ' The thrown TargetInvocationException carries the service error as its
                ' InnerException, so a handler that catches it must unwrap it to see the actual
                ' fault.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyBalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Balance differs from the redemption classes: slot 0 is cast to EMoney, not
        ''' CylanixHostResult, so handlers must not assume a common result type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the type read from the array differs from the redemption classes; the base
        ''' arguments are handled identically.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EMoney
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to EMoney. A handler moved here from a redemption event must change the
                ' type it assigns Result to, or the conversion fails.
                Return CType(Me.results(0),EMoney)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' All ten classes cast element 1 to the same response type, so one routine taking
                ' that type can serve every handler.
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyPurchaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Purchase returns a CylanixHostResult in slot 0, unlike deposit and balance, which
        ''' return EMoney.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The two casts are independent: response can return a value even when element 0
                ' is Nothing.
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyPurchaseRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot layout; slot 0 is a CylanixHostResult.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: for a successful purchase refund with results {hostResult,
                ' hostResponse}, this returns hostResult and response returns hostResponse. With
                ' Cancelled True, both getters throw before touching the array.
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyRedeemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Redeem and its refund keep the CylanixHostResult result type, unlike deposit.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyRedeemRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The e-money redemption refund uses the same two-entry layout and result type as the
        ''' redemption itself.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' As with the balance class, deposit's first entry is EMoney, while response keeps the
        ''' shared response type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EMoney
            Get
                Me.RaiseExceptionIfNecessary
                ' An entry that isn't an EMoney instance throws InvalidCastException when a
                ' handler reads this property, not when the arguments are built, because the
                ' constructor stores the array unchecked.
                Return CType(Me.results(0),EMoney)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EMoneyDepositRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The deposit refund also yields EMoney in slot 0, matching deposit rather than the other
        ''' refunds, which yield CylanixHostResult.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EMoney
            Get
                Me.RaiseExceptionIfNecessary
                ' Since the cast happens here rather than in the constructor, an unexpected entry
                ' fails only for a handler that actually reads Result.
                Return CType(Me.results(0),EMoney)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' As in every getter, the guard comes before the index, so a failed or cancelled
                ' deposit refund never reaches the array.
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
End Namespace
