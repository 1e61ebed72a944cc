' Wraps a customer lookup's reply for XML exchange: an error object, the customer record, and
' arrays of delivery addresses and loyalty cards. Each part is a plain read/write property. The
' class itself does not tie the arrays to the record or check that they are present.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>  _
Public Class cGetCustomerResult
    
    Private m_objErrorField As cErrorResult
    
    Private m_objCustomerRecField As cCustomerRec
    
    ''' <summary>
    ''' Arrays are written as a wrapper element with one child per item, named after the item type.
    ''' Nothing is omitted, and an empty array gives an empty wrapper.
    ''' </summary>
    Private m_arrDeliveryAddressesField() As cDeliveryAddressInfo
    
    Private m_arrLoyaltyCardsField() As cLoyaltyCardRec
    
    Public Property m_objError() As cErrorResult
        Get
            Return Me.m_objErrorField
        End Get
        Set
            Me.m_objErrorField = value
        End Set
    End Property
    
    Public Property m_objCustomerRec() As cCustomerRec
        Get
            Return Me.m_objCustomerRecField
        End Get
        Set
            Me.m_objCustomerRecField = value
        End Set
    End Property
    
    Public Property m_arrDeliveryAddresses() As cDeliveryAddressInfo()
        Get
            Return Me.m_arrDeliveryAddressesField
        End Get
        Set
            Me.m_arrDeliveryAddressesField = value
        End Set
    End Property
    
    Public Property m_arrLoyaltyCards() As cLoyaltyCardRec()
        Get
            Return Me.m_arrLoyaltyCardsField
        End Get
        Set
            Me.m_arrLoyaltyCardsField = value
        End Set
    End Property
End Class

End Namespace
