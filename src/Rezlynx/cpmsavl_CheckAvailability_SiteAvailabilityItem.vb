' Reports availability for one site: a site id, whether it is available and a rate. Each instance
' is one entry in an availability result.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmsavl_CheckAvailability_SiteAvailabilityItem

    Private siteIDField As String

    ''' <summary>
    ''' Available and Rate are independent. A rate can be present while Available is False, so
    ''' callers should check the flag first.
    ''' </summary>
    Private availableField As Boolean

    ''' <summary>
    ''' Decimal keeps exact amounts, and 0 is what an unset rate sends.
    ''' </summary>
    Private rateField As Decimal

    '''<remarks/>
    Public Property SiteID() As String
        Get
            Return Me.siteIDField
        End Get
        Set(ByVal value As String)
            Me.siteIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Available() As Boolean
        Get
            Return Me.availableField
        End Get
        Set(ByVal value As Boolean)
            Me.availableField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Rate() As Decimal
        Get
            Return Me.rateField
        End Get
        Set(ByVal value As Decimal)
            Me.rateField = value
        End Set
    End Property
End Class
End Namespace
