' Data classes that XmlSerializer writes to and reads from the XML web service messages for
' reservations. They cover billing address assignment, attribute configuration with list options,
' reservation products with their posting modes and rules, transactions, booking lines, contacts,
' the reservation record and response headers. Each class is only private backing fields behind
' public read/write properties, with no logic. The serializer maps each property to an XML element
' of the same name in the namespace set by XmlType. Nested objects and arrays form the message
' tree, for example ReservationBillingAddress holding one AssignedFolioAddress and an array of
' AvailableAddress. Responses inherit ResponseCode and ResponseDescription from GeneralResponse,
' whose XmlInclude list lets derived responses travel where the base type is declared.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    ''' <summary>
    ''' Request body that names one folio split through FolioType, FolioId and FolioSplitId, and the
    ''' billing address to attach through BillingAddressId, ParentRef and ParentRefType. The folio
    ''' members have the same names and types as those on ReservationBillingAddress, and the address
    ''' members match AvailableAddress, so values read from one can be copied straight into this
    ''' object. DebuggerStepThrough on this and every other class here makes the debugger step over
    ''' the getters and setters instead of into them. Serializable also lets runtime serialization
    ''' copy the private fields directly, without going through the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class SetReservationBillingAddress

        Private folioTypeField As FolioType

        ''' <summary>
        ''' Integer identifiers cannot be absent. A FolioId that is never assigned is still written,
        ''' as 0, so every identifier the caller means to send has to be set explicitly.
        ''' </summary>
        Private folioIdField As Integer

        Private folioSplitIdField As Integer

        Private billingAddressIdField As Integer

        Private parentRefField As String

        Private parentRefTypeField As ParentRefType

        Private additionalInfo1Field As String

        Private additionalInfo2Field As String

        ''' <summary>
        ''' XmlSerializer takes the element name from the property name, and XML names are
        ''' case-sensitive. Renaming FolioType, or changing the case of any property in this
        ''' document, therefore changes the message even though VB itself ignores case.
        ''' </summary>
        Public Property FolioType() As FolioType
            Get
                Return Me.folioTypeField
            End Get
            Set
                Me.folioTypeField = value
            End Set
        End Property

        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property

        Public Property FolioSplitId() As Integer
            Get
                Return Me.folioSplitIdField
            End Get
            Set
                Me.folioSplitIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Same name and Integer type as AvailableAddress.BillingAddressId, so an id picked from a
        ''' ReservationBillingAddress's AvailableAddresses list can be assigned here unchanged.
        ''' </summary>
        Public Property BillingAddressId() As Integer
            Get
                Return Me.billingAddressIdField
            End Get
            Set
                Me.billingAddressIdField = value
            End Set
        End Property

        Public Property ParentRef() As String
            Get
                Return Me.parentRefField
            End Get
            Set
                Me.parentRefField = value
            End Set
        End Property

        Public Property ParentRefType() As ParentRefType
            Get
                Return Me.parentRefTypeField
            End Get
            Set
                Me.parentRefTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' A String left as Nothing is omitted from the XML entirely, while an empty string
        ''' produces an empty AdditionalInfo1 element. The two therefore reach the other side
        ''' differently, and the same holds for AdditionalInfo2.
        ''' </summary>
        Public Property AdditionalInfo1() As String
            Get
                Return Me.additionalInfo1Field
            End Get
            Set
                Me.additionalInfo1Field = value
            End Set
        End Property

        Public Property AdditionalInfo2() As String
            Get
                Return Me.additionalInfo2Field
            End Get
            Set
                Me.additionalInfo2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Single-value wrapper used as the item type of AttributeConfiguration.ListOptions. Each array
    ''' entry becomes one ListOption element holding one Value element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class ListOption

        Private valueField As String

        ''' <summary>
        ''' The property is named Value and the setter's implicit parameter is also value. Inside
        ''' Set the bare name binds to the parameter, so the assignment below stores what the caller
        ''' passed and does not call this property recursively.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one configurable attribute: where it applies (SystemArea), its Code and
    ''' Description, a FieldType and DefaultValue kept as text, and an optional list of allowed
    ''' values. Every scalar member is a String, so numbers or dates arrive as text. Any conversion
    ''' according to FieldType is left to whoever reads the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AttributeConfiguration

        Private systemAreaField As String

        Private codeField As String

        Private descriptionField As String

        Private fieldTypeField As String

        Private defaultValueField As String

        ''' <summary>
        ''' Stays Nothing until assigned and is left Nothing after reading XML that has no
        ''' ListOptions element. Code that loops over or indexes the options has to test for Nothing
        ''' first.
        ''' </summary>
        Private listOptionsField() As ListOption

        Public Property SystemArea() As String
            Get
                Return Me.systemAreaField
            End Get
            Set
                Me.systemAreaField = value
            End Set
        End Property

        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property FieldType() As String
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property

        Public Property DefaultValue() As String
            Get
                Return Me.defaultValueField
            End Get
            Set
                Me.defaultValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a ListOptions wrapper element with one ListOption child per entry, the
        ''' child name coming from the item type because no XmlArrayItem override is given. The
        ''' getter hands back the stored array itself, so changing an element of the returned array
        ''' changes this object too.
        ''' </summary>
        Public Property ListOptions() As ListOption()
            Get
                Return Me.listOptionsField
            End Get
            Set
                Me.listOptionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A rule attached to a reservation, identified by Id and ProductRuleCode, with a Description
    ''' and optional Quantity and Value. Unlike ReservationProduct, both amounts are Nullable here,
    ''' so a rule can carry no quantity or no value and the XML marks that explicitly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class ReservationProductRule

        ''' <summary>
        ''' Plain Integer, so a rule built without setting Id goes out with Id 0.
        ''' </summary>
        Private idField As Integer

        Private productRuleCodeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Single keeps about seven significant digits, so a quantity such as 0.1 is held as the
        ''' nearest binary fraction. Compare quantities with a tolerance rather than with equality.
        ''' </summary>
        Private quantityField As System.Nullable(Of Single)

        ''' <summary>
        ''' Decimal keeps decimal fractions exactly, so 19.99 is stored and written as 19.99 with no
        ''' binary rounding.
        ''' </summary>
        Private valueField As System.Nullable(Of Decimal)

        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property ProductRuleCode() As String
            Get
                Return Me.productRuleCodeField
            End Get
            Set
                Me.productRuleCodeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True makes a Nothing value go out as an empty Quantity element marked
        ''' xsi:nil="true" instead of being dropped, and an incoming nil element reads back as
        ''' Nothing. A set value such as 2.5 is written as the plain number 2.5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Quantity() As System.Nullable(Of Single)
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil handling as Quantity, which keeps zero and no value apart on the wire. Nothing
        ''' is written as a nil Value element, while 0D is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Value() As System.Nullable(Of Decimal)
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Fourteen separate Boolean flags, Night1 to Night14, with no array behind them. Each flag is
    ''' its own XML element, and all fourteen are always written, as false when never set. There is
    ''' no index, so code that walks the flags has to name each property or go through reflection. A
    ''' different count needs fields and properties added or removed one by one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class PostingModeRhythm

        ''' <summary>
        ''' Boolean fields start as False, so a new PostingModeRhythm has every flag cleared until
        ''' the caller sets it.
        ''' </summary>
        Private night1Field As Boolean

        Private night2Field As Boolean

        Private night3Field As Boolean

        Private night4Field As Boolean

        Private night5Field As Boolean

        Private night6Field As Boolean

        Private night7Field As Boolean

        Private night8Field As Boolean

        Private night9Field As Boolean

        Private night10Field As Boolean

        Private night11Field As Boolean

        Private night12Field As Boolean

        Private night13Field As Boolean

        Private night14Field As Boolean

        Public Property Night1() As Boolean
            Get
                Return Me.night1Field
            End Get
            Set
                Me.night1Field = value
            End Set
        End Property

        Public Property Night2() As Boolean
            Get
                Return Me.night2Field
            End Get
            Set
                Me.night2Field = value
            End Set
        End Property

        Public Property Night3() As Boolean
            Get
                Return Me.night3Field
            End Get
            Set
                Me.night3Field = value
            End Set
        End Property

        Public Property Night4() As Boolean
            Get
                Return Me.night4Field
            End Get
            Set
                Me.night4Field = value
            End Set
        End Property

        Public Property Night5() As Boolean
            Get
                Return Me.night5Field
            End Get
            Set
                Me.night5Field = value
            End Set
        End Property

        Public Property Night6() As Boolean
            Get
                Return Me.night6Field
            End Get
            Set
                Me.night6Field = value
            End Set
        End Property

        Public Property Night7() As Boolean
            Get
                Return Me.night7Field
            End Get
            Set
                Me.night7Field = value
            End Set
        End Property

        Public Property Night8() As Boolean
            Get
                Return Me.night8Field
            End Get
            Set
                Me.night8Field = value
            End Set
        End Property

        Public Property Night9() As Boolean
            Get
                Return Me.night9Field
            End Get
            Set
                Me.night9Field = value
            End Set
        End Property

        Public Property Night10() As Boolean
            Get
                Return Me.night10Field
            End Get
            Set
                Me.night10Field = value
            End Set
        End Property

        Public Property Night11() As Boolean
            Get
                Return Me.night11Field
            End Get
            Set
                Me.night11Field = value
            End Set
        End Property

        Public Property Night12() As Boolean
            Get
                Return Me.night12Field
            End Get
            Set
                Me.night12Field = value
            End Set
        End Property

        Public Property Night13() As Boolean
            Get
                Return Me.night13Field
            End Get
            Set
                Me.night13Field = value
            End Set
        End Property

        ''' <summary>
        ''' Last flag of the set; this type has no Night15, so a pattern needing more than fourteen
        ''' flags cannot be expressed with it.
        ''' </summary>
        Public Property Night14() As Boolean
            Get
                Return Me.night14Field
            End Get
            Set
                Me.night14Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One dated entry of a custom posting, with ForDate, Quantity and Value. All three are value
    ''' types, so none can be left out of the XML. An item built without ForDate carries
    ''' Date.MinValue, which the serializer writes as 0001-01-01T00:00:00.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class PostingItem

        ''' <summary>
        ''' The Date keeps a time of day as well. The serializer writes the full dateTime and,
        ''' depending on the value's Kind, appends Z for Utc, an offset for Local, or nothing for
        ''' Unspecified.
        ''' </summary>
        Private forDateField As Date

        ''' <summary>
        ''' Not Nullable here, unlike ReservationProductRule.Quantity. A PostingItem always states a
        ''' quantity, 0 if never assigned.
        ''' </summary>
        Private quantityField As Single

        Private valueField As Decimal

        Public Property ForDate() As Date
            Get
                Return Me.forDateField
            End Get
            Set
                Me.forDateField = value
            End Set
        End Property

        Public Property Quantity() As Single
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps an explicit list of PostingItem entries. The class holds no logic, so duplicate or
    ''' unsorted dates are kept exactly as given and written in array order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class PostingModeCustom

        Private postingItemsField() As PostingItem

        ''' <summary>
        ''' Written as a PostingItems wrapper with one PostingItem child per entry. A Nothing array
        ''' drops the element, and reading XML without it leaves this property Nothing.
        ''' </summary>
        Public Property PostingItems() As PostingItem()
            Get
                Return Me.postingItemsField
            End Get
            Set
                Me.postingItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three independent Boolean switches, DayOfArrival, ResidentDays and DayOfCheckout. Nothing
    ''' here stops all three being False or all three True. Each is always written, because a
    ''' Boolean cannot be absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class PostingModeSimple

        Private dayOfArrivalField As Boolean

        Private residentDaysField As Boolean

        Private dayOfCheckoutField As Boolean

        Public Property DayOfArrival() As Boolean
            Get
                Return Me.dayOfArrivalField
            End Get
            Set
                Me.dayOfArrivalField = value
            End Set
        End Property

        Public Property ResidentDays() As Boolean
            Get
                Return Me.residentDaysField
            End Get
            Set
                Me.residentDaysField = value
            End Set
        End Property

        Public Property DayOfCheckout() As Boolean
            Get
                Return Me.dayOfCheckoutField
            End Get
            Set
                Me.dayOfCheckoutField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds three alternative descriptions of when postings happen, Simple, Custom and Rhythm, as
    ''' separate references. The class does not enforce that exactly one is filled. Any combination,
    ''' including none, is serialized, with each Nothing member simply omitted, so a reader has to
    ''' test each for Nothing before using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class PostingMode

        Private simpleField As PostingModeSimple

        Private customField As PostingModeCustom

        Private rhythmField As PostingModeRhythm

        Public Property Simple() As PostingModeSimple
            Get
                Return Me.simpleField
            End Get
            Set
                Me.simpleField = value
            End Set
        End Property

        Public Property Custom() As PostingModeCustom
            Get
                Return Me.customField
            End Get
            Set
                Me.customField = value
            End Set
        End Property

        Public Property Rhythm() As PostingModeRhythm
            Get
                Return Me.rhythmField
            End Get
            Set
                Me.rhythmField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A product on a reservation with its own posting schedule: Id, ProductCode, Description,
    ''' Quantity, Value, a free-text ChargeMode and a nested PostingMode. Quantity and Value are
    ''' plain Single and Decimal here. Unlike the Nullable pair on ReservationProductRule, they are
    ''' therefore always sent, as 0 when never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class ReservationProduct

        Private idField As Integer

        Private productCodeField As String

        Private descriptionField As String

        Private quantityField As Single

        ''' <summary>
        ''' Not Nullable: a product read from XML that lacks a Value element still reports 0D, so a
        ''' zero here cannot be told apart from a missing value.
        ''' </summary>
        Private valueField As Decimal

        ''' <summary>
        ''' Free text with no checking in this class; whatever string is assigned is sent as it
        ''' stands.
        ''' </summary>
        Private chargeModeField As String

        Private postingModeField As PostingMode

        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property Quantity() As Single
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

        Public Property ChargeMode() As String
            Get
                Return Me.chargeModeField
            End Get
            Set
                Me.chargeModeField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing when no schedule was supplied. Reading PostingMode.Simple or the other members
        ''' without testing for Nothing throws NullReferenceException.
        ''' </summary>
        Public Property PostingMode() As PostingMode
            Get
                Return Me.postingModeField
            End Get
            Set
                Me.postingModeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One posted entry for a reservation: an EntryTypeName, the FolioId it belongs to, a ForDate,
    ''' AnalysisCode and RatePlanCode, and nett and gross totals. All members are plain values or
    ''' strings. A total missing from incoming XML therefore reads back as 0 rather than Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class ReservationTransaction

        Private entryTypeNameField As String

        Private folioIdField As Integer

        Private forDateField As Date

        Private analysisCodeField As String

        Private ratePlanCodeField As String

        ''' <summary>
        ''' NettTotal and GrossTotal are stored independently. Nothing in the class derives one from
        ''' the other or checks that they agree, so both have to be set.
        ''' </summary>
        Private nettTotalField As Decimal

        Private grossTotalField As Decimal

        Public Property EntryTypeName() As String
            Get
                Return Me.entryTypeNameField
            End Get
            Set
                Me.entryTypeNameField = value
            End Set
        End Property

        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property

        Public Property ForDate() As Date
            Get
                Return Me.forDateField
            End Get
            Set
                Me.forDateField = value
            End Set
        End Property

        Public Property AnalysisCode() As String
            Get
                Return Me.analysisCodeField
            End Get
            Set
                Me.analysisCodeField = value
            End Set
        End Property

        Public Property RatePlanCode() As String
            Get
                Return Me.ratePlanCodeField
            End Get
            Set
                Me.ratePlanCodeField = value
            End Set
        End Property

        Public Property NettTotal() As Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property

        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set
                Me.grossTotalField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One line of a booking for a single Date: guest counts, RatePlan, MarketSegment, RoomType,
    ''' RoomId, Nett and Gross amounts, and a DayLet flag. Every numeric and date member is a plain
    ''' value type, so each line always carries all of them, with 0, False or Date.MinValue where
    ''' never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class BookingLine

        Private idField As Integer

        Private dateField As Date

        ''' <summary>
        ''' The guest counts are signed Integers with no range check here, so whatever number is
        ''' assigned, negative included, is sent as given.
        ''' </summary>
        Private adultsField As Integer

        Private childrenField As Integer

        Private infantsField As Integer

        Private ratePlanField As String

        Private marketSegmentField As String

        Private roomTypeField As String

        ''' <summary>
        ''' RoomId is text, here and on Reservation, so a value such as "012" keeps its leading zero
        ''' and may hold non-digits.
        ''' </summary>
        Private roomIdField As String

        Private nettField As Decimal

        Private grossField As Decimal

        Private dayLetField As Boolean

        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets escape the VB keyword Date. The XML element is still named Date, and after
        ''' a dot callers write line.Date without brackets.
        ''' </summary>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set
                Me.adultsField = value
            End Set
        End Property

        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set
                Me.childrenField = value
            End Set
        End Property

        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set
                Me.infantsField = value
            End Set
        End Property

        Public Property RatePlan() As String
            Get
                Return Me.ratePlanField
            End Get
            Set
                Me.ratePlanField = value
            End Set
        End Property

        Public Property MarketSegment() As String
            Get
                Return Me.marketSegmentField
            End Get
            Set
                Me.marketSegmentField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set
                Me.roomTypeField = value
            End Set
        End Property

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set
                Me.roomIdField = value
            End Set
        End Property

        Public Property Nett() As Decimal
            Get
                Return Me.nettField
            End Get
            Set
                Me.nettField = value
            End Set
        End Property

        Public Property Gross() As Decimal
            Get
                Return Me.grossField
            End Get
            Set
                Me.grossField = value
            End Set
        End Property

        Public Property DayLet() As Boolean
            Get
                Return Me.dayLetField
            End Get
            Set
                Me.dayLetField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Guest contact details: a full Name plus separate Salutation, Forename and Surname, a
    ''' ProfileRef and a LoyalityID. No code keeps Name in step with Forename and Surname. Each
    ''' string is sent exactly as set, and any left Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class BookingContact

        Private nameField As String

        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        Private profileRefField As String

        Private loyalityIDField As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property

        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set
                Me.forenameField = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property

        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set
                Me.profileRefField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is LoyalityID exactly. The spelling and the capital ID have to stay as
        ''' written for incoming XML to bind to this property.
        ''' </summary>
        Public Property LoyalityID() As String
            Get
                Return Me.loyalityIDField
            End Get
            Set
                Me.loyalityIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Full reservation record: room and booking references, type and status, room type, arrival,
    ''' departure and creation dates, group and multi-room links, the BookingContact, company,
    ''' agent, source, ledger and posting settings, totals, external references and channel.
    ''' Optional dates, status and totals are Nullable with IsNullable:=True, so their absence is
    ''' explicit. RoomPickId, AllowRoomMoves, DistributionChannelId and PreCheckIn are plain value
    ''' types and are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class Reservation

        Private roomIdField As String

        Private bookRefField As String

        ''' <summary>
        ''' RoomPickId is an Integer, while BookRefRoomPickID further down is a separate String.
        ''' Setting one does not update the other.
        ''' </summary>
        Private roomPickIdField As Integer

        Private bookingTypeField As String

        ''' <summary>
        ''' A bare Integer code; this class attaches no meaning to the numbers.
        ''' </summary>
        Private bookingStatusField As System.Nullable(Of Integer)

        Private roomTypeCodeField As String

        Private arrivalField As System.Nullable(Of Date)

        Private departureField As System.Nullable(Of Date)

        Private creationField As System.Nullable(Of Date)

        Private groupAllotmentRefField As String

        Private multiRoomReferenceField As String

        Private contactField As BookingContact

        Private companyField As String

        Private agentField As String

        Private sourceField As String

        Private ledgerField As String

        Private postsAllowedField As String

        Private bookRefRoomPickIDField As String

        Private alarmCallField As String

        Private movieAccessField As String

        Private allowRoomMovesField As Boolean

        Private marketSegmentField As String

        Private totalCostNettField As System.Nullable(Of Decimal)

        Private totalCostGrossField As System.Nullable(Of Decimal)

        Private lastEditedField As System.Nullable(Of Date)

        Private gDSRefField As String

        Private cRSRef1Field As String

        Private cRSRef2Field As String

        Private systemSourceField As String

        Private distributionChannelIdField As Integer

        Private preCheckInField As Boolean

        Private rezlynxCRSField As String

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set
                Me.roomIdField = value
            End Set
        End Property

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property

        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set
                Me.roomPickIdField = value
            End Set
        End Property

        Public Property BookingType() As String
            Get
                Return Me.bookingTypeField
            End Get
            Set
                Me.bookingTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Worked case: Nothing is written as &lt;BookingStatus xsi:nil="true" /&gt;, while 0 is
        ''' written as &lt;BookingStatus&gt;0&lt;/BookingStatus&gt;. An unset status and status 0
        ''' therefore stay distinct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property BookingStatus() As System.Nullable(Of Integer)
            Get
                Return Me.bookingStatusField
            End Get
            Set
                Me.bookingStatusField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set
                Me.roomTypeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is sent as a nil element. The class does not check that Departure falls after
        ''' Arrival; both are stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Arrival() As System.Nullable(Of Date)
            Get
                Return Me.arrivalField
            End Get
            Set
                Me.arrivalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Departure() As System.Nullable(Of Date)
            Get
                Return Me.departureField
            End Get
            Set
                Me.departureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Creation() As System.Nullable(Of Date)
            Get
                Return Me.creationField
            End Get
            Set
                Me.creationField = value
            End Set
        End Property

        Public Property GroupAllotmentRef() As String
            Get
                Return Me.groupAllotmentRefField
            End Get
            Set
                Me.groupAllotmentRefField = value
            End Set
        End Property

        Public Property MultiRoomReference() As String
            Get
                Return Me.multiRoomReferenceField
            End Get
            Set
                Me.multiRoomReferenceField = value
            End Set
        End Property

        ''' <summary>
        ''' Nested BookingContact, omitted from the XML when Nothing and left Nothing when the
        ''' element is absent on reading.
        ''' </summary>
        Public Property Contact() As BookingContact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property

        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property

        Public Property Agent() As String
            Get
                Return Me.agentField
            End Get
            Set
                Me.agentField = value
            End Set
        End Property

        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property

        Public Property Ledger() As String
            Get
                Return Me.ledgerField
            End Get
            Set
                Me.ledgerField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String rather than a Boolean, so its content is passed through untouched.
        ''' </summary>
        Public Property PostsAllowed() As String
            Get
                Return Me.postsAllowedField
            End Get
            Set
                Me.postsAllowedField = value
            End Set
        End Property

        Public Property BookRefRoomPickID() As String
            Get
                Return Me.bookRefRoomPickIDField
            End Get
            Set
                Me.bookRefRoomPickIDField = value
            End Set
        End Property

        Public Property AlarmCall() As String
            Get
                Return Me.alarmCallField
            End Get
            Set
                Me.alarmCallField = value
            End Set
        End Property

        Public Property MovieAccess() As String
            Get
                Return Me.movieAccessField
            End Get
            Set
                Me.movieAccessField = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean, so an unset value goes out as false and cannot be left out the way the Nullable
        ''' members can.
        ''' </summary>
        Public Property AllowRoomMoves() As Boolean
            Get
                Return Me.allowRoomMovesField
            End Get
            Set
                Me.allowRoomMovesField = value
            End Set
        End Property

        Public Property MarketSegment() As String
            Get
                Return Me.marketSegmentField
            End Get
            Set
                Me.marketSegmentField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is written as a nil element and 0D as 0. Reading .Value on a Nothing total
        ''' throws InvalidOperationException, so use HasValue or GetValueOrDefault when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property TotalCostNett() As System.Nullable(Of Decimal)
            Get
                Return Me.totalCostNettField
            End Get
            Set
                Me.totalCostNettField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property TotalCostGross() As System.Nullable(Of Decimal)
            Get
                Return Me.totalCostGrossField
            End Get
            Set
                Me.totalCostGrossField = value
            End Set
        End Property

        ''' <summary>
        ''' Like Creation, a Nullable Date with explicit nil. Nothing means no timestamp was
        ''' supplied, not Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property LastEdited() As System.Nullable(Of Date)
            Get
                Return Me.lastEditedField
            End Get
            Set
                Me.lastEditedField = value
            End Set
        End Property

        Public Property GDSRef() As String
            Get
                Return Me.gDSRefField
            End Get
            Set
                Me.gDSRefField = value
            End Set
        End Property

        Public Property CRSRef1() As String
            Get
                Return Me.cRSRef1Field
            End Get
            Set
                Me.cRSRef1Field = value
            End Set
        End Property

        Public Property CRSRef2() As String
            Get
                Return Me.cRSRef2Field
            End Get
            Set
                Me.cRSRef2Field = value
            End Set
        End Property

        Public Property SystemSource() As String
            Get
                Return Me.systemSourceField
            End Get
            Set
                Me.systemSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain Integer with default 0, always written even when the caller never sets a channel.
        ''' </summary>
        Public Property DistributionChannelId() As Integer
            Get
                Return Me.distributionChannelIdField
            End Get
            Set
                Me.distributionChannelIdField = value
            End Set
        End Property

        Public Property PreCheckIn() As Boolean
            Get
                Return Me.preCheckInField
            End Get
            Set
                Me.preCheckInField = value
            End Set
        End Property

        Public Property RezlynxCRS() As String
            Get
                Return Me.rezlynxCRSField
            End Get
            Set
                Me.rezlynxCRSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One address that can be assigned to a folio, identified by BillingAddressId and linked to
    ''' ParentRef and ParentRefType, with street lines, Area, Town, County, Country, PostCode and
    ''' tax details. AssignedFolioAddress has every one of these members and adds InvoiceStatus. Its
    ''' id, however, is BillingAddressID, and the differing case makes the two id elements different
    ''' in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AvailableAddress

        Private billingAddressIdField As Integer

        Private parentRefField As String

        Private parentRefTypeField As ParentRefType

        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        ''' <summary>
        ''' TaxId, TaxAuthority and TypeOfBusiness are free strings like the address lines. Each one
        ''' left Nothing is omitted from the XML.
        ''' </summary>
        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        Public Property BillingAddressId() As Integer
            Get
                Return Me.billingAddressIdField
            End Get
            Set
                Me.billingAddressIdField = value
            End Set
        End Property

        Public Property ParentRef() As String
            Get
                Return Me.parentRefField
            End Get
            Set
                Me.parentRefField = value
            End Set
        End Property

        Public Property ParentRefType() As ParentRefType
            Get
                Return Me.parentRefTypeField
            End Get
            Set
                Me.parentRefTypeField = value
            End Set
        End Property

        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property

        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property

        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property

        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property

        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property

        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property

        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property

        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set
                Me.taxIdField = value
            End Set
        End Property

        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set
                Me.taxAuthorityField = value
            End Set
        End Property

        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The address currently assigned to a folio split, with its InvoiceStatus followed by the same
    ''' address and tax members as AvailableAddress. Because the serializer writes members in
    ''' declaration order, InvoiceStatus comes first in the element sequence. Reordering fields or
    ''' properties here changes the order of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class AssignedFolioAddress

        Private invoiceStatusField As BillingInvoiceStatus

        Private billingAddressIDField As Integer

        Private parentRefField As String

        Private parentRefTypeField As ParentRefType

        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        Public Property InvoiceStatus() As BillingInvoiceStatus
            Get
                Return Me.invoiceStatusField
            End Get
            Set
                Me.invoiceStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' VB ignores the case difference, so code may write BillingAddressId or BillingAddressID
        ''' for this property. The XML element, however, is BillingAddressID here and
        ''' BillingAddressId on AvailableAddress, and each class only binds its own spelling.
        ''' </summary>
        Public Property BillingAddressID() As Integer
            Get
                Return Me.billingAddressIDField
            End Get
            Set
                Me.billingAddressIDField = value
            End Set
        End Property

        Public Property ParentRef() As String
            Get
                Return Me.parentRefField
            End Get
            Set
                Me.parentRefField = value
            End Set
        End Property

        Public Property ParentRefType() As ParentRefType
            Get
                Return Me.parentRefTypeField
            End Get
            Set
                Me.parentRefTypeField = value
            End Set
        End Property

        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property

        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property

        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property

        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property

        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property

        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property

        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property

        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set
                Me.taxIdField = value
            End Set
        End Property

        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set
                Me.taxAuthorityField = value
            End Set
        End Property

        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Read-side view of one folio split's billing: the folio identity, the address now assigned to
    ''' it, and the addresses it could use instead. AssignedFolioAddress is Nothing when its element
    ''' is absent. AvailableAddresses is Nothing when no list element is present, and an empty array
    ''' when the list element is present but empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class ReservationBillingAddress

        Private folioTypeField As FolioType

        Private folioIdField As Integer

        Private folioSplitIdField As Integer

        Private assignedFolioAddressField As AssignedFolioAddress

        Private availableAddressesField() As AvailableAddress

        Public Property FolioType() As FolioType
            Get
                Return Me.folioTypeField
            End Get
            Set
                Me.folioTypeField = value
            End Set
        End Property

        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property

        Public Property FolioSplitId() As Integer
            Get
                Return Me.folioSplitIdField
            End Get
            Set
                Me.folioSplitIdField = value
            End Set
        End Property

        Public Property AssignedFolioAddress() As AssignedFolioAddress
            Get
                Return Me.assignedFolioAddressField
            End Get
            Set
                Me.assignedFolioAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an AvailableAddresses wrapper with one AvailableAddress child per entry. The
        ''' getter returns the stored array itself rather than a copy.
        ''' </summary>
        Public Property AvailableAddresses() As AvailableAddress()
            Get
                Return Me.availableAddressesField
            End Get
            Set
                Me.availableAddressesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Base of the response types: each derived response carries ResponseCode and
    ''' ResponseDescription, written ahead of its own members because XmlSerializer emits base-class
    ''' members first. The XmlInclude list lets the serializer write or read each listed type where
    ''' GeneralResponse is the declared type, tagging it with xsi:type. A derived response left off
    ''' this list makes the serializer throw InvalidOperationException, reporting that the type was
    ''' not expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAttributeConfigurationResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveReservationProductRuleResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveReservationProductResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReservationProductRulesResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReservationProductsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReservationTransactionsResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReservationBookingLinesResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReservationResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReservationBillingAddressesWebResponse))>  _
    Public Class GeneralResponse

        ''' <summary>
        ''' Integer with default 0. This class gives no meaning to particular codes, so a 0 read
        ''' back may equally be a returned code or an absent element.
        ''' </summary>
        Private responseCodeField As Integer

        Private responseDescriptionField As String

        Public Property ResponseCode() As Integer
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
            End Set
        End Property

        Public Property ResponseDescription() As String
            Get
                Return Me.responseDescriptionField
            End Get
            Set
                Me.responseDescriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds the AttributeConfiguration array to the inherited code and description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class GetAttributeConfigurationResponse
        Inherits GeneralResponse

        Private attributeConfigurationField() As AttributeConfiguration

        ''' <summary>
        ''' Property and item type share the name AttributeConfiguration. The XML therefore nests
        ''' AttributeConfiguration item elements inside an AttributeConfiguration wrapper, and a
        ''' Nothing array drops the wrapper altogether.
        ''' </summary>
        Public Property AttributeConfiguration() As AttributeConfiguration()
            Get
                Return Me.attributeConfigurationField
            End Get
            Set
                Me.attributeConfigurationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds no members and carries only ResponseCode and ResponseDescription, yet it is its own XML
    ''' type. GeneralResponse's XmlInclude names it through GetType, so deleting or renaming this
    ''' class stops that attribute compiling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Public Class RemoveReservationProductRuleResponse
        Inherits GeneralResponse
    End Class
End Namespace
