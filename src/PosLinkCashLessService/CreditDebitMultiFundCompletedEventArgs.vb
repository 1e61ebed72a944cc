' Hands the reply of an asynchronous multi-fund credit or debit call to its completion handler,
' with one overall result wrapping a result for each fund.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreditDebitMultiFundCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cCreditDebitMultiFundResult
		Get
			Me.RaiseExceptionIfNecessary
			' Only element 0 is read. Per-fund results are nested inside that object, not held as
			' further array elements.
			Return CType(Me.results(0),cCreditDebitMultiFundResult)
		End Get
	End Property
End Class
End Namespace
