' Three event-argument classes carry the outcome of asynchronous ledger-deposit and
' transaction-detail calls to their completion handlers. Each stores the raw results array along
' with the error, cancellation flag and user state, which go to AsyncCompletedEventArgs. Its typed
' Result property checks the base class's error and cancellation state before reading element 0 of
' the array.
Namespace PosLinkLedgerDepositWebService

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class RemoveLedgerDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the return values of the finished call as received; only element 0 is ever read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in the same assembly can build these; the error, cancelled flag and
        ''' caller's user state are kept by the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cLedgerDepositResult
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled, so no result from a failed call
                ' is returned.
                Me.RaiseExceptionIfNecessary()
                ' An empty array raises IndexOutOfRangeException, a Nothing element yields
                ' Nothing, and another type raises InvalidCastException.
                Return CType(Me.results(0), cLedgerDepositResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AddNewLedgerDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cLedgerDepositResult
            Get
                Me.RaiseExceptionIfNecessary()
                ' Same guard-then-cast order as RemoveLedgerDepositCompletedEventArgs.Result.
                Return CType(Me.results(0), cLedgerDepositResult)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class PosLinkAddTransactionDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As cServiceCallResult
            Get
                Me.RaiseExceptionIfNecessary()
                ' Same guard-then-cast order, but the element is read as a cServiceCallResult
                ' instead of a cLedgerDepositResult.
                Return CType(Me.results(0), cServiceCallResult)
            End Get
        End Property
    End Class
End Namespace
