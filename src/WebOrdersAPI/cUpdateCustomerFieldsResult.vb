' Reports the outcome of a field-by-field customer update as XML: an error object plus a Boolean.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cUpdateCustomerFieldsResult

    Private m_objErrorField As cErrorResult

    ''' <summary>
    ''' The Boolean defaults to False and is always written, so an unset value and an explicit False
    ''' give the same XML.
    ''' </summary>
    Private m_bAPITriggeredField As Boolean

    Public Property m_objError() As cErrorResult
        Get
            Return Me.m_objErrorField
        End Get
        Set
            Me.m_objErrorField = value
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
End Class
End Namespace
