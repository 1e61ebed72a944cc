' Defines the XML data shapes read and written by XmlSerializer for a service: statistic rows,
' upsell lines, two booking-link records, site records, financial periods, offline report files,
' media codes and payment-allocation records, plus wrapper classes that each hold one array of
' these rows. Each public property reads and writes its own private field and does no validation
' or computation, so values pass through exactly as the serializer or calling code sets them.
' Every class carries XmlType with the same namespace, so incoming XML must use that namespace for
' elements to bind. Instances share no state and need no call order; a new instance holds only
' type defaults (0, False, Nothing, DateTime.MinValue) until a caller or the serializer fills it.
Imports System.Xml.Serialization
Imports Newtonsoft.Json

Namespace Rezlynx

    ''' <summary>
    ''' The same attribute set is repeated on every class in this namespace. GeneratedCode tells
    ''' analysis tools to treat the type as tool-produced, Serializable lets runtime serializers
    ''' copy the private fields, DebuggerStepThrough makes the debugger step over these accessors,
    ''' and DesignerCategory("code") makes Visual Studio open the file in the code editor instead of
    ''' a designer. XmlType puts the type in the service namespace, so editing that string on one
    ''' class stops its elements from matching XML that uses the old namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class DataExtractStatisticItem

        ''' <summary>
        ''' Private fields are what the Serializable runtime path copies, while XmlSerializer only
        ''' sees the public properties, so renaming a field changes that runtime form but not the
        ''' XML element names.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' Date fields start at DateTime.MinValue; a record built in code without setting this goes
        ''' out as 0001-01-01T00:00:00 rather than being left out.
        ''' </summary>
        Private createdTimestampField As Date

        Private modifiedTimestampField As Date

        ''' <summary>
        ''' String fields left as Nothing are omitted from the XML; an empty string is written as an
        ''' empty element, and on reading a missing element leaves Nothing while an empty one yields
        ''' "".
        ''' </summary>
        Private groupIdField As String

        Private siteIdField As String

        ''' <summary>
        ''' EntryDate is kept apart from the created and modified timestamps; nothing in this class
        ''' relates or orders the three dates.
        ''' </summary>
        Private entryDateField As Date

        ''' <summary>
        ''' RecordType is a bare Integer with no enumeration here, so any Int32 text in the XML is
        ''' accepted and no value is checked against a known set.
        ''' </summary>
        Private recordTypeField As Integer

        Private marketSegmentField As String

        Private roomTypeCodeField As String

        Private ratePlanCodeField As String

        Private mediaCodeField As String

        Private statusCodeField As String

        ''' <summary>
        ''' The room counts are stored independently: nothing here derives one from another or
        ''' checks their sum, so RoomCapacity 50 with RoomsSold 60 reads in without error.
        ''' </summary>
        Private roomCapacityField As Integer

        Private roomsSoldField As Integer

        Private roomsBlockedField As Integer

        Private roomsAvailableField As Integer

        Private roomsOutOfServiceField As Integer

        Private roomsDeductFromStockField As Integer

        ''' <summary>
        ''' Movement counts are plain Int32 values; negative numbers are accepted, and XML text
        ''' outside the Int32 range makes deserialization of the whole document fail.
        ''' </summary>
        Private arrivalsField As Integer

        Private departuresField As Integer

        Private cancellationsField As Integer

        Private noShowsField As Integer

        ''' <summary>
        ''' Adult, child and infant counts are separate; no total is held in this class, so any
        ''' caller needing one must add the three.
        ''' </summary>
        Private residentAdultsField As Integer

        Private residentChildrenField As Integer

        Private residentInfantsField As Integer

        ''' <summary>
        ''' The total revenue pair is stored as received and is not computed from the six numbered
        ''' pairs below; for example Revenue1Nett 40 and Revenue2Nett 60 leave RevenueTotalNett at
        ''' whatever the source sent, even 0.
        ''' </summary>
        Private revenueTotalNettField As Decimal

        Private revenueTotalTaxField As Decimal

        ''' <summary>
        ''' Six numbered nett/tax pairs follow; what each slot holds is not defined in this class,
        ''' only that each slot has a nett value and a tax value.
        ''' </summary>
        Private revenue1NettField As Decimal

        Private revenue1TaxField As Decimal

        Private revenue2NettField As Decimal

        Private revenue2TaxField As Decimal

        Private revenue3NettField As Decimal

        Private revenue3TaxField As Decimal

        Private revenue4NettField As Decimal

        Private revenue4TaxField As Decimal

        Private revenue5NettField As Decimal

        Private revenue5TaxField As Decimal

        Private revenue6NettField As Decimal

        Private revenue6TaxField As Decimal

        ''' <summary>
        ''' Three non-picked-up categories each hold a nett and tax amount, stored independently of
        ''' the revenue pairs above.
        ''' </summary>
        Private nonPickedUpAccomNettField As Decimal

        Private nonPickedUpAccomTaxField As Decimal

        Private nonPickedUpFandBNettField As Decimal

        Private nonPickedUpFandBTaxField As Decimal

        Private nonPickedUpOtherNettField As Decimal

        Private nonPickedUpOtherTaxField As Decimal

        ''' <summary>
        ''' With no XmlElement name given, each property is read and written under an element named
        ''' exactly as the property, so renaming a property changes the XML it binds to; a missing
        ''' Id element leaves the value at 0.
        ''' </summary>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime and the Kind of the stored value decides the
        ''' suffix: a Utc value gets "Z", a Local value gets the machine offset, an Unspecified
        ''' value gets neither.
        ''' </summary>
        Public Property CreatedTimestamp() As Date
            Get
                Return Me.createdTimestampField
            End Get
            Set
                Me.createdTimestampField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the value unchanged, so no conversion happens between Kinds; whichever
        ''' Kind the caller assigns is what gets serialized.
        ''' </summary>
        Public Property ModifiedTimestamp() As Date
            Get
                Return Me.modifiedTimestampField
            End Get
            Set
                Me.modifiedTimestampField = value
            End Set
        End Property

        ''' <summary>
        ''' GroupId and SiteId are free text; no format or length is enforced here.
        ''' </summary>
        Public Property GroupId() As String
            Get
                Return Me.groupIdField
            End Get
            Set
                Me.groupIdField = value
            End Set
        End Property

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Although named as a date, EntryDate is a full Date, so any time of day set on it is
        ''' written as well.
        ''' </summary>
        Public Property EntryDate() As Date
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written as a plain number; no range check is applied in the setter.
        ''' </summary>
        Public Property RecordType() As Integer
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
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

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set
                Me.roomTypeCodeField = value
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

        Public Property MediaCode() As String
            Get
                Return Me.mediaCodeField
            End Get
            Set
                Me.mediaCodeField = value
            End Set
        End Property

        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Each count property is an Integer and is always written, because the class declares no
        ''' matching Specified flag to suppress it.
        ''' </summary>
        Public Property RoomCapacity() As Integer
            Get
                Return Me.roomCapacityField
            End Get
            Set
                Me.roomCapacityField = value
            End Set
        End Property

        Public Property RoomsSold() As Integer
            Get
                Return Me.roomsSoldField
            End Get
            Set
                Me.roomsSoldField = value
            End Set
        End Property

        Public Property RoomsBlocked() As Integer
            Get
                Return Me.roomsBlockedField
            End Get
            Set
                Me.roomsBlockedField = value
            End Set
        End Property

        Public Property RoomsAvailable() As Integer
            Get
                Return Me.roomsAvailableField
            End Get
            Set
                Me.roomsAvailableField = value
            End Set
        End Property

        Public Property RoomsOutOfService() As Integer
            Get
                Return Me.roomsOutOfServiceField
            End Get
            Set
                Me.roomsOutOfServiceField = value
            End Set
        End Property

        Public Property RoomsDeductFromStock() As Integer
            Get
                Return Me.roomsDeductFromStockField
            End Get
            Set
                Me.roomsDeductFromStockField = value
            End Set
        End Property

        Public Property Arrivals() As Integer
            Get
                Return Me.arrivalsField
            End Get
            Set
                Me.arrivalsField = value
            End Set
        End Property

        Public Property Departures() As Integer
            Get
                Return Me.departuresField
            End Get
            Set
                Me.departuresField = value
            End Set
        End Property

        Public Property Cancellations() As Integer
            Get
                Return Me.cancellationsField
            End Get
            Set
                Me.cancellationsField = value
            End Set
        End Property

        Public Property NoShows() As Integer
            Get
                Return Me.noShowsField
            End Get
            Set
                Me.noShowsField = value
            End Set
        End Property

        Public Property ResidentAdults() As Integer
            Get
                Return Me.residentAdultsField
            End Get
            Set
                Me.residentAdultsField = value
            End Set
        End Property

        Public Property ResidentChildren() As Integer
            Get
                Return Me.residentChildrenField
            End Get
            Set
                Me.residentChildrenField = value
            End Set
        End Property

        Public Property ResidentInfants() As Integer
            Get
                Return Me.residentInfantsField
            End Get
            Set
                Me.residentInfantsField = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal values are written in invariant culture with their scale kept, so 1234.50D goes
        ''' out as 1234.50 and no thousands separator is used.
        ''' </summary>
        Public Property RevenueTotalNett() As Decimal
            Get
                Return Me.revenueTotalNettField
            End Get
            Set
                Me.revenueTotalNettField = value
            End Set
        End Property

        Public Property RevenueTotalTax() As Decimal
            Get
                Return Me.revenueTotalTaxField
            End Get
            Set
                Me.revenueTotalTaxField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter does no rounding, so the scale the caller supplies is what the XML carries.
        ''' </summary>
        Public Property Revenue1Nett() As Decimal
            Get
                Return Me.revenue1NettField
            End Get
            Set
                Me.revenue1NettField = value
            End Set
        End Property

        Public Property Revenue1Tax() As Decimal
            Get
                Return Me.revenue1TaxField
            End Get
            Set
                Me.revenue1TaxField = value
            End Set
        End Property

        Public Property Revenue2Nett() As Decimal
            Get
                Return Me.revenue2NettField
            End Get
            Set
                Me.revenue2NettField = value
            End Set
        End Property

        Public Property Revenue2Tax() As Decimal
            Get
                Return Me.revenue2TaxField
            End Get
            Set
                Me.revenue2TaxField = value
            End Set
        End Property

        Public Property Revenue3Nett() As Decimal
            Get
                Return Me.revenue3NettField
            End Get
            Set
                Me.revenue3NettField = value
            End Set
        End Property

        Public Property Revenue3Tax() As Decimal
            Get
                Return Me.revenue3TaxField
            End Get
            Set
                Me.revenue3TaxField = value
            End Set
        End Property

        Public Property Revenue4Nett() As Decimal
            Get
                Return Me.revenue4NettField
            End Get
            Set
                Me.revenue4NettField = value
            End Set
        End Property

        Public Property Revenue4Tax() As Decimal
            Get
                Return Me.revenue4TaxField
            End Get
            Set
                Me.revenue4TaxField = value
            End Set
        End Property

        Public Property Revenue5Nett() As Decimal
            Get
                Return Me.revenue5NettField
            End Get
            Set
                Me.revenue5NettField = value
            End Set
        End Property

        Public Property Revenue5Tax() As Decimal
            Get
                Return Me.revenue5TaxField
            End Get
            Set
                Me.revenue5TaxField = value
            End Set
        End Property

        Public Property Revenue6Nett() As Decimal
            Get
                Return Me.revenue6NettField
            End Get
            Set
                Me.revenue6NettField = value
            End Set
        End Property

        Public Property Revenue6Tax() As Decimal
            Get
                Return Me.revenue6TaxField
            End Get
            Set
                Me.revenue6TaxField = value
            End Set
        End Property

        ''' <summary>
        ''' Like the revenue pairs, these amounts are plain stored values with no link to any total.
        ''' </summary>
        Public Property NonPickedUpAccomNett() As Decimal
            Get
                Return Me.nonPickedUpAccomNettField
            End Get
            Set
                Me.nonPickedUpAccomNettField = value
            End Set
        End Property

        Public Property NonPickedUpAccomTax() As Decimal
            Get
                Return Me.nonPickedUpAccomTaxField
            End Get
            Set
                Me.nonPickedUpAccomTaxField = value
            End Set
        End Property

        Public Property NonPickedUpFandBNett() As Decimal
            Get
                Return Me.nonPickedUpFandBNettField
            End Get
            Set
                Me.nonPickedUpFandBNettField = value
            End Set
        End Property

        Public Property NonPickedUpFandBTax() As Decimal
            Get
                Return Me.nonPickedUpFandBTaxField
            End Get
            Set
                Me.nonPickedUpFandBTaxField = value
            End Set
        End Property

        Public Property NonPickedUpOtherNett() As Decimal
            Get
                Return Me.nonPickedUpOtherNettField
            End Get
            Set
                Me.nonPickedUpOtherNettField = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the statistic fields; adding a new property after it adds a new element to the
        ''' XML this type writes.
        ''' </summary>
        Public Property NonPickedUpOtherTax() As Decimal
            Get
                Return Me.nonPickedUpOtherTaxField
            End Get
            Set
                Me.nonPickedUpOtherTaxField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose only job is to carry an array of statistic rows; with no constructor, the
    ''' array stays Nothing until assigned or filled by deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class DataExtractStatisticItems

        ''' <summary>
        ''' Holds the array directly, so callers must check for Nothing before looping when the
        ''' response had no rows.
        ''' </summary>
        Private dataExtractStatisticItems1Field() As DataExtractStatisticItem

        ''' <summary>
        ''' XmlArray renames the wrapper element to DataExtractStatisticItems while the property
        ''' keeps its "1" suffix, and each entry inside is named after the item type,
        ''' DataExtractStatisticItem.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("DataExtractStatisticItems")>
        Public Property DataExtractStatisticItems1() As DataExtractStatisticItem()
            Get
                Return Me.dataExtractStatisticItems1Field
            End Get
            Set
                Me.dataExtractStatisticItems1Field = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One upsell line keyed by a booking reference and a room pick number, with a product code, an
    ''' optional value and a quantity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class UpsellItem

        Private bookRefField As String

        ''' <summary>
        ''' The BookRef and RoomPickID pair also appears on both booking-link classes below; nothing
        ''' here ties instances of the three classes together.
        ''' </summary>
        Private roomPickIDField As Integer

        Private productCodeField As String

        ''' <summary>
        ''' Value is Nullable so that "no value" can be told apart from an explicit 0.
        ''' </summary>
        Private valueField As System.Nullable(Of Decimal)

        Private quantityField As Integer

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property

        Public Property RoomPickID() As Integer
            Get
                Return Me.roomPickIDField
            End Get
            Set
                Me.roomPickIDField = value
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

        ''' <summary>
        ''' IsNullable makes XmlSerializer write Nothing as an element carrying xsi:nil="true"
        ''' instead of dropping it, and read such an element back as Nothing; 12.5D is written as
        ''' plain 12.5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property Value() As System.Nullable(Of Decimal)
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

        ''' <summary>
        ''' Quantity is not multiplied into Value anywhere here; the two are separate fields and a
        ''' Quantity of 0 is still written.
        ''' </summary>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Links one booking reference and room pick to an entry identified by ZonalSiteID and
    ''' ZonalRef, with an optional folio and a profile reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ResZonalBooking

        Private bookRefField As String

        Private roomPickIDField As Integer

        ''' <summary>
        ''' Nullable folio number so a link with no folio can be stated explicitly.
        ''' </summary>
        Private folioIDField As System.Nullable(Of Integer)

        Private profileRefField As String

        ''' <summary>
        ''' The site number here is an Integer while SiteId on the other classes is a String; no
        ''' conversion between them exists in this file.
        ''' </summary>
        Private zonalSiteIDField As Integer

        Private zonalRefField As String

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property

        Public Property RoomPickID() As Integer
            Get
                Return Me.roomPickIDField
            End Get
            Set
                Me.roomPickIDField = value
            End Set
        End Property

        ''' <summary>
        ''' As with UpsellItem.Value, a Nothing folio is written as a nil element rather than
        ''' omitted, and a nil element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property FolioID() As System.Nullable(Of Integer)
            Get
                Return Me.folioIDField
            End Get
            Set
                Me.folioIDField = value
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

        Public Property ZonalSiteID() As Integer
            Get
                Return Me.zonalSiteIDField
            End Get
            Set
                Me.zonalSiteIDField = value
            End Set
        End Property

        Public Property ZonalRef() As String
            Get
                Return Me.zonalRefField
            End Get
            Set
                Me.zonalRefField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper for a list of ResZonalBooking rows, exposed through the single Booking array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ResZonalBookings

        Private bookingField() As ResZonalBooking

        ''' <summary>
        ''' With no XmlArray attribute the array is written inside an element named Booking, and
        ''' each entry is named ResZonalBooking after its type; an empty array gives an empty
        ''' Booking element.
        ''' </summary>
        Public Property Booking() As ResZonalBooking()
            Get
                Return Me.bookingField
            End Get
            Set
                Me.bookingField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same booking key and optional folio as ResZonalBooking, but the outside reference is a
    ''' ResDiaryReference and a MicrositeName instead of a site number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ResDiaryBooking

        Private bookRefField As String

        Private roomPickIDField As Integer

        ''' <summary>
        ''' Nullable(Of Integer) written without the System prefix is the same type as on
        ''' ResZonalBooking and serializes the same way.
        ''' </summary>
        Private folioIDField As Nullable(Of Integer)

        Private resDiaryReferenceField As String

        Private profileRefField As String

        Private micrositeNameField As String

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property

        Public Property RoomPickID() As Integer
            Get
                Return Me.roomPickIDField
            End Get
            Set
                Me.roomPickIDField = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing folio is sent as xsi:nil="true"; a missing FolioID element on reading also
        ''' leaves the value as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>
        Public Property FolioID() As Nullable(Of Integer)
            Get
                Return Me.folioIDField
            End Get
            Set
                Me.folioIDField = value
            End Set
        End Property

        Public Property ResDiaryReference() As String
            Get
                Return Me.resDiaryReferenceField
            End Get
            Set
                Me.resDiaryReferenceField = value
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

        Public Property MicrositeName() As String
            Get
                Return Me.micrositeNameField
            End Get
            Set
                Me.micrositeNameField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper for ResDiaryBooking rows, laid out the same way as ResZonalBookings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ResDiaryBookings

        Private bookingField() As ResDiaryBooking

        ''' <summary>
        ''' Entries inside the Booking element are named ResDiaryBooking, so this wrapper and
        ''' ResZonalBookings cannot read each other's XML.
        ''' </summary>
        Public Property Booking() As ResDiaryBooking()
            Get
                Return Me.bookingField
            End Get
            Set
                Me.bookingField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One site record: identity and group, address and contact text, web flags, check-in and
    ''' check-out text, status, location, room counts and template numbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class OrgSiteItem

        ''' <summary>
        ''' SiteId is text here, matching the String site ids on the statistic, financial period and
        ''' report classes.
        ''' </summary>
        Private siteIdField As String

        Private siteGroupIdField As String

        Private siteDescriptionField As String

        ''' <summary>
        ''' Address parts are kept as separate strings with no format checks; any part left as
        ''' Nothing is left out of the XML.
        ''' </summary>
        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        Private telNumber1Field As String

        Private telNumber2Field As String

        Private faxNumberField As String

        Private resFaxField As String

        Private registrationNumberField As String

        Private ratingField As String

        Private currencyField As String

        ''' <summary>
        ''' Boolean fields are written as true or false, and on reading XML 1 and 0 are accepted as
        ''' well.
        ''' </summary>
        Private availableOnWebField As Boolean

        Private emailAddressField As String

        Private altEmailAddressField As String

        Private wWWUrlField As String

        Private mapUrlField As String

        Private descriptionField As String

        Private directionsField As String

        Private referenceField As String

        Private typeField As String

        ''' <summary>
        ''' Check-in and check-out are held as text, not as times, so nothing here parses or
        ''' compares them.
        ''' </summary>
        Private checkInField As String

        Private checkOutField As String

        ''' <summary>
        ''' Status is a plain Integer with no enumeration in this file; any Int32 is accepted.
        ''' </summary>
        Private statusField As Integer

        Private pMSSystemField As String

        ''' <summary>
        ''' Latitude and longitude are strings, so no numeric parsing or range check happens and
        ''' whatever decimal separator the source uses is passed through.
        ''' </summary>
        Private latitudeField As String

        Private longitudeField As String

        Private bedroomsField As Integer

        Private confRoomsField As Integer

        Private isVirtualField As Boolean

        ''' <summary>
        ''' The four template fields are Integer ids whose targets are not defined in this class.
        ''' </summary>
        Private propConfTemplateField As Integer

        Private propCancelTemplateField As Integer

        Private clientConfTemplateField As Integer

        Private clientCancelTemplateField As Integer

        ''' <summary>
        ''' A notification address held as text, separate from EmailAddress and AltEmailAddress; no
        ''' address syntax is checked.
        ''' </summary>
        Private notificationEmailField As String

        Private sendAutoTemplateEmailField As Boolean

        ''' <summary>
        ''' Like the other Boolean fields this is always written, so an unset flag goes out as
        ''' false.
        ''' </summary>
        Private pMSDataForSegAccField As Boolean

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property

        Public Property SiteGroupId() As String
            Get
                Return Me.siteGroupIdField
            End Get
            Set
                Me.siteGroupIdField = value
            End Set
        End Property

        Public Property SiteDescription() As String
            Get
                Return Me.siteDescriptionField
            End Get
            Set
                Me.siteDescriptionField = value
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

        Public Property TelNumber1() As String
            Get
                Return Me.telNumber1Field
            End Get
            Set
                Me.telNumber1Field = value
            End Set
        End Property

        Public Property TelNumber2() As String
            Get
                Return Me.telNumber2Field
            End Get
            Set
                Me.telNumber2Field = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property

        Public Property ResFax() As String
            Get
                Return Me.resFaxField
            End Get
            Set
                Me.resFaxField = value
            End Set
        End Property

        Public Property RegistrationNumber() As String
            Get
                Return Me.registrationNumberField
            End Get
            Set
                Me.registrationNumberField = value
            End Set
        End Property

        Public Property Rating() As String
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
            End Set
        End Property

        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property

        Public Property AvailableOnWeb() As Boolean
            Get
                Return Me.availableOnWebField
            End Get
            Set
                Me.availableOnWebField = value
            End Set
        End Property

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property

        Public Property AltEmailAddress() As String
            Get
                Return Me.altEmailAddressField
            End Get
            Set
                Me.altEmailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name follows the property exactly, WWWUrl, while the backing field uses the
        ''' lower-cased first letter.
        ''' </summary>
        Public Property WWWUrl() As String
            Get
                Return Me.wWWUrlField
            End Get
            Set
                Me.wWWUrlField = value
            End Set
        End Property

        Public Property MapUrl() As String
            Get
                Return Me.mapUrlField
            End Get
            Set
                Me.mapUrlField = value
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

        Public Property Directions() As String
            Get
                Return Me.directionsField
            End Get
            Set
                Me.directionsField = value
            End Set
        End Property

        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is named Type after the property, so this name must stay as it is for
        ''' existing XML to bind.
        ''' </summary>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property CheckIn() As String
            Get
                Return Me.checkInField
            End Get
            Set
                Me.checkInField = value
            End Set
        End Property

        Public Property CheckOut() As String
            Get
                Return Me.checkOutField
            End Get
            Set
                Me.checkOutField = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property PMSSystem() As String
            Get
                Return Me.pMSSystemField
            End Get
            Set
                Me.pMSSystemField = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as stored text; callers needing a number must parse it themselves.
        ''' </summary>
        Public Property Latitude() As String
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property

        Public Property Longitude() As String
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property

        ''' <summary>
        ''' Bedroom and conference room counts are Integer and default to 0 when the element is
        ''' missing.
        ''' </summary>
        Public Property Bedrooms() As Integer
            Get
                Return Me.bedroomsField
            End Get
            Set
                Me.bedroomsField = value
            End Set
        End Property

        Public Property ConfRooms() As Integer
            Get
                Return Me.confRoomsField
            End Get
            Set
                Me.confRoomsField = value
            End Set
        End Property

        Public Property IsVirtual() As Boolean
            Get
                Return Me.isVirtualField
            End Get
            Set
                Me.isVirtualField = value
            End Set
        End Property

        Public Property PropConfTemplate() As Integer
            Get
                Return Me.propConfTemplateField
            End Get
            Set
                Me.propConfTemplateField = value
            End Set
        End Property

        Public Property PropCancelTemplate() As Integer
            Get
                Return Me.propCancelTemplateField
            End Get
            Set
                Me.propCancelTemplateField = value
            End Set
        End Property

        Public Property ClientConfTemplate() As Integer
            Get
                Return Me.clientConfTemplateField
            End Get
            Set
                Me.clientConfTemplateField = value
            End Set
        End Property

        Public Property ClientCancelTemplate() As Integer
            Get
                Return Me.clientCancelTemplateField
            End Get
            Set
                Me.clientCancelTemplateField = value
            End Set
        End Property

        Public Property NotificationEmail() As String
            Get
                Return Me.notificationEmailField
            End Get
            Set
                Me.notificationEmailField = value
            End Set
        End Property

        Public Property SendAutoTemplateEmail() As Boolean
            Get
                Return Me.sendAutoTemplateEmailField
            End Get
            Set
                Me.sendAutoTemplateEmailField = value
            End Set
        End Property

        Public Property PMSDataForSegAcc() As Boolean
            Get
                Return Me.pMSDataForSegAccField
            End Get
            Set
                Me.pMSDataForSegAccField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper holding OrgSiteItem rows; without XmlArray they sit inside an OrgSites element with
    ''' each entry named OrgSiteItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class OrgSiteItems

        Private orgSitesField() As OrgSiteItem

        Public Property OrgSites() As OrgSiteItem()
            Get
                Return Me.orgSitesField
            End Get
            Set
                Me.orgSitesField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One financial period for a site, with a period number, a type number, open and close dates
    ''' in two forms, and a status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class FinPeriodItem

        Private siteIdField As String

        Private periodIdField As Integer

        Private periodTypeField As Integer

        ''' <summary>
        ''' Open and close dates are stored apart from their UTC counterparts; no code here converts
        ''' one into the other, so they can disagree.
        ''' </summary>
        Private openPeriodField As Date

        Private closePeriodField As Date

        Private statusField As Integer

        ''' <summary>
        ''' The UTC fields are ordinary Date values; the setter does not force DateTimeKind.Utc.
        ''' </summary>
        Private openPeriodUTCField As Date

        Private closePeriodUTCField As Date

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property

        Public Property PeriodId() As Integer
            Get
                Return Me.periodIdField
            End Get
            Set
                Me.periodIdField = value
            End Set
        End Property

        Public Property PeriodType() As Integer
            Get
                Return Me.periodTypeField
            End Get
            Set
                Me.periodTypeField = value
            End Set
        End Property

        Public Property OpenPeriod() As Date
            Get
                Return Me.openPeriodField
            End Get
            Set
                Me.openPeriodField = value
            End Set
        End Property

        Public Property ClosePeriod() As Date
            Get
                Return Me.closePeriodField
            End Get
            Set
                Me.closePeriodField = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' If a Local-kind value is assigned here it is written with a local offset rather than Z,
        ''' so the element's name alone does not fix its format.
        ''' </summary>
        Public Property OpenPeriodUTC() As Date
            Get
                Return Me.openPeriodUTCField
            End Get
            Set
                Me.openPeriodUTCField = value
            End Set
        End Property

        ''' <summary>
        ''' No check that the close date is after the open date; both are stored as given.
        ''' </summary>
        Public Property ClosePeriodUTC() As Date
            Get
                Return Me.closePeriodUTCField
            End Get
            Set
                Me.closePeriodUTCField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper carrying the array of FinPeriodItem rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class FinPeriodItems

        Private finPeriodItems1Field() As FinPeriodItem

        ''' <summary>
        ''' XmlArray names the wrapper element FinPeriodItems while the property is FinPeriodItems1;
        ''' entries are named FinPeriodItem.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("FinPeriodItems")>
        Public Property FinPeriodItems1() As FinPeriodItem()
            Get
                Return Me.finPeriodItems1Field
            End Get
            Set
                Me.finPeriodItems1Field = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One report file held in memory: a name, the raw content bytes and a file extension.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class OfflineReport

        Private nameField As String

        ''' <summary>
        ''' The byte array is the only copy this object keeps; the getter hands back this same
        ''' array, so edits made through it change the report's content.
        ''' </summary>
        Private contentField() As Byte

        ''' <summary>
        ''' The extension is free text; whether it includes a leading dot is not checked here.
        ''' </summary>
        Private fileExtensionField As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' base64Binary makes XmlSerializer encode the bytes as base64 text, so three bytes become
        ''' four characters and a Nothing array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Property Content() As Byte()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property

        Public Property FileExtension() As String
            Get
                Return Me.fileExtensionField
            End Get
            Set
                Me.fileExtensionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Groups the reports for one site id; the site id is not copied into each OfflineReport.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class OfflineReportSite

        Private siteIdField As String

        Private reportsField() As OfflineReport

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Without XmlArray the reports sit inside a Reports element with each entry named
        ''' OfflineReport.
        ''' </summary>
        Public Property Reports() As OfflineReport()
            Get
                Return Me.reportsField
            End Get
            Set
                Me.reportsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One media source code with its group code, a validity start and end date, and a description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class MediaCode

        Private mediaSourceCodeField As String

        Private mediaSourceGroupCodeField As String

        ''' <summary>
        ''' Start and end are full Date values with no ordering check between them.
        ''' </summary>
        Private startDateField As Date

        Private endDateField As Date

        Private descriptionField As String

        Public Property MediaSourceCode() As String
            Get
                Return Me.mediaSourceCodeField
            End Get
            Set
                Me.mediaSourceCodeField = value
            End Set
        End Property

        Public Property MediaSourceGroupCode() As String
            Get
                Return Me.mediaSourceGroupCodeField
            End Get
            Set
                Me.mediaSourceGroupCodeField = value
            End Set
        End Property

        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property

        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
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

    End Class

    ''' <summary>
    ''' Wrapper carrying an array of MediaCode rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class MediaCodes

        Private mediaCodes1Field() As MediaCode

        ''' <summary>
        ''' XmlArray gives the wrapper element the name MediaCodes, and each entry is named
        ''' MediaCode after the item type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("MediaCodes")>
        Public Property MediaCodes1() As MediaCode()
            Get
                Return Me.mediaCodes1Field
            End Get
            Set
                Me.mediaCodes1Field = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Carries either a payment result or a fault description; the two are independent references
    ''' and nothing here stops both or neither being set, so readers should test each for Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AllocatePaymentWebResponse

        ''' <summary>
        ''' The result type is referenced here but not declared in this file; its element is named
        ''' AllocatePaymentResponse after the property.
        ''' </summary>
        Private allocatePaymentResponseField As AllocatePaymentResult

        ''' <summary>
        ''' Filled when the call reports a fault; left as Nothing it is omitted from the XML.
        ''' </summary>
        Private faultResponseField As cResponse

        Public Property AllocatePaymentResponse() As AllocatePaymentResult
            Get
                Return Me.allocatePaymentResponseField
            End Get
            Set
                Me.allocatePaymentResponseField = value
            End Set
        End Property

        Public Property FaultResponse() As cResponse
            Get
                Return Me.faultResponseField
            End Get
            Set
                Me.faultResponseField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Fault details as an Integer code plus description text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cResponse

        ''' <summary>
        ''' The code is an Integer with no enumeration here; 0 is both the default and whatever the
        ''' XML supplies as 0, so the two cannot be told apart.
        ''' </summary>
        Private exceptionCodeField As Integer

        Private exceptionDescriptionField As String

        Public Property ExceptionCode() As Integer
            Get
                Return Me.exceptionCodeField
            End Get
            Set
                Me.exceptionCodeField = value
            End Set
        End Property

        Public Property ExceptionDescription() As String
            Get
                Return Me.exceptionDescriptionField
            End Get
            Set
                Me.exceptionDescriptionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One invoice line: account and document references with gross, nett and remaining balance
    ''' amounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CIMInvoice

        Private accountRefField As String

        Private documentRefField As String

        ''' <summary>
        ''' System.Decimal is the same type as Decimal on the other classes; the qualified form
        ''' changes nothing in the XML.
        ''' </summary>
        Private grossValueField As System.Decimal

        Private nettTotalField As System.Decimal

        ''' <summary>
        ''' The remaining balance is stored as sent, not worked out from the gross or nett values.
        ''' </summary>
        Private balanceRemainingField As System.Decimal

        Public Property AccountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set
                Me.accountRefField = value
            End Set
        End Property

        Public Property DocumentRef() As String
            Get
                Return Me.documentRefField
            End Get
            Set
                Me.documentRefField = value
            End Set
        End Property

        Public Property GrossValue() As System.Decimal
            Get
                Return Me.grossValueField
            End Get
            Set
                Me.grossValueField = value
            End Set
        End Property

        Public Property NettTotal() As System.Decimal
            Get
                Return Me.nettTotalField
            End Get
            Set
                Me.nettTotalField = value
            End Set
        End Property

        Public Property BalanceRemaining() As System.Decimal
            Get
                Return Me.balanceRemainingField
            End Get
            Set
                Me.balanceRemainingField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Has no members, so it serializes as an empty element and any child content in incoming XML
    ''' is not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ExtensionDataObject
    End Class

    ''' <summary>
    ''' One invoice allocation: a document reference and the amount put against it, plus an
    ''' ExtensionData slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AllocateInvoiceDetails

        ''' <summary>
        ''' Holds an ExtensionDataObject, which has no members, so this element carries no data
        ''' through XmlSerializer.
        ''' </summary>
        Private extensionDataField As ExtensionDataObject

        Private documentRefField As String

        Private valueField As System.Decimal

        Public Property ExtensionData() As ExtensionDataObject
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        Public Property DocumentRef() As String
            Get
                Return Me.documentRefField
            End Get
            Set
                Me.documentRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike UpsellItem.Value this is a plain Decimal, so an unset amount is written as 0 and
        ''' cannot be sent as nil.
        ''' </summary>
        Public Property Value() As System.Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

    End Class
End Namespace
