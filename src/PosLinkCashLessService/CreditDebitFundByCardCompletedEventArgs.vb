' Hands the reply of an asynchronous CreditDebitFundByCard call to its completion handler, using
' the same reply type as CreditDebitFund.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreditDebitFundByCardCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cCreditDebitFundResult
		Get
			' Check Error and Cancelled first: this call throws for either, so reading Result in a
			' failed handler raises an exception instead of returning Nothing.
			Me.RaiseExceptionIfNecessary
			Return CType(Me.results(0),cCreditDebitFundResult)
		End Get
	End Property
End Class
End Namespace
