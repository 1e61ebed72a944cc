' Holds the menu records, the lookup lists and the reply objects that wrap them, all exchanged as
' XML by XmlSerializer within one shared XML namespace. Each class is only private fields behind
' public read/write properties, with no logic, so values pass through unchanged and no range, link
' or null rule is checked here. A menu reply nests arrays down a tree: categories hold
' subcategories, which hold items, which hold prices and condiment lists. Sales, major and primary
' groups link to each other only through matching numeric fields, and callers must resolve those
' links themselves. An array left unset stays Nothing, so callers must test for it before looping.
' With Option Strict Off, a narrowing assignment into these properties compiles and converts at
' run time, so assigning 2.5 to an Integer property stores 2 and assigning 3.5 stores 4, because
' VB rounds half to even.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    ''' <summary>
    ''' One selectable option inside a condiment list, with its own in-use and online-order flags
    ''' and its own price array, kept apart from the parent item's prices. The Serializable
    ''' attribute lets runtime serializers copy the private fields, while XmlSerializer works only
    ''' through the public properties. The XmlType namespace must match the one used by the other
    ''' side, or incoming elements are ignored and every property keeps its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cCondimentPluRec
        
        ''' <summary>
        ''' A 64-bit Long written as xs:long; it has the same name and type as the number in
        ''' cPluRec, but nothing here links the two records.
        ''' </summary>
        Private m_lPluNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' The property is spelled m_bInuse here but m_bInUse in cPluRec. XML element names follow
        ''' property names and are case-sensitive, so the two records carry this flag under
        ''' different element names.
        ''' </summary>
        Private m_bInuseField As Boolean
        
        Private m_bAllowOnLineOrderField As Boolean
        
        ''' <summary>
        ''' Weight and energy are Doubles that default to 0 when their element is absent, so a real
        ''' zero cannot be told apart from a missing value.
        ''' </summary>
        Private m_dTotalWeightField As Double
        
        Private m_dEnergykcalField As Double
        
        ''' <summary>
        ''' Each entry pairs a modifier number with a Decimal price. The array stays Nothing when
        ''' the reply has no prices element, and is not an empty array.
        ''' </summary>
        Private m_arrPricesField() As cPriceRec
        
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_bInuse() As Boolean
            Get
                Return Me.m_bInuseField
            End Get
            Set
                Me.m_bInuseField = value
            End Set
        End Property
        
        Public Property m_bAllowOnLineOrder() As Boolean
            Get
                Return Me.m_bAllowOnLineOrderField
            End Get
            Set
                Me.m_bAllowOnLineOrderField = value
            End Set
        End Property
        
        Public Property m_dTotalWeight() As Double
            Get
                Return Me.m_dTotalWeightField
            End Get
            Set
                Me.m_dTotalWeightField = value
            End Set
        End Property
        
        Public Property m_dEnergykcal() As Double
            Get
                Return Me.m_dEnergykcalField
            End Get
            Set
                Me.m_dEnergykcalField = value
            End Set
        End Property
        
        Public Property m_arrPrices() As cPriceRec()
            Get
                Return Me.m_arrPricesField
            End Get
            Set
                Me.m_arrPricesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A modifier number paired with a price. Both cPluRec and cCondimentPluRec use this type, so
    ''' changing its properties changes the XML shape of both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cPriceRec
        
        ''' <summary>
        ''' Same name and Integer type as cModifierRec.m_iModNo, but nothing here checks that a
        ''' matching modifier record exists.
        ''' </summary>
        Private m_iModNoField As Integer
        
        ''' <summary>
        ''' Decimal stores base-ten values exactly, so 0.1 + 0.2 gives 0.3, whereas the Double
        ''' fields elsewhere give 0.30000000000000004. Mixing this value with a Double in arithmetic
        ''' converts it to Double, and that exactness is lost.
        ''' </summary>
        Private m_dPriceField As Decimal
        
        Public Property m_iModNo() As Integer
            Get
                Return Me.m_iModNoField
            End Get
            Set
                Me.m_iModNoField = value
            End Set
        End Property
        
        Public Property m_dPrice() As Decimal
            Get
                Return Me.m_dPriceField
            End Get
            Set
                Me.m_dPriceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A condiment list attached to an item through cPluRec.m_arrCondLists. It holds display texts,
    ''' a Min/Max pair and the options in m_arrCondimentPlus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cCondimentRec
        
        ''' <summary>
        ''' A Long key for the list; nothing here checks that it is unique across a menu's lists.
        ''' </summary>
        Private m_lKeybNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Kiosk text is stored apart from the description. Either may be Nothing, and neither
        ''' falls back to the other in this class.
        ''' </summary>
        Private m_szKioskTextField As String
        
        ''' <summary>
        ''' Min and Max are independent Integers. Nothing keeps Min at or below Max or either above
        ''' zero, so a record with Min 3 and Max 1 round-trips unchanged.
        ''' </summary>
        Private m_iMinField As Integer
        
        Private m_iMaxField As Integer
        
        ''' <summary>
        ''' Defaults to False when the element is missing from incoming XML.
        ''' </summary>
        Private m_bUntilClearField As Boolean
        
        ''' <summary>
        ''' The options offered by this list, each a cCondimentPluRec carrying its own prices. It
        ''' stays Nothing when absent.
        ''' </summary>
        Private m_arrCondimentPlusField() As cCondimentPluRec
        
        Public Property m_lKeybNo() As Long
            Get
                Return Me.m_lKeybNoField
            End Get
            Set
                Me.m_lKeybNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_szKioskText() As String
            Get
                Return Me.m_szKioskTextField
            End Get
            Set
                Me.m_szKioskTextField = value
            End Set
        End Property
        
        Public Property m_iMin() As Integer
            Get
                Return Me.m_iMinField
            End Get
            Set
                Me.m_iMinField = value
            End Set
        End Property
        
        Public Property m_iMax() As Integer
            Get
                Return Me.m_iMaxField
            End Get
            Set
                Me.m_iMaxField = value
            End Set
        End Property
        
        Public Property m_bUntilClear() As Boolean
            Get
                Return Me.m_bUntilClearField
            End Get
            Set
                Me.m_bUntilClearField = value
            End Set
        End Property
        
        Public Property m_arrCondimentPlus() As cCondimentPluRec()
            Get
                Return Me.m_arrCondimentPlusField
            End Get
            Set
                Me.m_arrCondimentPlusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The menu item record, the widest type here. It carries separate description strings, image
    ''' URLs, quantity and age limits, many independent flags, prices, condiment lists, nutrition,
    ''' dietary and time-category arrays. Other records refer to it only by being placed in
    ''' cOrderSubCat.m_arrPlus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cPluRec
        
        Private m_lPluNoField As Long
        
        ''' <summary>
        ''' A number meant to match cSalesGroupRec.m_lSalesGroupNo, though this property name lacks
        ''' the No suffix. The lookup is left to the caller.
        ''' </summary>
        Private m_lSalesGroupField As Long
        
        Private m_lPrintGroupNoField As Long
        
        ''' <summary>
        ''' The three description strings are separate, and none falls back to another here, so an
        ''' empty kitchen or receipt description stays empty.
        ''' </summary>
        Private m_szDescriptionField As String
        
        Private m_szKPDescriptionField As String
        
        Private m_szReceiptDescriptionField As String
        
        Private m_szDetailsField As String
        
        ''' <summary>
        ''' The URL strings are stored as given and are not checked, resolved or fetched in this
        ''' class.
        ''' </summary>
        Private m_szThumbURLField As String
        
        Private m_szNewImgURLField As String
        
        Private m_szImageURLField As String
        
        ''' <summary>
        ''' This Double limit and the Integer m_iMaxQtyPerSale are two separate fields. Neither is
        ''' enforced here, and both read 0 when absent.
        ''' </summary>
        Private m_dMaxOrderQtyField As Double
        
        Private m_bInUseField As Boolean
        
        Private m_bDisabledOnTillField As Boolean
        
        Private m_bAllowOnLineOrderField As Boolean
        
        Private m_dTotalWeightField As Double
        
        Private m_dEnergykcalField As Double
        
        Private m_iMaxQtyPerSaleField As Integer
        
        ''' <summary>
        ''' An Integer defaulting to 0 when the element is missing.
        ''' </summary>
        Private m_iAgeLimitField As Integer
        
        Private m_bAllowZeroPriceSaleField As Boolean
        
        Private m_szModifier1PrefixField As String
        
        ''' <summary>
        ''' Spelled Overide as it stands. Renaming the property renames its XML element, and the
        ''' value would no longer bind to what the other side sends.
        ''' </summary>
        Private m_bAllowPriceOverideField As Boolean
        
        Private m_bManualMessageField As Boolean
        
        Private m_bPluIsNegativeValueField As Boolean
        
        Private m_bNoModifiersAllowedField As Boolean
        
        Private m_bTreatAsCondimentField As Boolean
        
        Private m_bIsWeightPluField As Boolean
        
        Private m_bAutoShowNotesField As Boolean
        
        Private m_bIgnoreDietReqField As Boolean
        
        Private m_bIsPlatterPLUField As Boolean
        
        ''' <summary>
        ''' The item's prices, one cPriceRec per entry. This array is separate from each condiment
        ''' option's own prices.
        ''' </summary>
        Private m_arrPricesField() As cPriceRec
        
        Private m_dCookingTimeMinsField As Double
        
        ''' <summary>
        ''' A Long, while cTaxRec.m_iTaxNo is an Integer. Comparing the two widens the Integer
        ''' without loss. Assigning this value into an Integer under Option Strict Off throws
        ''' OverflowException once it passes the Integer range, for example at 3000000000.
        ''' </summary>
        Private m_lTaxNoField As Long
        
        ''' <summary>
        ''' Date is a value type, so when the element is absent this reads Date.MinValue rather than
        ''' Nothing. It is written as an xs:dateTime string.
        ''' </summary>
        Private m_dtSentToPosField As Date
        
        ''' <summary>
        ''' A plain Long with no enum behind it, so this class does not define what its values mean.
        ''' </summary>
        Private m_lPluTypeField As Long
        
        ''' <summary>
        ''' Condiment lists offered with this item; each is a full cCondimentRec with its own
        ''' options.
        ''' </summary>
        Private m_arrCondListsField() As cCondimentRec
        
        ''' <summary>
        ''' Nutrition and dietary entries; like every array here, they stay Nothing when the reply
        ''' omits them.
        ''' </summary>
        Private m_arrNutritionField() As cNutritionRec
        
        Private m_arrDietaryRequirementsField() As cDietaryRequirementsRec
        
        ''' <summary>
        ''' An array of a primitive type, which XmlSerializer writes by default as one &lt;long&gt;
        ''' child element per value inside the m_arrTimeCats element.
        ''' </summary>
        Private m_arrTimeCatsField() As Long
        
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property
        
        Public Property m_lSalesGroup() As Long
            Get
                Return Me.m_lSalesGroupField
            End Get
            Set
                Me.m_lSalesGroupField = value
            End Set
        End Property
        
        Public Property m_lPrintGroupNo() As Long
            Get
                Return Me.m_lPrintGroupNoField
            End Get
            Set
                Me.m_lPrintGroupNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_szKPDescription() As String
            Get
                Return Me.m_szKPDescriptionField
            End Get
            Set
                Me.m_szKPDescriptionField = value
            End Set
        End Property
        
        Public Property m_szReceiptDescription() As String
            Get
                Return Me.m_szReceiptDescriptionField
            End Get
            Set
                Me.m_szReceiptDescriptionField = value
            End Set
        End Property
        
        Public Property m_szDetails() As String
            Get
                Return Me.m_szDetailsField
            End Get
            Set
                Me.m_szDetailsField = value
            End Set
        End Property
        
        Public Property m_szThumbURL() As String
            Get
                Return Me.m_szThumbURLField
            End Get
            Set
                Me.m_szThumbURLField = value
            End Set
        End Property
        
        Public Property m_szNewImgURL() As String
            Get
                Return Me.m_szNewImgURLField
            End Get
            Set
                Me.m_szNewImgURLField = value
            End Set
        End Property
        
        Public Property m_szImageURL() As String
            Get
                Return Me.m_szImageURLField
            End Get
            Set
                Me.m_szImageURLField = value
            End Set
        End Property
        
        Public Property m_dMaxOrderQty() As Double
            Get
                Return Me.m_dMaxOrderQtyField
            End Get
            Set
                Me.m_dMaxOrderQtyField = value
            End Set
        End Property
        
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set
                Me.m_bInUseField = value
            End Set
        End Property
        
        Public Property m_bDisabledOnTill() As Boolean
            Get
                Return Me.m_bDisabledOnTillField
            End Get
            Set
                Me.m_bDisabledOnTillField = value
            End Set
        End Property
        
        Public Property m_bAllowOnLineOrder() As Boolean
            Get
                Return Me.m_bAllowOnLineOrderField
            End Get
            Set
                Me.m_bAllowOnLineOrderField = value
            End Set
        End Property
        
        Public Property m_dTotalWeight() As Double
            Get
                Return Me.m_dTotalWeightField
            End Get
            Set
                Me.m_dTotalWeightField = value
            End Set
        End Property
        
        Public Property m_dEnergykcal() As Double
            Get
                Return Me.m_dEnergykcalField
            End Get
            Set
                Me.m_dEnergykcalField = value
            End Set
        End Property
        
        Public Property m_iMaxQtyPerSale() As Integer
            Get
                Return Me.m_iMaxQtyPerSaleField
            End Get
            Set
                Me.m_iMaxQtyPerSaleField = value
            End Set
        End Property
        
        Public Property m_iAgeLimit() As Integer
            Get
                Return Me.m_iAgeLimitField
            End Get
            Set
                Me.m_iAgeLimitField = value
            End Set
        End Property
        
        Public Property m_bAllowZeroPriceSale() As Boolean
            Get
                Return Me.m_bAllowZeroPriceSaleField
            End Get
            Set
                Me.m_bAllowZeroPriceSaleField = value
            End Set
        End Property
        
        Public Property m_szModifier1Prefix() As String
            Get
                Return Me.m_szModifier1PrefixField
            End Get
            Set
                Me.m_szModifier1PrefixField = value
            End Set
        End Property
        
        Public Property m_bAllowPriceOveride() As Boolean
            Get
                Return Me.m_bAllowPriceOverideField
            End Get
            Set
                Me.m_bAllowPriceOverideField = value
            End Set
        End Property
        
        Public Property m_bManualMessage() As Boolean
            Get
                Return Me.m_bManualMessageField
            End Get
            Set
                Me.m_bManualMessageField = value
            End Set
        End Property
        
        Public Property m_bPluIsNegativeValue() As Boolean
            Get
                Return Me.m_bPluIsNegativeValueField
            End Get
            Set
                Me.m_bPluIsNegativeValueField = value
            End Set
        End Property
        
        Public Property m_bNoModifiersAllowed() As Boolean
            Get
                Return Me.m_bNoModifiersAllowedField
            End Get
            Set
                Me.m_bNoModifiersAllowedField = value
            End Set
        End Property
        
        Public Property m_bTreatAsCondiment() As Boolean
            Get
                Return Me.m_bTreatAsCondimentField
            End Get
            Set
                Me.m_bTreatAsCondimentField = value
            End Set
        End Property
        
        Public Property m_bIsWeightPlu() As Boolean
            Get
                Return Me.m_bIsWeightPluField
            End Get
            Set
                Me.m_bIsWeightPluField = value
            End Set
        End Property
        
        Public Property m_bAutoShowNotes() As Boolean
            Get
                Return Me.m_bAutoShowNotesField
            End Get
            Set
                Me.m_bAutoShowNotesField = value
            End Set
        End Property
        
        Public Property m_bIgnoreDietReq() As Boolean
            Get
                Return Me.m_bIgnoreDietReqField
            End Get
            Set
                Me.m_bIgnoreDietReqField = value
            End Set
        End Property
        
        Public Property m_bIsPlatterPLU() As Boolean
            Get
                Return Me.m_bIsPlatterPLUField
            End Get
            Set
                Me.m_bIsPlatterPLUField = value
            End Set
        End Property
        
        Public Property m_arrPrices() As cPriceRec()
            Get
                Return Me.m_arrPricesField
            End Get
            Set
                Me.m_arrPricesField = value
            End Set
        End Property
        
        Public Property m_dCookingTimeMins() As Double
            Get
                Return Me.m_dCookingTimeMinsField
            End Get
            Set
                Me.m_dCookingTimeMinsField = value
            End Set
        End Property
        
        Public Property m_lTaxNo() As Long
            Get
                Return Me.m_lTaxNoField
            End Get
            Set
                Me.m_lTaxNoField = value
            End Set
        End Property
        
        Public Property m_dtSentToPos() As Date
            Get
                Return Me.m_dtSentToPosField
            End Get
            Set
                Me.m_dtSentToPosField = value
            End Set
        End Property
        
        Public Property m_lPluType() As Long
            Get
                Return Me.m_lPluTypeField
            End Get
            Set
                Me.m_lPluTypeField = value
            End Set
        End Property
        
        Public Property m_arrCondLists() As cCondimentRec()
            Get
                Return Me.m_arrCondListsField
            End Get
            Set
                Me.m_arrCondListsField = value
            End Set
        End Property
        
        Public Property m_arrNutrition() As cNutritionRec()
            Get
                Return Me.m_arrNutritionField
            End Get
            Set
                Me.m_arrNutritionField = value
            End Set
        End Property
        
        Public Property m_arrDietaryRequirements() As cDietaryRequirementsRec()
            Get
                Return Me.m_arrDietaryRequirementsField
            End Get
            Set
                Me.m_arrDietaryRequirementsField = value
            End Set
        End Property
        
        Public Property m_arrTimeCats() As Long()
            Get
                Return Me.m_arrTimeCatsField
            End Get
            Set
                Me.m_arrTimeCatsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The second level of the menu tree, between cMainOrderCat and cPluRec, identified by a Long
    ''' reference and a description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cOrderSubCat
        
        Private m_lRefField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' XmlSerializer does not preserve object identity. If the same item appears in two
        ''' subcategories, reading the XML creates two separate cPluRec objects, and editing one
        ''' leaves the other unchanged.
        ''' </summary>
        Private m_arrPlusField() As cPluRec
        
        Public Property m_lRef() As Long
            Get
                Return Me.m_lRefField
            End Get
            Set
                Me.m_lRefField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_arrPlus() As cPluRec()
            Get
                Return Me.m_arrPlusField
            End Get
            Set
                Me.m_arrPlusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The top level of the menu tree, reached through cGetGetMenuResult.m_arrItems. A full walk
    ''' goes m_arrItems(i).m_arrOrderSubCat(j).m_arrPlus(k).m_arrPrices(m), and any level along the
    ''' way may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cMainOrderCat
        
        Private m_lRefField As Long
        
        Private m_szDescriptionField As String
        
        Private m_arrOrderSubCatField() As cOrderSubCat
        
        Public Property m_lRef() As Long
            Get
                Return Me.m_lRefField
            End Get
            Set
                Me.m_lRefField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_arrOrderSubCat() As cOrderSubCat()
            Get
                Return Me.m_arrOrderSubCatField
            End Get
            Set
                Me.m_arrOrderSubCatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The top of the group chain; major groups point to it through m_lPrimaryGroupNo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cPrimaryGroupRec
        
        Private m_lPrimaryGroupNoField As Long
        
        Private m_szDescriptionField As String
        
        Public Property m_lPrimaryGroupNo() As Long
            Get
                Return Me.m_lPrimaryGroupNoField
            End Get
            Set
                Me.m_lPrimaryGroupNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The middle of the group chain. It links upward only by holding a primary group number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cMajorGroupRec
        
        Private m_lMajorGroupNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Nothing here checks that a cPrimaryGroupRec with this number is present in the same
        ''' reply.
        ''' </summary>
        Private m_lPrimaryGroupNoField As Long
        
        Public Property m_lMajorGroupNo() As Long
            Get
                Return Me.m_lMajorGroupNoField
            End Get
            Set
                Me.m_lMajorGroupNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_lPrimaryGroupNo() As Long
            Get
                Return Me.m_lPrimaryGroupNoField
            End Get
            Set
                Me.m_lPrimaryGroupNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The bottom of the group chain. For example, an item with m_lSalesGroup 12 finds the sales
    ''' group numbered 12 and reads its major group number, say 4. It then finds major group 4 and
    ''' reads that record's primary group number. A missing link at any step simply finds nothing,
    ''' and the caller must handle that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cSalesGroupRec
        
        Private m_lSalesGroupNoField As Long
        
        Private m_szDescriptionField As String
        
        Private m_lMajorGroupNoField As Long
        
        Public Property m_lSalesGroupNo() As Long
            Get
                Return Me.m_lSalesGroupNoField
            End Get
            Set
                Me.m_lSalesGroupNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_lMajorGroupNo() As Long
            Get
                Return Me.m_lMajorGroupNoField
            End Get
            Set
                Me.m_lMajorGroupNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A modifier entry keyed by an Integer number, which is the same type as cPriceRec.m_iModNo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cModifierRec
        
        Private m_iModNoField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' A Double factor. Nothing in these classes applies it to any price.
        ''' </summary>
        Private m_dFactorField As Double
        
        ''' <summary>
        ''' A prefix string kept apart from cPluRec.m_szModifier1Prefix; the two fields are not
        ''' linked here.
        ''' </summary>
        Private m_szPrefixField As String
        
        Public Property m_iModNo() As Integer
            Get
                Return Me.m_iModNoField
            End Get
            Set
                Me.m_iModNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_dFactor() As Double
            Get
                Return Me.m_dFactorField
            End Get
            Set
                Me.m_dFactorField = value
            End Set
        End Property
        
        Public Property m_szPrefix() As String
            Get
                Return Me.m_szPrefixField
            End Get
            Set
                Me.m_szPrefixField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The menu reply, named with the repeated word as it stands. It carries an error object, a
    ''' price level number, the flat lookup lists and the category tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cGetGetMenuResult
        
        ''' <summary>
        ''' The error object sits alongside the payload arrays. Nothing here makes the two mutually
        ''' exclusive, so a caller cannot assume the arrays are empty, or filled, based on this
        ''' field.
        ''' </summary>
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' The same Integer type as cPriceLevelRec.m_iPriceLevel; it reads 0 when absent.
        ''' </summary>
        Private m_iWebOrderingPriceLevelField As Integer
        
        ''' <summary>
        ''' Modifiers and the three group lists are flat arrays. Items and groups refer into them by
        ''' number, not by object reference.
        ''' </summary>
        Private m_arrModifiersField() As cModifierRec
        
        Private m_arrSalesGroupsField() As cSalesGroupRec
        
        Private m_arrMajorGroupsField() As cMajorGroupRec
        
        Private m_arrPrimaryGroupsField() As cPrimaryGroupRec
        
        ''' <summary>
        ''' The root of the category tree walked down through subcategories to items.
        ''' </summary>
        Private m_arrItemsField() As cMainOrderCat
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_iWebOrderingPriceLevel() As Integer
            Get
                Return Me.m_iWebOrderingPriceLevelField
            End Get
            Set
                Me.m_iWebOrderingPriceLevelField = value
            End Set
        End Property
        
        Public Property m_arrModifiers() As cModifierRec()
            Get
                Return Me.m_arrModifiersField
            End Get
            Set
                Me.m_arrModifiersField = value
            End Set
        End Property
        
        Public Property m_arrSalesGroups() As cSalesGroupRec()
            Get
                Return Me.m_arrSalesGroupsField
            End Get
            Set
                Me.m_arrSalesGroupsField = value
            End Set
        End Property
        
        Public Property m_arrMajorGroups() As cMajorGroupRec()
            Get
                Return Me.m_arrMajorGroupsField
            End Get
            Set
                Me.m_arrMajorGroupsField = value
            End Set
        End Property
        
        Public Property m_arrPrimaryGroups() As cPrimaryGroupRec()
            Get
                Return Me.m_arrPrimaryGroupsField
            End Get
            Set
                Me.m_arrPrimaryGroupsField = value
            End Set
        End Property
        
        Public Property m_arrItems() As cMainOrderCat()
            Get
                Return Me.m_arrItemsField
            End Get
            Set
                Me.m_arrItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One month and year with a list of day numbers. No range is checked here, so day 31 in a
    ''' 30-day month is kept as given. Building a Date from such values with New Date(year, month,
    ''' day) throws ArgumentOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cWebOrderDates
        
        Private m_iMonthField As Integer
        
        Private m_iYearField As Integer
        
        ''' <summary>
        ''' An Integer array written by default as one &lt;int&gt; child element per day; it stays
        ''' Nothing when absent.
        ''' </summary>
        Private m_arrDaysField() As Integer
        
        Public Property m_iMonth() As Integer
            Get
                Return Me.m_iMonthField
            End Get
            Set
                Me.m_iMonthField = value
            End Set
        End Property
        
        Public Property m_iYear() As Integer
            Get
                Return Me.m_iYearField
            End Get
            Set
                Me.m_iYearField = value
            End Set
        End Property
        
        Public Property m_arrDays() As Integer()
            Get
                Return Me.m_arrDaysField
            End Get
            Set
                Me.m_arrDaysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply holding an error object and the month entries. Each month carries its own day list,
    ''' so a caller iterates two levels.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cGetOrderDatesResult
        
        Private m_objErrorField As cErrorResult
        
        Private m_arrDatesField() As cWebOrderDates
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_arrDates() As cWebOrderDates()
            Get
                Return Me.m_arrDatesField
            End Get
            Set
                Me.m_arrDatesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A tax entry with an Integer number, a description and a Double rate. This class does not fix
    ''' the scale of the rate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cTaxRec
        
        Private m_iTaxNoField As Integer
        
        Private m_szDescriptionField As String
        
        Private m_dRateField As Double
        
        Public Property m_iTaxNo() As Integer
            Get
                Return Me.m_iTaxNoField
            End Get
            Set
                Me.m_iTaxNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_dRate() As Double
            Get
                Return Me.m_dRateField
            End Get
            Set
                Me.m_dRateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply with a description, the tax rate list and a Long pending count, next to the error
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cGetCompanyDetailsResult
        
        Private m_objErrorField As cErrorResult
        
        Private m_szDescriptionField As String
        
        Private m_arrTaxRatesField() As cTaxRec
        
        ''' <summary>
        ''' A plain Long that reads 0 when the element is missing.
        ''' </summary>
        Private m_lPendingNotificationsField As Long
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_arrTaxRates() As cTaxRec()
            Get
                Return Me.m_arrTaxRatesField
            End Get
            Set
                Me.m_arrTaxRatesField = value
            End Set
        End Property
        
        Public Property m_lPendingNotifications() As Long
            Get
                Return Me.m_lPendingNotificationsField
            End Get
            Set
                Me.m_lPendingNotificationsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A price level tied to a location string. Nothing makes the level number unique, so the same
    ''' number may appear under several locations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cPriceLevelRec
        
        Private m_szLocationField As String
        
        Private m_iPriceLevelField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Defaults to False when absent, so a record sent without this element counts as enabled.
        ''' </summary>
        Private m_bDisabledField As Boolean
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_bDisabled() As Boolean
            Get
                Return Me.m_bDisabledField
            End Get
            Set
                Me.m_bDisabledField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply pairing the error object with the price level list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cGetPriceLevelsResult
        
        Private m_objErrorField As cErrorResult
        
        Private m_arrPriceLevelsField() As cPriceLevelRec
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_arrPriceLevels() As cPriceLevelRec()
            Get
                Return Me.m_arrPriceLevelsField
            End Get
            Set
                Me.m_arrPriceLevelsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A media entry with a location, a Long number, a description, a type and an other-currency
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cMediaRec
        
        Private m_szLocationField As String
        
        Private m_lMediaNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' XmlSerializer writes an enum by its member name. An unknown name in incoming XML makes
        ''' deserialization throw InvalidOperationException instead of storing a default.
        ''' </summary>
        Private m_eMediaTypeField As eMediaType
        
        Private m_bOtherCurrencyField As Boolean
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_lMediaNo() As Long
            Get
                Return Me.m_lMediaNoField
            End Get
            Set
                Me.m_lMediaNoField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_eMediaType() As eMediaType
            Get
                Return Me.m_eMediaTypeField
            End Get
            Set
                Me.m_eMediaTypeField = value
            End Set
        End Property
        
        Public Property m_bOtherCurrency() As Boolean
            Get
                Return Me.m_bOtherCurrencyField
            End Get
            Set
                Me.m_bOtherCurrencyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A reply pairing the error object with the media list; the list stays Nothing when the reply
    ''' omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webordering.example/WebOrdersAPI/")>  _
    Public Class cGetMediasResult
        
        Private m_objErrorField As cErrorResult
        
        Private m_arrMediasField() As cMediaRec
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_arrMedias() As cMediaRec()
            Get
                Return Me.m_arrMediasField
            End Get
            Set
                Me.m_arrMediasField = value
            End Set
        End Property
    End Class
    
End Namespace
