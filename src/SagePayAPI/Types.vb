Option Strict Off
Option Explicit On

Namespace SagePayAPI

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As AddPaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BulkCloudPaymentsStatusCompletedEventHandler(ByVal sender As Object, ByVal e As BulkCloudPaymentsStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub DeletePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PaymentStatusCompletedEventHandler(ByVal sender As Object, ByVal e As PaymentStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub SplitPaymentCompletedEventHandler(ByVal sender As Object, ByVal e As SplitPaymentCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdatePaymentCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePaymentCompletedEventArgs)

End Namespace
