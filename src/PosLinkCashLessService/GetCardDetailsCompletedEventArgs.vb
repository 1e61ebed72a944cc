' Hands the reply of an asynchronous GetCardDetails call to its completion handler, which carries
' the customer record found for a card.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCardDetailsCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cGetCardDetailsResult
		Get
			' Rethrows a stored failure or signals cancellation before any cast, so handlers must
			' test Error and Cancelled before reading Result.
			Me.RaiseExceptionIfNecessary
			Return CType(Me.results(0),cGetCardDetailsResult)
		End Get
	End Property
End Class
End Namespace
