' Defines plain data classes that XmlSerializer maps to and from cruise and flight elements in the
' opentravel 2003/05 namespace. Each class pairs private fields with pass-through properties; no
' accessor validates, converts or defaults a value, so whatever a caller assigns is written
' exactly as given. A reservation nests from CruiseReservationType through SailingCategoryInfoType
' and SailingInfoType down to the sailing, port, cruise line and region classes, while
' FlightSegmentBaseType roots a separate flight-segment tree. Optional value-type attributes come
' with a Boolean XxxSpecified property that the serializer reads to decide whether the attribute
' is written, so callers must set both. Numeric XML types such as integer and nonNegativeInteger
' are held as String, leaving any parsing to the caller.
Namespace LorriVanWebService

''' <summary>
''' Shared sailing description: cruise line, region, ports and a list of description codes.
''' SailingInfoTypeSelectedSailing inherits it, and XmlSerializer writes base-class members before a
''' subclass's own, so these child elements come first inside a selected sailing.
''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingBaseType

    ''' <summary>
    ''' The four element fields here are all optional. A Nothing value is left out of the XML, and
    ''' an absent element reads back as Nothing, so consumers must null-check before reading nested
    ''' attributes such as ShipName.
    ''' </summary>
    Private cruiseLineField As SailingBaseTypeCruiseLine

    Private regionField As SailingBaseTypeRegion

    Private departurePortField As SailingBaseTypeDeparturePort

    Private arrivalPortField As SailingBaseTypeArrivalPort

    ''' <summary>
    ''' A String array marked as an attribute is written as one attribute whose items are separated
    ''' by whitespace. For example, {"A","B"} becomes ListOfSailingDescriptionCode="A B". An item
    ''' that itself contains a space therefore splits into two items when read back.
    ''' </summary>
    Private listOfSailingDescriptionCodeField() As String

    ''' <summary>
    ''' The declaration order of these element properties fixes the order of the child elements on
    ''' the wire. Moving a property changes the emitted sequence, which a schema-ordered reader may
    ''' reject.
    ''' </summary>
    Public Property CruiseLine() As SailingBaseTypeCruiseLine
        Get
            Return Me.cruiseLineField
        End Get
        Set
            Me.cruiseLineField = value
        End Set
    End Property

    Public Property Region() As SailingBaseTypeRegion
        Get
            Return Me.regionField
        End Get
        Set
            Me.regionField = value
        End Set
    End Property

    Public Property DeparturePort() As SailingBaseTypeDeparturePort
        Get
            Return Me.departurePortField
        End Get
        Set
            Me.departurePortField = value
        End Set
    End Property

    Public Property ArrivalPort() As SailingBaseTypeArrivalPort
        Get
            Return Me.arrivalPortField
        End Get
        Set
            Me.arrivalPortField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property ListOfSailingDescriptionCode() As String()
        Get
            Return Me.listOfSailingDescriptionCodeField
        End Get
        Set
            Me.listOfSailingDescriptionCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Type for the CruiseLine element, declared anonymous so it has no schema type name of its own and
''' is never written with xsi:type. Every member is a String attribute, written only when it is not
''' Nothing. No value is checked against any code list.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingBaseTypeCruiseLine

    Private vendorCodeField As String

    Private vendorNameField As String

    Private shipCodeField As String

    Private shipNameField As String

    Private vendorCodeContextField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property VendorCode() As String
        Get
            Return Me.vendorCodeField
        End Get
        Set
            Me.vendorCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property VendorName() As String
        Get
            Return Me.vendorNameField
        End Get
        Set
            Me.vendorNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property ShipCode() As String
        Get
            Return Me.shipCodeField
        End Get
        Set
            Me.shipCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property ShipName() As String
        Get
            Return Me.shipNameField
        End Get
        Set
            Me.shipNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property VendorCodeContext() As String
        Get
            Return Me.vendorCodeContextField
        End Get
        Set
            Me.vendorCodeContextField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a region and a sub-region as independent code/name pairs. Nothing here ties a
''' SubRegionCode to its RegionCode or a name to its code, so keeping them consistent falls to
''' whoever fills the object.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingBaseTypeRegion

    Private regionCodeField As String

    Private regionNameField As String

    Private subRegionCodeField As String

    Private subRegionNameField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RegionCode() As String
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RegionName() As String
        Get
            Return Me.regionNameField
        End Get
        Set
            Me.regionNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property SubRegionCode() As String
        Get
            Return Me.subRegionCodeField
        End Get
        Set
            Me.subRegionCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property SubRegionName() As String
        Get
            Return Me.subRegionNameField
        End Get
        Set
            Me.subRegionNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds an optional embarkation timestamp to the members inherited from LocationType. The inherited
''' members are serialized first, followed by the EmbarkationTime attribute.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingBaseTypeDeparturePort
    Inherits LocationType

    ''' <summary>
    ''' Date is a value type and cannot be Nothing. It starts at Date.MinValue, and only the
    ''' companion flag below decides whether it appears in the XML at all.
    ''' </summary>
    Private embarkationTimeField As Date

    Private embarkationTimeFieldSpecified As Boolean

    ''' <summary>
    ''' Without a DataType, the Date is written as an xsd:dateTime holding both date and time. Its
    ''' Kind controls the suffix: Utc appends Z, Local appends an offset, and Unspecified appends
    ''' neither.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property EmbarkationTime() As Date
        Get
            Return Me.embarkationTimeField
        End Get
        Set
            Me.embarkationTimeField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with EmbarkationTime by name. When the flag is False, the
    ''' attribute is skipped even if a time was assigned; on reading, the flag becomes True only if
    ''' the attribute was present. For example, setting EmbarkationTime to 14:00 but leaving this
    ''' False sends no embarkation time. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property EmbarkationTimeSpecified() As Boolean
        Get
            Return Me.embarkationTimeFieldSpecified
        End Get
        Set
            Me.embarkationTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors the departure port class. It adds an optional debarkation timestamp to the members
''' inherited from LocationType, serialized after them.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingBaseTypeArrivalPort
    Inherits LocationType

    Private debarkationDateTimeField As Date

    Private debarkationDateTimeFieldSpecified As Boolean

    ''' <summary>
    ''' Assign the date and set DebarkationDateTimeSpecified to True together, otherwise the
    ''' attribute is dropped and the receiver sees no debarkation time.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DebarkationDateTime() As Date
        Get
            Return Me.debarkationDateTimeField
        End Get
        Set
            Me.debarkationDateTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DebarkationDateTimeSpecified() As Boolean
        Get
            Return Me.debarkationDateTimeFieldSpecified
        End Get
        Set
            Me.debarkationDateTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' XmlInclude registers SailingType and SailingCategoryInfoType with the serializer. An instance of
''' either can then be placed where SailingInfoType is declared, and it is written with an xsi:type
''' naming the subclass. Any further subclass needs its own XmlInclude here, or serializing it
''' throws InvalidOperationException.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05"),
System.Xml.Serialization.XmlIncludeAttribute(GetType(SailingType)),
System.Xml.Serialization.XmlIncludeAttribute(GetType(SailingCategoryInfoType))>
Public Class SailingInfoType

    ''' <summary>
    ''' All three child elements are optional object references. Nothing omits each one, and the
    ''' order below is the order in which they are written.
    ''' </summary>
    Private selectedSailingField As SailingInfoTypeSelectedSailing

    Private inclusivePackageOptionField As SailingInfoTypeInclusivePackageOption

    Private currencyField As SailingInfoTypeCurrency

    Public Property SelectedSailing() As SailingInfoTypeSelectedSailing
        Get
            Return Me.selectedSailingField
        End Get
        Set
            Me.selectedSailingField = value
        End Set
    End Property

    Public Property InclusivePackageOption() As SailingInfoTypeInclusivePackageOption
        Get
            Return Me.inclusivePackageOptionField
        End Get
        Set
            Me.inclusivePackageOptionField = value
        End Set
    End Property

    Public Property Currency() As SailingInfoTypeCurrency
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
End Class

