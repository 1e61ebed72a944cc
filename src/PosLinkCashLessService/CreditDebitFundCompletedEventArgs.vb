' Hands the reply of an asynchronous CreditDebitFund call to its completion handler. The base
' class keeps the error, the cancellation and the caller's state.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreditDebitFundCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cCreditDebitFundResult
		Get
			Me.RaiseExceptionIfNecessary
			' Element 0 of the results array is the service's return value. It is cast, not
			' converted, so any other type there throws InvalidCastException.
			Return CType(Me.results(0),cCreditDebitFundResult)
		End Get
	End Property
End Class
End Namespace
