Option Strict Off
Option Explicit On

Namespace fennezaVouchers

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RedeemVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As RedeemVoucherCompletedEventArgs)

End Namespace
