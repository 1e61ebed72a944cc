Option Strict Off
Option Explicit On

Namespace MercuryPaymentsService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AllowRunAsDebitCompletedEventHandler(ByVal sender As Object, ByVal e As AllowRunAsDebitCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AssociateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As AssociateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CAllDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CAllDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CAllDetailExCompletedEventHandler(ByVal sender As Object, ByVal e As CAllDetailExCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CAllGiftDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CAllGiftDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CBatchCompletedEventHandler(ByVal sender As Object, ByVal e As CBatchCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CTranDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CTranDetailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreditTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As CreditTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GiftTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As GiftTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub LookupCompletedEventHandler(ByVal sender As Object, ByVal e As LookupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub LoyaltyTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As LoyaltyTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RemoveAccountAssociationCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveAccountAssociationCompletedEventArgs)

End Namespace