''' <summary>
''' Extends SailingBaseType, so the serialized SelectedSailing element carries the cruise line,
''' region and port children from the base. The voyage attributes declared here are added on the
''' same element.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingInfoTypeSelectedSailing
    Inherits SailingBaseType

    Private voyageIDField As String

    ''' <summary>
    ''' Start, Duration and End are raw strings rather than Date or TimeSpan values. No format is
    ''' checked, and nothing keeps End consistent with Start plus Duration.
    ''' </summary>
    Private startField As String

    Private durationField As String

    Private endField As String

    Private statusField As String

    Private portsOfCallQuantityField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property VoyageID() As String
        Get
            Return Me.voyageIDField
        End Get
        Set
            Me.voyageIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Start() As String
        Get
            Return Me.startField
        End Get
        Set
            Me.startField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As String
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property

    ''' <summary>
    ''' End is bracketed because it is a Visual Basic keyword. The serializer still uses the plain
    ''' name, so the XML attribute is End.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property [End]() As String
        Get
            Return Me.endField
        End Get
        Set
            Me.endField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType integer only labels the schema type; the value stays a String that this class never
    ''' parses. A caller needing the count must convert it, for example Integer.Parse("7") gives 7,
    ''' and text that is not a number makes that parse throw.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
    Public Property PortsOfCallQuantity() As String
        Get
            Return Me.portsOfCallQuantityField
        End Get
        Set
            Me.portsOfCallQuantityField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes an optional package. Its Start, Duration and End strings are independent of those on
''' the selected sailing, and no rule here links the two sets.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingInfoTypeInclusivePackageOption

    Private cruisePackageCodeField As String

    ''' <summary>
    ''' InclusiveIndicator is a Boolean and so uses the Specified pairing. A False value is written
    ''' only when InclusiveIndicatorSpecified is True; otherwise an explicit False and an unstated
    ''' value look the same in the XML.
    ''' </summary>
    Private inclusiveIndicatorField As Boolean

    Private inclusiveIndicatorFieldSpecified As Boolean

    Private startField As String

    Private durationField As String

    Private endField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CruisePackageCode() As String
        Get
            Return Me.cruisePackageCodeField
        End Get
        Set
            Me.cruisePackageCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property InclusiveIndicator() As Boolean
        Get
            Return Me.inclusiveIndicatorField
        End Get
        Set
            Me.inclusiveIndicatorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property InclusiveIndicatorSpecified() As Boolean
        Get
            Return Me.inclusiveIndicatorFieldSpecified
        End Get
        Set
            Me.inclusiveIndicatorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Start() As String
        Get
            Return Me.startField
        End Get
        Set
            Me.startField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As String
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property [End]() As String
        Get
            Return Me.endField
        End Get
        Set
            Me.endField = value
        End Set
    End Property
End Class

''' <summary>
''' Two string attributes, both optional and written only when not Nothing.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingInfoTypeCurrency

    Private currencyCodeField As String

    Private decimalPlacesField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CurrencyCode() As String
        Get
            Return Me.currencyCodeField
        End Get
        Set
            Me.currencyCodeField = value
        End Set
    End Property

    ''' <summary>
    ''' The nonNegativeInteger is held as text. It must be converted to a number before it can be
    ''' used in any calculation, and nothing here rejects a negative or non-numeric value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>
    Public Property DecimalPlaces() As String
        Get
            Return Me.decimalPlacesField
        End Get
        Set
            Me.decimalPlacesField = value
        End Set
    End Property
