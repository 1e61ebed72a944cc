' Departure records are held as plain objects that XmlSerializer fills from XML and writes back
' out. cpmsint_GetDepartures wraps an array of cpmsint_GetDepartures_DepartureItem rows.
' ReservationDepartureItemExtended is a separate, wider row that adds e-mail, profile reference,
' arrival and departure dates, nights, an attribute value and a booking type. No class holds
' logic: each property reads or writes one private field. Values therefore enter only through
' deserialization or a caller's setters and leave unchanged. Element names come from the property
' names, so each class must keep matching the incoming XML exactly, including letter case.
Imports System
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.Data.SqlClient

Namespace Rezlynx

    ''' <summary>
    ''' No XmlElement attributes are given, so each public property binds to an element of the same
    ''' name. The XmlType attribute puts the type in a fixed XML namespace, so an element binds only
    ''' when its local name and namespace both match. An element that matches nothing is skipped,
    ''' and its property keeps its default. The Serializable attribute also lets runtime serializers
    ''' copy the private fields, which makes the field names significant as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationDepartureItemExtended

        ''' <summary>
        ''' Money values are Decimal and are read from xs:decimal text, which uses a period
        ''' separator whatever the server's culture, so 125.50 parses the same everywhere. A missing
        ''' element leaves 0, which cannot be told apart from a real zero.
        ''' </summary>
        Private depositPaidField As Decimal

        ''' <summary>
        ''' Guest counts are Integer and read as 0 when absent. Adults 2, Children 1 and Infants 0
        ''' sum to 3, while a row that sends none of the three sums to 0 without raising an error.
        ''' </summary>
        Private infantsField As Integer

        Private childrenField As Integer

        Private adultsField As Integer

        ''' <summary>
        ''' A string field stays Nothing when its element is missing and becomes an empty string
        ''' when the element is present but empty, such as an empty RoomType element. Code that
        ''' prints or compares these fields has to handle both cases.
        ''' </summary>
        Private roomTypeField As String

        Private packageField As String

        Private companyField As String

        Private notesField As String

        Private bookRefField As String

        ''' <summary>
        ''' BookRef and BookRefRoomRef are stored independently, and nothing here checks that one
        ''' belongs to the other.
        ''' </summary>
        Private bookRefRoomRefField As String

        ''' <summary>
        ''' DateTime is a value type, so a missing ETA reads as DateTime.MinValue rather than
        ''' Nothing. Test for that value before showing or comparing times. The element text must be
        ''' in xs:dateTime form, or deserialization throws.
        ''' </summary>
        Private eTAField As DateTime

        Private salutationField As String

        Private surnameField As String

        ''' <summary>
        ''' Spelled ForeName here but Forename in the other two guest rows. XML names are
        ''' case-sensitive, so this class binds only a ForeName element, and a Forename element
        ''' would leave the given name Nothing.
        ''' </summary>
        Private foreNameField As String

        Private roomIDField As String

        Private emailField As String

        Private profileReferenceField As String

        ''' <summary>
        ''' Arrival, Departure and TotalNights are stored separately and nothing recomputes one from
        ''' the others. An arrival on the 1st with departure on the 4th shows 3 nights only if 3 is
        ''' what arrives in TotalNights.
        ''' </summary>
        Private arrivalField As DateTime

        Private departureField As DateTime

        Private totalNightsField As Integer

        ''' <summary>
        ''' AttributeValue is kept as plain text with no parsing, so any structure inside it is left
        ''' for the caller to interpret.
        ''' </summary>
        Private attributeValueField As String

        ''' <summary>
        ''' ETD follows the same rule as ETA: an absent element gives DateTime.MinValue.
        ''' </summary>
        Private eTDField As DateTime

        Private privateNotesField As String

        Private publicNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

        Private externalNotesField As String

        Private roomBalanceField As Decimal

        ''' <summary>
        ''' Master is read from xs:boolean text, which accepts true, false, 1 or 0, and stays False
        ''' when absent.
        ''' </summary>
        Private masterField As Boolean

        ''' <summary>
        ''' BookingType is an enum. Its element text is matched to an enum member by name, so text
        ''' the enum does not define makes the whole deserialization throw instead of falling back
        ''' to a default.
        ''' </summary>
        Private bookingTypeField As BookingSearchBookingType

        ''' <summary>
        ''' Every property is a pass-through to its field with no validation, so negative counts or
        ''' balances are stored as given. XmlSerializer needs both the public getter and setter to
        ''' read and write the member.
        ''' </summary>
        Public Property DepositPaid() As Decimal
            Get
                Return Me.depositPaidField
            End Get
            Set(value As Decimal)
                Me.depositPaidField = value
            End Set
        End Property

        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set(value As Integer)
                Me.infantsField = value
            End Set
        End Property

        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set(value As Integer)
                Me.childrenField = value
            End Set
        End Property

        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set(value As Integer)
                Me.adultsField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set(value As String)
                Me.roomTypeField = value
            End Set
        End Property

        Public Property Package() As String
            Get
                Return Me.packageField
            End Get
            Set(value As String)
                Me.packageField = value
            End Set
        End Property

        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set(value As String)
                Me.bookRefRoomRefField = value
            End Set
        End Property

        Public Property ETA() As DateTime
            Get
                Return Me.eTAField
            End Get
            Set(value As DateTime)
                Me.eTAField = value
            End Set
        End Property

        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming this property to Forename would change the element it binds to, and given names
        ''' sent as ForeName would then be silently dropped.
        ''' </summary>
        Public Property ForeName() As String
            Get
                Return Me.foreNameField
            End Get
            Set(value As String)
                Me.foreNameField = value
            End Set
        End Property

        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property

        Public Property ProfileReference() As String
            Get
                Return Me.profileReferenceField
            End Get
            Set(value As String)
                Me.profileReferenceField = value
            End Set
        End Property

        Public Property Arrival() As DateTime
            Get
                Return Me.arrivalField
            End Get
            Set(value As DateTime)
                Me.arrivalField = value
            End Set
        End Property

        Public Property Departure() As DateTime
            Get
                Return Me.departureField
            End Get
            Set(value As DateTime)
                Me.departureField = value
            End Set
        End Property

        Public Property TotalNights() As Integer
            Get
                Return Me.totalNightsField
            End Get
            Set(value As Integer)
                Me.totalNightsField = value
            End Set
        End Property

        Public Property AttributeValue() As String
            Get
                Return Me.attributeValueField
            End Get
            Set(value As String)
                Me.attributeValueField = value
            End Set
        End Property

        Public Property ETD() As DateTime
            Get
                Return Me.eTDField
            End Get
            Set(value As DateTime)
                Me.eTDField = value
            End Set
        End Property

        Public Property PrivateNotes() As String
            Get
                Return Me.privateNotesField
            End Get
            Set(value As String)
                Me.privateNotesField = value
            End Set
        End Property

        Public Property PublicNotes() As String
            Get
                Return Me.publicNotesField
            End Get
            Set(value As String)
                Me.publicNotesField = value
            End Set
        End Property

        Public Property CustomNotes1() As String
            Get
                Return Me.customNotes1Field
            End Get
            Set(value As String)
                Me.customNotes1Field = value
            End Set
        End Property

        Public Property CustomNotes2() As String
            Get
                Return Me.customNotes2Field
            End Get
            Set(value As String)
                Me.customNotes2Field = value
            End Set
        End Property

        Public Property CustomNotes3() As String
            Get
                Return Me.customNotes3Field
            End Get
            Set(value As String)
                Me.customNotes3Field = value
            End Set
        End Property

        Public Property ExternalNotes() As String
            Get
                Return Me.externalNotesField
            End Get
            Set(value As String)
                Me.externalNotesField = value
            End Set
        End Property

        ''' <summary>
        ''' RoomBalance is independent of DepositPaid; this class performs no arithmetic between
        ''' them.
        ''' </summary>
        Public Property RoomBalance() As Decimal
            Get
                Return Me.roomBalanceField
            End Get
            Set(value As Decimal)
                Me.roomBalanceField = value
            End Set
        End Property

        Public Property Master() As Boolean
            Get
                Return Me.masterField
            End Get
            Set(value As Boolean)
                Me.masterField = value
            End Set
        End Property

        ''' <summary>
        ''' The property type must stay the enum for element text to be mapped to named members;
        ''' changing it to Integer would expect numeric text instead.
        ''' </summary>
        Public Property BookingType() As BookingSearchBookingType
            Get
                Return Me.bookingTypeField
            End Get
            Set(value As BookingSearchBookingType)
                Me.bookingTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is a narrower departure row than ReservationDepartureItemExtended. It adds DepositDue
    ''' but lacks Email, ProfileReference, the stay dates, TotalNights, AttributeValue and
    ''' BookingType, and it spells the given name Forename. The two classes share no base type, so
    ''' moving data between them means copying field by field, and a change to one is not reflected
    ''' in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetDepartures_DepartureItem

        Private depositPaidField As Decimal

        ''' <summary>
        ''' DepositDue sits beside DepositPaid without any stored difference. An outstanding amount,
        ''' for example 100 due minus 40 paid giving 60, has to be worked out by the caller.
        ''' </summary>
        Private depositDueField As Decimal

        Private infantsField As Integer

        Private childrenField As Integer

        Private adultsField As Integer

        Private roomTypeField As String

        Private packageField As String

        Private companyField As String

        Private notesField As String

        Private bookRefField As String

        Private bookRefRoomRefField As String

        Private eTAField As DateTime

        Private salutationField As String

        Private surnameField As String

        ''' <summary>
        ''' Lower-case n: this binds a Forename element, unlike the ForeName of the extended row.
        ''' </summary>
        Private forenameField As String

        Private roomIDField As String

        ''' <summary>
        ''' An absent ETD element leaves DateTime.MinValue here too, since the field has no nullable
        ''' form.
        ''' </summary>
        Private eTDField As DateTime

        Private privateNotesField As String

        Private publicNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

        Private externalNotesField As String

        Private roomBalanceField As Decimal

        Private masterField As Boolean

        ''' <summary>
        ''' As in the extended row, setters store values unchecked, and the XML element names come
        ''' straight from these property names.
        ''' </summary>
        Public Property DepositPaid() As Decimal
            Get
                Return Me.depositPaidField
            End Get
            Set(value As Decimal)
                Me.depositPaidField = value
            End Set
        End Property

        Public Property DepositDue() As Decimal
            Get
                Return Me.depositDueField
            End Get
            Set(value As Decimal)
                Me.depositDueField = value
            End Set
        End Property

        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set(value As Integer)
                Me.infantsField = value
            End Set
        End Property

        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set(value As Integer)
                Me.childrenField = value
            End Set
        End Property

        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set(value As Integer)
                Me.adultsField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set(value As String)
                Me.roomTypeField = value
            End Set
        End Property

        Public Property Package() As String
            Get
                Return Me.packageField
            End Get
            Set(value As String)
                Me.packageField = value
            End Set
        End Property

        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set(value As String)
                Me.bookRefRoomRefField = value
            End Set
        End Property

        Public Property ETA() As DateTime
            Get
                Return Me.eTAField
            End Get
            Set(value As DateTime)
                Me.eTAField = value
            End Set
        End Property

        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
            End Set
        End Property

        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        Public Property ETD() As DateTime
            Get
                Return Me.eTDField
            End Get
            Set(value As DateTime)
                Me.eTDField = value
            End Set
        End Property

        Public Property PrivateNotes() As String
            Get
                Return Me.privateNotesField
            End Get
            Set(value As String)
                Me.privateNotesField = value
            End Set
        End Property

        Public Property PublicNotes() As String
            Get
                Return Me.publicNotesField
            End Get
            Set(value As String)
                Me.publicNotesField = value
            End Set
        End Property

        Public Property CustomNotes1() As String
            Get
                Return Me.customNotes1Field
            End Get
            Set(value As String)
                Me.customNotes1Field = value
            End Set
        End Property

        Public Property CustomNotes2() As String
            Get
                Return Me.customNotes2Field
            End Get
            Set(value As String)
                Me.customNotes2Field = value
            End Set
        End Property

        Public Property CustomNotes3() As String
            Get
                Return Me.customNotes3Field
            End Get
            Set(value As String)
                Me.customNotes3Field = value
            End Set
        End Property

        Public Property ExternalNotes() As String
            Get
                Return Me.externalNotesField
            End Get
            Set(value As String)
                Me.externalNotesField = value
            End Set
        End Property

        Public Property RoomBalance() As Decimal
            Get
                Return Me.roomBalanceField
            End Get
            Set(value As Decimal)
                Me.roomBalanceField = value
            End Set
        End Property

        Public Property Master() As Boolean
            Get
                Return Me.masterField
            End Get
            Set(value As Boolean)
                Me.masterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This top-level container has one member, the Departures array. Without an XmlArrayItem
    ''' attribute, each child of the Departures element is expected under the type's own name,
    ''' cpmsint_GetDepartures_DepartureItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetDepartures

        ''' <summary>
        ''' Stays Nothing when the Departures element is missing and becomes an empty array when the
        ''' element is present with no children. Loops should test for Nothing before reading
        ''' Length.
        ''' </summary>
        Private departuresField As cpmsint_GetDepartures_DepartureItem()

        ''' <summary>
        ''' The setter keeps the caller's array reference itself, so later changes to that array
        ''' show through this property.
        ''' </summary>
        Public Property Departures() As cpmsint_GetDepartures_DepartureItem()
            Get
                Return Me.departuresField
            End Get
            Set(value As cpmsint_GetDepartures_DepartureItem())
                Me.departuresField = value
            End Set
        End Property
    End Class

End Namespace
