Option Strict Off
Option Explicit On

Namespace SydeDexLoyaltyService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddPointsV1CompletedEventHandler(ByVal sender As Object, ByVal e As AddPointsV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BurnRewardsV1CompletedEventHandler(ByVal sender As Object, ByVal e As BurnRewardsV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CancelRewardV1CompletedEventHandler(ByVal sender As Object, ByVal e As CancelRewardV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CancelSaleV1CompletedEventHandler(ByVal sender As Object, ByVal e As CancelSaleV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CommitPendingSaleV1CompletedEventHandler(ByVal sender As Object, ByVal e As CommitPendingSaleV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub DeductPointsV1CompletedEventHandler(ByVal sender As Object, ByVal e As DeductPointsV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindMembersTestCompletedEventHandler(ByVal sender As Object, ByVal e As FindMembersTestCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FindMembersV1CompletedEventHandler(ByVal sender As Object, ByVal e As FindMembersV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetAccountTransactionsV1CompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountTransactionsV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetMemberV1CompletedEventHandler(ByVal sender As Object, ByVal e As GetMemberV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetSaleDetailsV1CompletedEventHandler(ByVal sender As Object, ByVal e As GetSaleDetailsV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ListAllExceptionV1CompletedEventHandler(ByVal sender As Object, ByVal e As ListAllExceptionV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub LoginV1CompletedEventHandler(ByVal sender As Object, ByVal e As LoginV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ProcessSaleV1CompletedEventHandler(ByVal sender As Object, ByVal e As ProcessSaleV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RedeemRewardV1CompletedEventHandler(ByVal sender As Object, ByVal e As RedeemRewardV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RegisterMemberV1CompletedEventHandler(ByVal sender As Object, ByVal e As RegisterMemberV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RegisterMemberV2CompletedEventHandler(ByVal sender As Object, ByVal e As RegisterMemberV2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RequestRewardV1CompletedEventHandler(ByVal sender As Object, ByVal e As RequestRewardV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdateMemberV1CompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMemberV1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdateMemberV2CompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMemberV2CompletedEventArgs)

End Namespace