End Class

''' <summary>
''' Full sailing detail. It inherits SelectedSailing, InclusivePackageOption and Currency from
''' SailingInfoType, and those elements are written before Dining, Transportation and Information.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingType
    Inherits SailingInfoType

    ''' <summary>
    ''' These three arrays use XmlElement, so each item is written as a sibling element with no
    ''' wrapper. For example, two Dining entries produce two Dining elements directly under the
    ''' sailing. An empty or Nothing array writes no element, and on reading an absent list stays
    ''' Nothing.
    ''' </summary>
    Private diningField() As SailingTypeDining

    Private transportationField() As GuestTransportationType

    Private informationField() As ParagraphType

    Private maxCabinOccupancyField As String

    Private categoryLocationField As CategoryLocationType

    Private categoryLocationFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Dining")>
    Public Property Dining() As SailingTypeDining()
        Get
            Return Me.diningField
        End Get
        Set
            Me.diningField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Transportation")>
    Public Property Transportation() As GuestTransportationType()
        Get
            Return Me.transportationField
        End Get
        Set
            Me.transportationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Information")>
    Public Property Information() As ParagraphType()
        Get
            Return Me.informationField
        End Get
        Set
            Me.informationField = value
        End Set
    End Property

    ''' <summary>
    ''' MaxCabinOccupancy is an integer kept as a String, so it must be parsed before being compared
    ''' with a guest count.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
    Public Property MaxCabinOccupancy() As String
        Get
            Return Me.maxCabinOccupancyField
        End Get
        Set
            Me.maxCabinOccupancyField = value
        End Set
    End Property

    ''' <summary>
    ''' CategoryLocation is written only when CategoryLocationSpecified is True. Because it is an
    ''' XML attribute, CategoryLocationType must map to simple text for the serializer to accept it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CategoryLocation() As CategoryLocationType
        Get
            Return Me.categoryLocationField
        End Get
        Set
            Me.categoryLocationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property CategoryLocationSpecified() As Boolean
        Get
            Return Me.categoryLocationFieldSpecified
        End Get
        Set
            Me.categoryLocationFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Item type for each Dining element. Sitting and Status are unchecked strings written as
''' attributes of that element.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingTypeDining
    Private sittingField As String
    Private statusField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Sitting() As String
        Get
            Return Me.sittingField
        End Get
        Set
            Me.sittingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds SelectedCategory elements to the inherited sailing info. CruiseReservationType declares its
