' Pairs one customer field selector with a new value held as text, so a caller can describe a
' change to a single field. The value is a String whatever field is chosen, leaving parsing to the
' receiver, and the selector travels as its enum member name.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cCustomerUpdateFields

    Private m_eFieldField As eCustomerField

    Private m_szValField As String

    Public Property m_eField() As eCustomerField
        Get
            Return Me.m_eFieldField
        End Get
        Set
            Me.m_eFieldField = value
        End Set
    End Property

    Public Property m_szVal() As String
        Get
            Return Me.m_szValField
        End Get
        Set
            Me.m_szValField = value
        End Set
    End Property
End Class
End Namespace
