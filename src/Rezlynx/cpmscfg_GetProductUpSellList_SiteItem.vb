' Groups the upsell products available at one site under that site's id.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmscfg_GetProductUpSellList_SiteItem

    Private siteIDField As String

    ''' <summary>
    ''' Each entry is written as a Product element under a Products wrapper. Nothing omits it, so
    ''' check for Nothing before looping.
    ''' </summary>
    Private productsField() As cpmscfg_GetProductUpSellList_ProductUpSellItem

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
    <XmlArrayItemAttribute("Product")> _
    Public Property Products() As cpmscfg_GetProductUpSellList_ProductUpSellItem()
        Get
            Return Me.productsField
        End Get
        Set(ByVal value As cpmscfg_GetProductUpSellList_ProductUpSellItem())
            Me.productsField = value
        End Set
    End Property
End Class
End Namespace