''' SailingInfo with this type, so a reservation's sailing is this subclass rather than the plain
''' SailingInfoType.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingCategoryInfoType
    Inherits SailingInfoType

    Private selectedCategoryField() As SailingCategoryInfoTypeSelectedCategory

    ''' <summary>
    ''' Flattened like Dining above: each category becomes its own SelectedCategory element after
    ''' the inherited children, and an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SelectedCategory")>
    Public Property SelectedCategory() As SailingCategoryInfoTypeSelectedCategory()
        Get
            Return Me.selectedCategoryField
        End Get
        Set
            Me.selectedCategoryField = value
        End Set
    End Property
End Class

''' <summary>
''' One selected category, holding its cabin attributes, chosen cabins and the category, deck, fare
''' and group codes. BerthedCategoryCode and PricedCategoryCode are separate strings, and nothing
''' checks whether they match.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingCategoryInfoTypeSelectedCategory

    Private cabinAttributesField() As ArrayOfSailingCategoryInfoTypeSelectedCategoryCabinAttributeCabinAttribute

    Private selectedCabinField() As SailingCategoryInfoTypeSelectedCategorySelectedCabin

    Private berthedCategoryCodeField As String

    Private pricedCategoryCodeField As String

    ''' <summary>
    ''' DeckNumber is text, not a number, so leading zeros or letters pass through unchanged.
    ''' </summary>
    Private deckNumberField As String

    Private deckNameField As String

    Private waitlistIndicatorField As Boolean

    Private waitlistIndicatorFieldSpecified As Boolean

    Private fareCodeField As String

    Private groupCodeField As String

    ''' <summary>
    ''' XmlArrayItem wraps the list: items are written as CabinAttribute children inside a
    ''' CabinAttributes element. An empty array writes an empty wrapper and reads back as an empty
    ''' array, while Nothing writes no wrapper and reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CabinAttribute", IsNullable:=False)>
    Public Property CabinAttributes() As ArrayOfSailingCategoryInfoTypeSelectedCategoryCabinAttributeCabinAttribute()
        Get
            Return Me.cabinAttributesField
        End Get
        Set
            Me.cabinAttributesField = value
        End Set
    End Property

    ''' <summary>
    ''' SelectedCabin uses XmlElement, so unlike CabinAttributes just above, its entries appear
    ''' directly with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SelectedCabin")>
    Public Property SelectedCabin() As SailingCategoryInfoTypeSelectedCategorySelectedCabin()
        Get
            Return Me.selectedCabinField
        End Get
        Set
            Me.selectedCabinField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property BerthedCategoryCode() As String
        Get
            Return Me.berthedCategoryCodeField
        End Get
        Set
            Me.berthedCategoryCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property PricedCategoryCode() As String
        Get
            Return Me.pricedCategoryCodeField
        End Get
        Set
            Me.pricedCategoryCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DeckNumber() As String
        Get
            Return Me.deckNumberField
        End Get
        Set
            Me.deckNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DeckName() As String
        Get
            Return Me.deckNameField
        End Get
        Set
            Me.deckNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Set WaitlistIndicatorSpecified to True alongside this value. Otherwise neither True nor
    ''' False is sent, and a reader cannot tell a non-waitlisted category from one with no waitlist
    ''' information.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property WaitlistIndicator() As Boolean
        Get
            Return Me.waitlistIndicatorField
        End Get
        Set
            Me.waitlistIndicatorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property WaitlistIndicatorSpecified() As Boolean
        Get
            Return Me.waitlistIndicatorFieldSpecified
        End Get
        Set
            Me.waitlistIndicatorFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property FareCode() As String
        Get
            Return Me.fareCodeField
        End Get
        Set
            Me.fareCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property GroupCode() As String
        Get
            Return Me.groupCodeField
        End Get
        Set
            Me.groupCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Item type for the category-level CabinAttributes list. It has the same shape as the
''' selected-cabin item type below but is a distinct class. An item cannot be moved between the two
''' lists; CabinAttributeCode has to be copied into a new instance of the other type.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class ArrayOfSailingCategoryInfoTypeSelectedCategoryCabinAttributeCabinAttribute

    Private cabinAttributeCodeField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CabinAttributeCode() As String
        Get
            Return Me.cabinAttributeCodeField
        End Get
        Set
            Me.cabinAttributeCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Extends CabinOptionType with its own wrapped CabinAttributes list. A chosen cabin can therefore
''' carry attribute codes separate from those on its category.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SailingCategoryInfoTypeSelectedCategorySelectedCabin
    Inherits CabinOptionType

    Private cabinAttributesField() As ArrayOfSailingCategoryInfoTypeSelectedCategorySelectedCabinCabinAttributeCabinAttribute

    <System.Xml.Serialization.XmlArrayItemAttribute("CabinAttribute", IsNullable:=False)>
    Public Property CabinAttributes() As ArrayOfSailingCategoryInfoTypeSelectedCategorySelectedCabinCabinAttributeCabinAttribute()
        Get
            Return Me.cabinAttributesField
        End Get
        Set
            Me.cabinAttributesField = value
        End Set
    End Property
