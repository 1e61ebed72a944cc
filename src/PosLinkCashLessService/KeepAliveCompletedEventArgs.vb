' Hands the Boolean reply of an asynchronous KeepAlive call to its completion handler.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class KeepAliveCompletedEventArgs
	Inherits System.ComponentModel.AsyncCompletedEventArgs
	
	Private results() As Object
	
	Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
		MyBase.New(exception, cancelled, userState)
		Me.results = results
	End Sub
	
	Public ReadOnly Property Result() As Boolean
		Get
			' Throws on a failed or cancelled call instead of returning False.
			Me.RaiseExceptionIfNecessary
			' If element 0 is Nothing, CType yields False rather than throwing, so an empty reply
			' reads the same as a False reply.
			Return CType(Me.results(0),Boolean)
		End Get
	End Property
End Class
End Namespace
