' Event-argument classes that carry the outcome of asynchronous service calls to completion
' handlers, one class per operation. Each class stores the raw response array and passes the
' exception, cancellation flag and user state to AsyncCompletedEventArgs. Its Result property
' first calls RaiseExceptionIfNecessary, which throws if the call failed or was cancelled, and
' only then casts element 0 of the array to that operation's result type. All the constructors are
' Friend, so handlers outside this assembly can receive these objects but cannot create them. Some
' result types are shared: TabStored and LinkTab both return cLinkTabResult, and AddTab and
' UnLinkTab both return cAddTabResult.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposTabService

    ''' <summary>
    ''' Completion data for the RequestTransaction call; a handler should read Result only after
    ''' checking that Error is Nothing and Cancelled is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RequestTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The response array is kept by reference as passed in, and only element 0 is ever read.
        ''' If there is no error, an empty array makes Result throw IndexOutOfRangeException and a
        ''' Nothing array makes it throw NullReferenceException.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The error, cancelled flag and user state go to the base class, which exposes them to
        ''' handlers and checks them later in RaiseExceptionIfNecessary.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cRequestTransactionResult
            Get
                ' Throws before any cast is attempted: a recorded error comes out as a
                ' TargetInvocationException wrapping it, and a cancellation comes out as an
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing, and an element of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),cRequestTransactionResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RequestTransactionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Follows the same single-slot rule as the transaction args: element 0 holds the list
        ''' result, and any further elements are ignored.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' On a failed or cancelled list request, reading Result throws instead of returning
        ''' Nothing, so an unguarded read passes the failure on to the handler.
        ''' </summary>
        Public ReadOnly Property Result() As cRequestTransactionListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cRequestTransactionListResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OnLineTerminalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Because the constructor is Friend, instances can be created only inside this assembly,
        ''' and outside code receives them only through events.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cOnLineTerminalsResult
            Get
                ' Any error or cancellation is raised here, before the cast to
                ' cOnLineTerminalsResult is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cOnLineTerminalsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckRequestsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The results array must hold a cCheckRequestsResult at index 0 whenever exception is
        ''' Nothing and cancelled is False.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cCheckRequestsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast directly, with no type test, so a mismatched element fails
                ' with InvalidCastException when Result is read.
                Return CType(Me.results(0),cCheckRequestsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PostRequestResponseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The user state is passed through unchanged, so a handler can match this completion to
        ''' the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cPostRequestResponseResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The response to PostRequestResponse is unwrapped as a
                ' cPostRequestResponseResult.
                Return CType(Me.results(0),cPostRequestResponseResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLocationDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The array built by the caller is stored without copying, so later changes to it are
        ''' visible through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The result type is named cGetLocationsResult, not after the GetLocationData operation,
        ''' so search by that type name when tracing where the result is used.
        ''' </summary>
        Public ReadOnly Property Result() As cGetLocationsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLocationsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TabStoredCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' TabStored returns the same cLinkTabResult type as LinkTab, so code that reads one result
        ''' can read the other.
        ''' </summary>
        Public ReadOnly Property Result() As cLinkTabResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cLinkTabResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LinkTabCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cLinkTabResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to cLinkTabResult, the same type as in
                ' TabStoredCompletedEventArgs.
                Return CType(Me.results(0),cLinkTabResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNewTabsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This is read through the same guard as the other classes: a failed or cancelled call
        ''' throws here instead of returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As cGetNewTabsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetNewTabsResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemoveTabCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' For RemoveTab, the result is read from element 0 as a cRemoveTabResult.
        ''' </summary>
        Public ReadOnly Property Result() As cRemoveTabResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cRemoveTabResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTabCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' AddTab and UnLinkTab both expose cAddTabResult, so a change to that type affects both
        ''' completions.
        ''' </summary>
        Public ReadOnly Property Result() As cAddTabResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddTabResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnLinkTabCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' UnLinkTab returns cAddTabResult rather than a type of its own, so handlers use the same
        ''' fields as for AddTab.
        ''' </summary>
        Public ReadOnly Property Result() As cAddTabResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddTabResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' ServiceTest follows the same guard-then-cast sequence as every other class here.
        ''' </summary>
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class

End Namespace
