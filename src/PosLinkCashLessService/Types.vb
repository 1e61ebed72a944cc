Option Strict Off
Option Explicit On

Namespace PosLinkCashLessService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddTransactionDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As AddTransactionDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreditDebitFundByCardCompletedEventHandler(ByVal sender As Object, ByVal e As CreditDebitFundByCardCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreditDebitFundCompletedEventHandler(ByVal sender As Object, ByVal e As CreditDebitFundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreditDebitMultiFundCompletedEventHandler(ByVal sender As Object, ByVal e As CreditDebitMultiFundCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetCardDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCardDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub KeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As KeepAliveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RequestTokenCompletedEventHandler(ByVal sender As Object, ByVal e As RequestTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ServiceTestCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceTestCompletedEventArgs)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
    Public Enum eNumErrorStatus
        
        '''<remarks/>
        NoError
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
    Public Enum enumTransSource
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
    Public Enum enumTransType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
    Public Enum ePeriods
        
        '''<remarks/>
        None
    End Enum
    
End Namespace
