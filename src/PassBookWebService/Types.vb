Option Strict Off
Option Explicit On

Namespace PassBookWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub VoucherCompletedEventHandler(ByVal sender As Object, ByVal e As VoucherCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub VoucherTestCompletedEventHandler(ByVal sender As Object, ByVal e As VoucherTestCompletedEventArgs)

End Namespace
