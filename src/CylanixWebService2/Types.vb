Option Strict Off
Option Explicit On

Namespace CylanixWebService2

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AssociateBookletCompletedEventHandler(ByVal sender As Object, ByVal e As AssociateBookletCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AvailableServicesCompletedEventHandler(ByVal sender As Object, ByVal e As AvailableServicesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AvailableVouchersCompletedEventHandler(ByVal sender As Object, ByVal e As AvailableVouchersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BalanceCompletedEventHandler(ByVal sender As Object, ByVal e As BalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub BeginTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As BeginTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyDepositCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyDepositCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyDepositRefundCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyDepositRefundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyPurchaseCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyPurchaseCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyPurchaseRefundCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyPurchaseRefundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyRedeemCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyRedeemCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EMoneyRedeemRefundCompletedEventHandler(ByVal sender As Object, ByVal e As EMoneyRedeemRefundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EarnRewardCompletedEventHandler(ByVal sender As Object, ByVal e As EarnRewardCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EarnRewardRefundCompletedEventHandler(ByVal sender As Object, ByVal e As EarnRewardRefundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EndTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RedeemPointsCompletedEventHandler(ByVal sender As Object, ByVal e As RedeemPointsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RedeemPointsRefundCompletedEventHandler(ByVal sender As Object, ByVal e As RedeemPointsRefundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RedeemRewardCompletedEventHandler(ByVal sender As Object, ByVal e As RedeemRewardCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReverseTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As ReverseTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Enum DiscountType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Enum ItemType
        
        '''<remarks/>
        None
    End Enum
    
End Namespace
