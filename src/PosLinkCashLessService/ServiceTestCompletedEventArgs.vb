' Hands the reply of an asynchronous ServiceTest call to its completion handler, carrying the
' version and the status checks.
Namespace PosLinkCashLessService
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
	
	Public ReadOnly Property Result() As cServiceTestResult
		Get
			Me.RaiseExceptionIfNecessary
			' Reading Result on a failed or cancelled call throws. On success it returns element
			' 0, cast to the test result type.
			Return CType(Me.results(0),cServiceTestResult)
		End Get
	End Property
End Class
End Namespace
