Option Strict Off
Option Explicit On

Namespace PosLinkLedgerDepositWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AddNewLedgerDepositCompletedEventHandler(ByVal sender As Object, ByVal e As AddNewLedgerDepositCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub AutoFixIxvorixDifferencesCompletedEventHandler(ByVal sender As Object, ByVal e As AutoFixIxvorixDifferencesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CalcIxvorixDifferenceCompletedEventHandler(ByVal sender As Object, ByVal e As CalcIxvorixDifferenceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CreateLedgerForCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLedgerForCustomerCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub EnableIxvorixAPICompletedEventHandler(ByVal sender As Object, ByVal e As EnableIxvorixAPICompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub FixIxvorixDepositCompletedEventHandler(ByVal sender As Object, ByVal e As FixIxvorixDepositCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetLedgerDepositListByCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetLedgerDepositListByCustomerCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetLedgerDepositListByDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetLedgerDepositListByDescriptionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GetLedgerDepositListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLedgerDepositListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub IxvorixAPIRequestCompletedEventHandler(ByVal sender As Object, ByVal e As IxvorixAPIRequestCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub KeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As KeepAliveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PosLinkAddTransactionDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As PosLinkAddTransactionDetailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ReSendCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RemoveLedgerDepositCompletedEventHandler(ByVal sender As Object, ByVal e As RemoveLedgerDepositCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ServiceTestCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceTestCompletedEventArgs)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum eLedgerDepositTakeUseType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum eNumEnabledOnPosSelection
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum eNumErrorStatus
        
        '''<remarks/>
        NoError
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum eNumShowCompleteSelection
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum enumLedgerDepositListMode
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Enum enumLedgerLimitError
        
        '''<remarks/>
        None
    End Enum
    
End Namespace
