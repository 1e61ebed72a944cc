' Extends the base party configuration with an array of per-site rates. The serializer writes the
' inherited members first and then the Rates element.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmsavl_GetDetailedCheapestRateAvailability_PaxConfiguration
    Inherits cPAXConfiguration

    ''' <summary>
    ''' Each entry is written as a Rate element. Nothing omits the wrapper, and an empty array
    ''' writes an empty one.
    ''' </summary>
    Private ratesField() As cpmsavl_GetDetailedCheapestRateAvailability_SiteAvailabilityDetailedItem

    '''<remarks/>
    <XmlArrayItemAttribute("Rate")> _
    Public Property Rates() As cpmsavl_GetDetailedCheapestRateAvailability_SiteAvailabilityDetailedItem()
        Get
            Return Me.ratesField
        End Get
        Set(ByVal value As cpmsavl_GetDetailedCheapestRateAvailability_SiteAvailabilityDetailedItem())
            Me.ratesField = value
        End Set
    End Property
End Class
End Namespace
