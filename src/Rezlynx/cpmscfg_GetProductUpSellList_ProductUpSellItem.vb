' Describes one upsell product offered at a site: a product code, a charge mode, a unit value and
' a product type. The two enums are serialized by member name.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmscfg_GetProductUpSellList_ProductUpSellItem

    Private productCodeField As String

    ''' <summary>
    ''' Uses enm_ChargeMode, a different type from ProductItem's ProductChargeMode. Values cannot be
    ''' assigned between the two without conversion.
    ''' </summary>
    Private chargeModeField As enm_ChargeMode

    ''' <summary>
    ''' Decimal per-item value. Totals for quantities are left to the caller.
    ''' </summary>
    Private valueEachField As Decimal

    ''' <summary>
    ''' An enum written by name. A name unknown to the enum makes deserialization throw.
    ''' </summary>
    Private productTypeField As enm_ProductType

    '''<remarks/>
    Public Property ProductCode() As String
        Get
            Return Me.productCodeField
        End Get
        Set(ByVal value As String)
            Me.productCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ChargeMode() As enm_ChargeMode
        Get
            Return Me.chargeModeField
        End Get
        Set(ByVal value As enm_ChargeMode)
            Me.chargeModeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ValueEach() As Decimal
        Get
            Return Me.valueEachField
        End Get
        Set(ByVal value As Decimal)
            Me.valueEachField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductType() As enm_ProductType
        Get
            Return Me.productTypeField
        End Get
        Set(ByVal value As enm_ProductType)
            Me.productTypeField = value
        End Set
    End Property
End Class
End Namespace
