' Top-level result of the detailed cheapest-rate query. It holds one configuration per party
' setup, and each configuration holds its own rates.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmsavl_GetDetailedCheapestRateAvailability

    ''' <summary>
    ''' XmlArrayItem makes each entry appear as a PaxConfiguration element under the
    ''' PaxConfigurations wrapper. Renaming that string breaks the match with incoming XML.
    ''' </summary>
    Private paxConfigurationsField() As cpmsavl_GetDetailedCheapestRateAvailability_PaxConfiguration

    '''<remarks/>
    <XmlArrayItemAttribute("PaxConfiguration")> _
    Public Property PaxConfigurations() As cpmsavl_GetDetailedCheapestRateAvailability_PaxConfiguration()
        Get
            Return Me.paxConfigurationsField
        End Get
        Set(ByVal value As cpmsavl_GetDetailedCheapestRateAvailability_PaxConfiguration())
            Me.paxConfigurationsField = value
        End Set
    End Property
End Class
End Namespace
