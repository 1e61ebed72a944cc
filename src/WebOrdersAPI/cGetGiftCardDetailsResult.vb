' Wraps a gift card balance reply for XML exchange: an error object plus the balance.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cGetGiftCardDetailsResult

    Private m_objErrorField As cErrorResult

    ''' <summary>
    ''' Unlike the Double amounts in cAccountRec, the balance is a Decimal, so 0.10 + 0.20 is
    ''' exactly 0.30. It defaults to 0 and is always written.
    ''' </summary>
    Private m_dBalanceField As Decimal

    Public Property m_objError() As cErrorResult
        Get
            Return Me.m_objErrorField
        End Get
        Set
            Me.m_objErrorField = value
        End Set
    End Property

    Public Property m_dBalance() As Decimal
        Get
            Return Me.m_dBalanceField
        End Get
        Set
            Me.m_dBalanceField = value
        End Set
    End Property
End Class
End Namespace