End Class

''' <summary>
''' Item type for a selected cabin's CabinAttributes list, holding a single string attribute.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class ArrayOfSailingCategoryInfoTypeSelectedCategorySelectedCabinCabinAttributeCabinAttribute

    Private cabinAttributeCodeField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CabinAttributeCode() As String
        Get
            Return Me.cabinAttributeCodeField
        End Get
        Set
            Me.cabinAttributeCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Top of the reservation tree: one SailingInfo, any number of SailingProfile and Information
''' elements, one ReservationInfo and a wrapped list of payments due. Child elements are written in
''' the order the properties are declared here.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class CruiseReservationType

    Private sailingInfoField As SailingCategoryInfoType

    Private sailingProfileField() As CruiseProfileType

    Private reservationInfoField As CruiseGuestInfoType

    Private paymentsDueField() As ArrayOfCruiseReservationTypePaymentDuePaymentDue

    Private informationField() As ParagraphType

    Public Property SailingInfo() As SailingCategoryInfoType
        Get
            Return Me.sailingInfoField
        End Get
        Set
            Me.sailingInfoField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened list: each profile is a separate SailingProfile element with no wrapper, and
    ''' Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SailingProfile")>
    Public Property SailingProfile() As CruiseProfileType()
        Get
            Return Me.sailingProfileField
        End Get
        Set
            Me.sailingProfileField = value
        End Set
    End Property

    Public Property ReservationInfo() As CruiseGuestInfoType
        Get
            Return Me.reservationInfoField
        End Get
        Set
            Me.reservationInfoField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a PaymentsDue element containing PaymentDue children, unlike SailingProfile and
    ''' Information, which have no wrapper. IsNullable False means items are not written as nil
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PaymentDue", IsNullable:=False)>
    Public Property PaymentsDue() As ArrayOfCruiseReservationTypePaymentDuePaymentDue()
        Get
            Return Me.paymentsDueField
        End Get
        Set
            Me.paymentsDueField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Information")>
    Public Property Information() As ParagraphType()
        Get
            Return Me.informationField
        End Get
        Set
            Me.informationField = value
        End Set
    End Property
