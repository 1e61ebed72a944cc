' Reports the outcome of a customer update as XML: an error object, a customer number, a Boolean,
' an edit mode enum and the customer's delivery addresses. Every member is a plain read/write
' property over its field.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cUpdateCustomerResult

    Private m_objErrorField As cErrorResult

    ''' <summary>
    ''' The customer number is a Long that stays 0 when unset and is still written.
    ''' </summary>
    Private m_lCustomerNoField As Long

    Private m_bAPITriggeredField As Boolean

    ''' <summary>
    ''' The edit mode goes out as its eEditMode member name.
    ''' </summary>
    Private m_eEditModeField As eEditMode

    Private m_arrDeliveryAddressesField() As cDeliveryAddressInfo

    Public Property m_objError() As cErrorResult
        Get
            Return Me.m_objErrorField
        End Get
        Set
            Me.m_objErrorField = value
        End Set
    End Property

    Public Property m_lCustomerNo() As Long
        Get
            Return Me.m_lCustomerNoField
        End Get
        Set
            Me.m_lCustomerNoField = value
        End Set
    End Property

    Public Property m_bAPITriggered() As Boolean
        Get
            Return Me.m_bAPITriggeredField
        End Get
        Set
            Me.m_bAPITriggeredField = value
        End Set
    End Property

    Public Property m_eEditMode() As eEditMode
        Get
            Return Me.m_eEditModeField
        End Get
        Set
            Me.m_eEditModeField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without Me. and with an explicit Set parameter, yet it behaves exactly like the
    ''' other properties and stores the caller's array reference.
    ''' </summary>
    Public Property m_arrDeliveryAddresses As cDeliveryAddressInfo()
        Get
            Return m_arrDeliveryAddressesField
        End Get
        Set(value As cDeliveryAddressInfo())
            m_arrDeliveryAddressesField = value
        End Set
    End Property
End Class
End Namespace
