' Describes one product: a code, a group code, a description, a sales analysis code, three enum
' settings for charging, posting and upsell source, a unit value and an integer flag. The
' serializer writes every member, including the enums and numbers when they are unset.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class ProductItem

    Private productCodeField As String

    Private productGroupCodeField As String

    Private descriptionField As String

    Private salesAnalysisCodeField As String

    ''' <summary>
    ''' ProductChargeMode and ProductPostingFrequency share names with their enum types. In the As
    ''' clause, VB resolves the name as the type.
    ''' </summary>
    Private productChargeModeField As ProductChargeMode

    Private productPostingFrequencyField As ProductPostingFrequency

    ''' <summary>
    ''' Visual Basic ignores case, so ProductUpsellSource and ProductUpSellSource are the same
    ''' identifier. The XML element takes the property's spelling.
    ''' </summary>
    Private productUpsellSourceField As ProductUpSellSource

    ''' <summary>
    ''' A per-item amount held as Decimal. Any total for several items must be worked out by the
    ''' caller, e.g. 2 x 4.50 = 9.00.
    ''' </summary>
    Private valueEachField As Decimal

    ''' <summary>
    ''' Carried as a plain Integer with no range check.
    ''' </summary>
    Private rFlagField As Integer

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
    Public Property ProductGroupCode() As String
        Get
            Return Me.productGroupCodeField
        End Get
        Set(ByVal value As String)
            Me.productGroupCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SalesAnalysisCode() As String
        Get
            Return Me.salesAnalysisCodeField
        End Get
        Set(ByVal value As String)
            Me.salesAnalysisCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductChargeMode() As ProductChargeMode
        Get
            Return Me.productChargeModeField
        End Get
        Set(ByVal value As ProductChargeMode)
            Me.productChargeModeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductPostingFrequency() As ProductPostingFrequency
        Get
            Return Me.productPostingFrequencyField
        End Get
        Set(ByVal value As ProductPostingFrequency)
            Me.productPostingFrequencyField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ProductUpsellSource() As ProductUpSellSource
        Get
            Return Me.productUpsellSourceField
        End Get
        Set(ByVal value As ProductUpSellSource)
            Me.productUpsellSourceField = value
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
    Public Property RFlag() As Integer
        Get
            Return Me.rFlagField
        End Get
        Set(ByVal value As Integer)
            Me.rFlagField = value
        End Set
    End Property
End Class
End Namespace
