Option Strict Off
Option Explicit On

Namespace PaydiantWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RetrieveDataAccessAndFlowRuleSpecificationsCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveDataAccessAndFlowRuleSpecificationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RetrieveTransactionMetadataCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveTransactionMetadataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub UpdateTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub cancelTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As cancelTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub fullTransactionReversalByTenderIdCompletedEventHandler(ByVal sender As Object, ByVal e As fullTransactionReversalByTenderIdCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub fullTransactionReversalCompletedEventHandler(ByVal sender As Object, ByVal e As fullTransactionReversalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub obtainCheckoutTokenCompletedEventHandler(ByVal sender As Object, ByVal e As obtainCheckoutTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub pingPosGatewayConnectivityCompletedEventHandler(ByVal sender As Object, ByVal e As pingPosGatewayConnectivityCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub processReceiptDataCompletedEventHandler(ByVal sender As Object, ByVal e As processReceiptDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub processRefundAndConfirmationCompletedEventHandler(ByVal sender As Object, ByVal e As processRefundAndConfirmationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub processTransactionAndConfirmationCompletedEventHandler(ByVal sender As Object, ByVal e As processTransactionAndConfirmationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub processTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As processTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub refreshCheckoutTokenCompletedEventHandler(ByVal sender As Object, ByVal e As refreshCheckoutTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub releaseCheckoutTokenCompletedEventHandler(ByVal sender As Object, ByVal e As releaseCheckoutTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub retrieveConsumerInformationCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveConsumerInformationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub retrieveRefundReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveRefundReceiptCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub retrieveTransactionConfirmationCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveTransactionConfirmationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub retrieveTransactionConfirmationsCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveTransactionConfirmationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub updatePurchaseTicketCompletedEventHandler(ByVal sender As Object, ByVal e As updatePurchaseTicketCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub voidTransactionByTenderIdCompletedEventHandler(ByVal sender As Object, ByVal e As voidTransactionByTenderIdCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub voidTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As voidTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum DataElementType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum LoyaltyAccrualActivityType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum ReceiptType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum RewardType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum TokenUsageType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum TransactionFlowRule
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum TransactionStatus
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum TransactionSubType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Enum TransactionType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Public Class OfferProcessingPoint
    End Class
    
End Namespace