End Class

''' <summary>
''' One payment entry. Amount is a Decimal with a Specified flag, PaymentNumber is an integer held
''' as text, and DueDate is a free string with no date parsing.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class ArrayOfCruiseReservationTypePaymentDuePaymentDue

    ''' <summary>
    ''' Amount defaults to 0. Unless AmountSpecified is True the attribute is omitted, so a genuine
    ''' zero amount also needs the flag set to be sent as Amount="0".
    ''' </summary>
    Private amountField As Decimal

    Private amountFieldSpecified As Boolean

    Private paymentNumberField As String

    Private dueDateField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property AmountSpecified() As Boolean
        Get
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
    Public Property PaymentNumber() As String
        Get
            Return Me.paymentNumberField
        End Get
        Set
            Me.paymentNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DueDate() As String
        Get
            Return Me.dueDateField
        End Get
        Set
            Me.dueDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Availability entry for a code, with a wrapped list of Charge elements of FeeType. Quantity is
''' nonNegativeInteger text and URI is anyURI text; neither is checked or parsed by this class.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class SeatAvailabilityType

    Private chargesField() As FeeType

    Private codeField As String

    Private codeContextField As String

    Private uRIField As String

    Private quantityField As String

    ''' <summary>
    ''' Charges is wrapped like PaymentsDue: a Charges element holds the Charge items, and Nothing
    ''' omits the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Charge", IsNullable:=False)>
    Public Property Charges() As FeeType()
        Get
            Return Me.chargesField
        End Get
        Set
            Me.chargesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CodeContext() As String
        Get
            Return Me.codeContextField
        End Get
        Set
            Me.codeContextField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>
    Public Property URI() As String
        Get
            Return Me.uRIField
        End Get
        Set
            Me.uRIField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>
    Public Property Quantity() As String
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlInclude registers PkgAirSegmentType, FlightSegmentType and BookFlightSegmentType. Any of them
''' can be assigned where FlightSegmentBaseType is declared and is written with an xsi:type naming
''' it, while an unregistered subclass makes serialization throw InvalidOperationException.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05"),
System.Xml.Serialization.XmlIncludeAttribute(GetType(PkgAirSegmentType)),
System.Xml.Serialization.XmlIncludeAttribute(GetType(FlightSegmentType)),
System.Xml.Serialization.XmlIncludeAttribute(GetType(BookFlightSegmentType))>
Public Class FlightSegmentBaseType

    ''' <summary>
    ''' The departure and arrival airports are separate optional elements written in this order,
    ''' followed by OperatingAirline and then the flattened Equipment list.
    ''' </summary>
    Private departureAirportField As FlightSegmentBaseTypeDepartureAirport

    Private arrivalAirportField As FlightSegmentBaseTypeArrivalAirport

    Private operatingAirlineField As OperatingAirlineType

    Private equipmentField() As EquipmentType

    ''' <summary>
    ''' Each of the two Date attributes has its own Specified flag. Setting DepartureDateTime
    ''' without DepartureDateTimeSpecified sends no departure time. Nothing checks that the arrival
    ''' time falls after the departure time.
    ''' </summary>
    Private departureDateTimeField As Date

    Private departureDateTimeFieldSpecified As Boolean

    Private arrivalDateTimeField As Date

    Private arrivalDateTimeFieldSpecified As Boolean

    ''' <summary>
    ''' StopQuantity is nonNegativeInteger text, so it must be converted before use. RPH and
    ''' InfoSource are free strings passed through unchanged.
    ''' </summary>
    Private stopQuantityField As String

    Private rPHField As String

    Private infoSourceField As String

    Public Property DepartureAirport() As FlightSegmentBaseTypeDepartureAirport
        Get
            Return Me.departureAirportField
        End Get
        Set
            Me.departureAirportField = value
        End Set
    End Property

    Public Property ArrivalAirport() As FlightSegmentBaseTypeArrivalAirport
        Get
            Return Me.arrivalAirportField
        End Get
        Set
            Me.arrivalAirportField = value
        End Set
    End Property

    Public Property OperatingAirline() As OperatingAirlineType
        Get
            Return Me.operatingAirlineField
        End Get
        Set
            Me.operatingAirlineField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Equipment")>
    Public Property Equipment() As EquipmentType()
        Get
            Return Me.equipmentField
        End Get
        Set
            Me.equipmentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DepartureDateTime() As Date
        Get
            Return Me.departureDateTimeField
        End Get
        Set
            Me.departureDateTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DepartureDateTimeSpecified() As Boolean
        Get
            Return Me.departureDateTimeFieldSpecified
        End Get
        Set
            Me.departureDateTimeFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property ArrivalDateTime() As Date
        Get
            Return Me.arrivalDateTimeField
        End Get
        Set
            Me.arrivalDateTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ArrivalDateTimeSpecified() As Boolean
        Get
            Return Me.arrivalDateTimeFieldSpecified
        End Get
        Set
            Me.arrivalDateTimeFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>
    Public Property StopQuantity() As String
        Get
            Return Me.stopQuantityField
        End Get
        Set
            Me.stopQuantityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RPH() As String
        Get
            Return Me.rPHField
        End Get
        Set
            Me.rPHField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property InfoSource() As String
        Get
            Return Me.infoSourceField
        End Get
        Set
            Me.infoSourceField = value
        End Set
    End Property
