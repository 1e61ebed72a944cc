' Hands the reply of an asynchronous AddTransactionDetails call to its completion handler. The
' base class keeps the error, the cancellation flag and the caller's state, and this class keeps
' the decoded reply.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddTransactionDetailsCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cAddTransactionDetailsResult
		Get
			' Throws if the call failed (Error wrapped in a TargetInvocationException) or was
			' cancelled (InvalidOperationException), so Result can only be read after a successful
			' completion.
			Me.RaiseExceptionIfNecessary
			Return CType(Me.results(0),cAddTransactionDetailsResult)
		End Get
	End Property
End Class
End Namespace
