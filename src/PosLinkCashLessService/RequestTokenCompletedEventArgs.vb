' Hands the reply of an asynchronous RequestToken call to its completion handler, carrying the
' token and the details it was issued for.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RequestTokenCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As cRequestCashLessTokenResult
		Get
			Me.RaiseExceptionIfNecessary
			' Result is only reachable after RaiseExceptionIfNecessary passes. A failed or
			' cancelled token request therefore throws here instead of giving an empty token.
			Return CType(Me.results(0),cRequestCashLessTokenResult)
		End Get
	End Property
End Class
End Namespace