End Class

''' <summary>
''' Four string attributes describing the departure airport, each written only when it is not
''' Nothing. The arrival airport class below has the same shape but is a separate type, so values
''' must be copied field by field to move between them.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class FlightSegmentBaseTypeDepartureAirport

    Private locationCodeField As String

    Private codeContextField As String

    Private terminalField As String

    Private gateField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property LocationCode() As String
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CodeContext() As String
        Get
            Return Me.codeContextField
        End Get
        Set
            Me.codeContextField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Gate() As String
        Get
            Return Me.gateField
        End Get
        Set
            Me.gateField = value
        End Set
    End Property
End Class

''' <summary>
''' Arrival-side counterpart of the departure airport class, with the same four optional string
''' attributes and no checks on their contents.
''' </summary>
<Serializable(),
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")>
Public Class FlightSegmentBaseTypeArrivalAirport

    Private locationCodeField As String

    Private codeContextField As String

    Private terminalField As String

    Private gateField As String

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property LocationCode() As String
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CodeContext() As String
        Get
            Return Me.codeContextField
        End Get
        Set
            Me.codeContextField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Terminal() As String
        Get
            Return Me.terminalField
        End Get
        Set
            Me.terminalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Gate() As String
        Get
            Return Me.gateField
        End Get
        Set
            Me.gateField = value
        End Set
    End Property
End Class

End Namespace
