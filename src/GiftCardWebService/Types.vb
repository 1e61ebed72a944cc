Option Strict Off
Option Explicit On

Namespace GiftCardWebService

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub CheckCompanyCodeCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCompanyCodeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub GiftCardProcCompletedEventHandler(ByVal sender As Object, ByVal e As GiftCardProcCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub KeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As KeepAliveCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PartnerCheckBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As PartnerCheckBalanceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PartnerReverseTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As PartnerReverseTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub PartnerTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As PartnerTransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub RequestTokenCompletedEventHandler(ByVal sender As Object, ByVal e As RequestTokenCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub ServiceTestCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceTestCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Enum eGiftCardErrorCodes
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Enum eGiftLineType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Enum eNumErrorStatus
        
        '''<remarks/>
        NoError
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Enum eNumGiftCardProcType
        
        '''<remarks/>
        None
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.giftservice.example/GiftCardWebService")>  _
    Public Enum eNumPartnerType
        
        '''<remarks/>
        None
    End Enum
    
End Namespace
