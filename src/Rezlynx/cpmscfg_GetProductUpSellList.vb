' Top-level result listing upsell products grouped by site.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmscfg_GetProductUpSellList

    ''' <summary>
    ''' Each entry is written as a Site element under the Sites wrapper, and each site holds its own
    ''' product list.
    ''' </summary>
    Private sitesField() As cpmscfg_GetProductUpSellList_SiteItem

    '''<remarks/>
    <XmlArrayItemAttribute("Site")> _
    Public Property Sites() As cpmscfg_GetProductUpSellList_SiteItem()
        Get
            Return Me.sitesField
        End Get
        Set(ByVal value As cpmscfg_GetProductUpSellList_SiteItem())
            Me.sitesField = value
        End Set
    End Property
End Class
End Namespace
