' Wraps a company-account lookup's reply: an error object and an array of cAccountRec, each
' written as an element by XmlSerializer.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cGetCompanyAccountDetailsResult

    Private m_objErrorField As cErrorResult

    ''' <summary>
    ''' The array goes out as a wrapper element holding one cAccountRec element per item. A Nothing
    ''' array is omitted, so callers must check for Nothing before looping.
    ''' </summary>
    Private m_arrAccountsField() As cAccountRec

    Public Property m_objError() As cErrorResult
        Get
            Return Me.m_objErrorField
        End Get
        Set
            Me.m_objErrorField = value
        End Set
    End Property

    Public Property m_arrAccounts() As cAccountRec()
        Get
            Return Me.m_arrAccountsField
        End Get
        Set
            Me.m_arrAccountsField = value
        End Set
    End Property
End Class
End Namespace
