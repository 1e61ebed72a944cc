' Carries one loyalty card's number, scheme, dates and enabled flag as XML for the customer
' result. Each value is a private field behind a pass-through public property, with no checks.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cLoyaltyCardRec

    Private m_szCardNoField As String

    ''' <summary>
    ''' The scheme number is a Long, written as xs:long, and stays 0 when unset.
    ''' </summary>
    Private m_lSchemeNoField As Long

    ''' <summary>
    ''' The three dates are separate Dates with no order enforced between issue, expiry and last
    ''' use; unset ones are Date.MinValue and are still written.
    ''' </summary>
    Private m_dtDateIssuedField As Date

    Private m_dtDateExpiredField As Date

    Private m_dtDateLastUsedField As Date

    ''' <summary>
    ''' Enabled is stored independently of the expiry date, so a card past its expiry can still
    ''' carry True here.
    ''' </summary>
    Private m_bEnabledField As Boolean

    Public Property m_szCardNo() As String
        Get
            Return Me.m_szCardNoField
        End Get
        Set
            Me.m_szCardNoField = value
        End Set
    End Property

    Public Property m_lSchemeNo() As Long
        Get
            Return Me.m_lSchemeNoField
        End Get
        Set
            Me.m_lSchemeNoField = value
        End Set
    End Property

    Public Property m_dtDateIssued() As Date
        Get
            Return Me.m_dtDateIssuedField
        End Get
        Set
            Me.m_dtDateIssuedField = value
        End Set
    End Property

    Public Property m_dtDateExpired() As Date
        Get
            Return Me.m_dtDateExpiredField
        End Get
        Set
            Me.m_dtDateExpiredField = value
        End Set
    End Property

    Public Property m_dtDateLastUsed() As Date
        Get
            Return Me.m_dtDateLastUsedField
        End Get
        Set
            Me.m_dtDateLastUsedField = value
        End Set
    End Property

    Public Property m_bEnabled() As Boolean
        Get
            Return Me.m_bEnabledField
        End Get
        Set
            Me.m_bEnabledField = value
        End Set
    End Property
End Class
End Namespace
