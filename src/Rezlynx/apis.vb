' Plain data classes that XmlSerializer maps to and from XML elements in a single shared
' namespace. Small item types are nested inside container types that hold arrays of them. Nothing
' here computes or validates: each property reads or writes its private backing field directly, so
' whoever deserializes or assigns the data owns its correctness. Containers nest in a few shapes.
' A sync result holds profiles and each profile holds stays; a composite result holds composites
' and each composite holds packages; other containers hold one array of movement, event, ledger,
' company account or package items. No constructor does any setup, so every array and string
' property starts as Nothing and every numeric or Date field starts at its type's default until
' assigned.
Imports Newtonsoft.Json

Namespace Rezlynx
    ''' <summary>
    ''' The XmlType namespace puts this type's elements in the same namespace as every other class
    ''' here, and XML in any other namespace will not bind to it. DebuggerStepThrough makes the
    ''' debugger step over these accessors. DesignerCategory keeps the file in code view.
    ''' Serializable opens the type to the runtime's formatter serializers; XmlSerializer does not
    ''' need it. No property carries its own XML attribute, so each one becomes a child element
    ''' named exactly as the property, written in declaration order.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cSpaProfileStay

        ''' <summary>
        ''' XmlSerializer leaves String properties that are Nothing out of the output, but writes an
        ''' empty element for "". The two cases therefore produce different XML and read back
        ''' differently.
        ''' </summary>
        Private bookRefRoomRefField As String

        ''' <summary>
        ''' This is an Integer, so its range is -2,147,483,648 to 2,147,483,647. Its default is 0,
        ''' so a FolioId of 0 cannot be told apart from one never assigned.
        ''' </summary>
        Private folioIdField As Integer

        ''' <summary>
        ''' Value-typed fields such as this Date are always written, because no matching Specified
        ''' flag exists to suppress them. An Arrival never assigned is Date.MinValue (midnight, 1
        ''' January of year 1) and appears in the XML as that value rather than being left out.
        ''' </summary>
        Private arrivalField As Date

        ''' <summary>
        ''' Arrival and Departure are independent fields. This class keeps no ordering between them,
        ''' so a Departure earlier than Arrival is stored as given, and any range check must happen
        ''' in the calling code.
        ''' </summary>
        Private departureField As Date

        ''' <summary>
        ''' PmsPackageCode and SpaPackageCode are separate strings with no link enforced between
        ''' them. The element name PmsPackageCode differs in case from PMSPackageCode on
        ''' GuestProfileEventItem, so XML from one type will not fill the other.
        ''' </summary>
        Private pmsPackageCodeField As String

        Private spaPackageCodeField As String

        Private roomTypeCodeField As String

        Private roomIdField As String

        Private profileStatusField As enm_ResRoom_BkStatus

        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set(value As String)
                Me.bookRefRoomRefField = value
            End Set
        End Property

        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set(value As Integer)
                Me.folioIdField = value
            End Set
        End Property

        Public Property Arrival() As Date
            Get
                Return Me.arrivalField
            End Get
            Set(value As Date)
                Me.arrivalField = value
            End Set
        End Property

        Public Property Departure() As Date
            Get
                Return Me.departureField
            End Get
            Set(value As Date)
                Me.departureField = value
            End Set
        End Property

        Public Property PmsPackageCode() As String
            Get
                Return Me.pmsPackageCodeField
            End Get
            Set(value As String)
                Me.pmsPackageCodeField = value
            End Set
        End Property

        Public Property SpaPackageCode() As String
            Get
                Return Me.spaPackageCodeField
            End Get
            Set(value As String)
                Me.spaPackageCodeField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                Me.roomIdField = value
            End Set
        End Property

        Public Property ProfileStatus() As enm_ResRoom_BkStatus
            Get
                Return Me.profileStatusField
            End Get
            Set(value As enm_ResRoom_BkStatus)
                Me.profileStatusField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Each profile is a set of name, address and contact strings plus a date of birth, a Stays
    ''' array and a transactionId. On the wire it is one element whose children follow property
    ''' order. transactionId is the only value written as an XML attribute rather than as a child
    ''' element. Only a public parameterless constructor lets XmlSerializer build it, and the
    ''' implicit one serves. Adding a constructor with parameters without also declaring a
    ''' parameterless one stops deserialization from working.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cSpaProfile

        Private profileRefField As String

        ''' <summary>
        ''' Salutation here and on the movement item matches the element named Title on
        ''' GuestProfileEventItem only in purpose, not in name. Values must be copied across by hand
        ''' because the serializer binds strictly by element name.
        ''' </summary>
        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        Private guestTypeField As enm_ProfilePeopleTypes

        ''' <summary>
        ''' Like Arrival on the stay, an unset DateOfBirth is written as Date.MinValue rather than
        ''' omitted. Code reading this field cannot tell "no date supplied" from that minimum value.
        ''' </summary>
        Private dateOfBirthField As Date

        Private languageField As String

        Private telephoneNoField As String

        Private mobileNoField As String

        Private faxNoField As String

        Private eMailField As String

        ''' <summary>
        ''' The backing array is fixed-size. Adding a stay means building a larger array (for
        ''' example with ReDim Preserve on a copy) and assigning it back through Stays.
        ''' </summary>
        Private staysField() As cSpaProfileStay

        Private transactionIdField As Integer

        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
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

        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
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

        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        Public Property GuestType() As enm_ProfilePeopleTypes
            Get
                Return Me.guestTypeField
            End Get
            Set(value As enm_ProfilePeopleTypes)
                Me.guestTypeField = value
            End Set
        End Property

        Public Property DateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set(value As Date)
                Me.dateOfBirthField = value
            End Set
        End Property

        Public Property Language() As String
            Get
                Return Me.languageField
            End Get
            Set(value As String)
                Me.languageField = value
            End Set
        End Property

        Public Property TelephoneNo() As String
            Get
                Return Me.telephoneNoField
            End Get
            Set(value As String)
                Me.telephoneNoField = value
            End Set
        End Property

        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set(value As String)
                Me.mobileNoField = value
            End Set
        End Property

        Public Property FaxNo() As String
            Get
                Return Me.faxNoField
            End Get
            Set(value As String)
                Me.faxNoField = value
            End Set
        End Property

        Public Property EMail() As String
            Get
                Return Me.eMailField
            End Get
            Set(value As String)
                Me.eMailField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem("Stay") gives the array a wrapper element named Stays with one Stay child
        ''' per entry. Two stays serialize as Stays containing two Stay elements. Nothing omits
        ''' Stays entirely, while a zero-length array writes an empty Stays element. On reading, an
        ''' empty Stays element yields a zero-length array, not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Stay")>
        Public Property Stays() As cSpaProfileStay()
            Get
                ' The getter hands back the stored array itself. Changing an element of the
                ' returned array therefore changes this profile's data directly, with no setter
                ' involved.
                Return Me.staysField
            End Get
            Set(value As cSpaProfileStay())
                Me.staysField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute turns this into an attribute named transactionId on the profile element,
        ''' spelled with the property's lowercase first letter. XML names are case-sensitive, so
        ''' renaming the property changes the attribute the serializer expects. Being an Integer, it
        ''' is always written and reads as 0 when absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property transactionId() As Integer
            Get
                Return Me.transactionIdField
            End Get
            Set(value As Integer)
                Me.transactionIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A batch of profiles framed by two Integer attributes. The class does not relate
    ''' firstTransactionId or lastTransactionId to the transactionId on any profile, or to each
    ''' other. A caller comparing them must do so itself, and an empty batch still carries both
    ''' numbers, as 0 when unset.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsprf_SpaProfileSync

        Private profileField() As cSpaProfile

        Private firstTransactionIdField As Integer

        Private lastTransactionIdField As Integer

        ''' <summary>
        ''' XmlElement("Profile") on an array drops the wrapper element that Stays has. Each entry
        ''' becomes a repeated Profile element directly under this object's element. Three profiles
        ''' give three sibling Profile elements with nothing enclosing them. When the array is
        ''' Nothing, no Profile element is written, and when reading, no Profile elements leave it
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Profile")>
        Public Property Profile() As cSpaProfile()
            Get
                Return Me.profileField
            End Get
            Set(value As cSpaProfile())
                Me.profileField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as an attribute, like transactionId on each profile. It is an Integer, so values
        ''' above 2,147,483,647 cannot be held here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property firstTransactionId() As Integer
            Get
                Return Me.firstTransactionIdField
            End Get
            Set(value As Integer)
                Me.firstTransactionIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property lastTransactionId() As Integer
            Get
                Return Me.lastTransactionIdField
            End Get
            Set(value As Integer)
                Me.lastTransactionIdField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One event record, with identifiers, guest name fields, status, dates, package codes and a
    ''' reservation type. None of its properties carries an XML attribute, so each becomes a child
    ''' element in declaration order. Its name and package element spellings (Title, PMSPackageCode,
    ''' SPAPackageCode, ArrivalDate, DepartureDate) differ from the matching members of cSpaProfile
    ''' and cSpaProfileStay. Moving data between these types therefore means copying property by
    ''' property, not reusing XML.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GuestProfileEventItem

        ''' <summary>
        ''' TransID is a Long here but an Integer on cpmsfoh_GetMovements_MovementItem. A value such
        ''' as 3,000,000,000 fits in this field but exceeds Integer's 2,147,483,647 maximum. CInt on
        ''' it throws OverflowException when copied into a movement item.
        ''' </summary>
        Private transIDField As Long

        Private eventTypeField As GuestProfileEventTypes

        ''' <summary>
        ''' Always written, like every Date here. An event never given a timestamp carries
        ''' Date.MinValue.
        ''' </summary>
        Private eventTimeStampField As Date

        Private allocatedRoomIDField As String

        Private bookRefRoomRefField As String

        Private guestProfileRefField As String

        ''' <summary>
        ''' FolioID and FolioIndex are separate Integers with no relation kept between them. Setting
        ''' one never changes the other, and both default to 0.
        ''' </summary>
        Private folioIDField As Integer

        Private forenameField As String

        Private surnameField As String

        Private titleField As String

        Private guestStatusField As GuestProfileEventGuestStatusTypes

        ''' <summary>
        ''' ArrivalDate and DepartureDate are independent. No ordering is enforced between them, and
        ''' an unset one serializes as Date.MinValue.
        ''' </summary>
        Private arrivalDateField As Date

        Private departureDateField As Date

        ''' <summary>
        ''' The element name is PMSPackageCode in capitals. cSpaProfileStay uses PmsPackageCode, and
        ''' because XML names are case-sensitive, the two do not match when deserializing.
        ''' </summary>
        Private pMSPackageCodeField As String

        Private sPAPackageCodeField As String

        Private reservationTypeField As ReservationRoomBookingType

        Private folioIndexField As Integer

        Public Property TransID() As Long
            Get
                Return Me.transIDField
            End Get
            Set(value As Long)
                Me.transIDField = value
            End Set
        End Property

        Public Property EventType() As GuestProfileEventTypes
            Get
                Return Me.eventTypeField
            End Get
            Set(value As GuestProfileEventTypes)
                Me.eventTypeField = value
            End Set
        End Property

        Public Property EventTimeStamp() As Date
            Get
                Return Me.eventTimeStampField
            End Get
            Set(value As Date)
                Me.eventTimeStampField = value
            End Set
        End Property

        Public Property AllocatedRoomID() As String
            Get
                Return Me.allocatedRoomIDField
            End Get
            Set(value As String)
                Me.allocatedRoomIDField = value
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

        Public Property GuestProfileRef() As String
            Get
                Return Me.guestProfileRefField
            End Get
            Set(value As String)
                Me.guestProfileRefField = value
            End Set
        End Property

        Public Property FolioID() As Integer
            Get
                Return Me.folioIDField
            End Get
            Set(value As Integer)
                Me.folioIDField = value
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

        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(value As String)
                Me.titleField = value
            End Set
        End Property

        Public Property GuestStatus() As GuestProfileEventGuestStatusTypes
            Get
                Return Me.guestStatusField
            End Get
            Set(value As GuestProfileEventGuestStatusTypes)
                Me.guestStatusField = value
            End Set
        End Property

        Public Property ArrivalDate() As Date
            Get
                Return Me.arrivalDateField
            End Get
            Set(value As Date)
                Me.arrivalDateField = value
            End Set
        End Property

        Public Property DepartureDate() As Date
            Get
                Return Me.departureDateField
            End Get
            Set(value As Date)
                Me.departureDateField = value
            End Set
        End Property

        Public Property PMSPackageCode() As String
            Get
                Return Me.pMSPackageCodeField
            End Get
            Set(value As String)
                Me.pMSPackageCodeField = value
            End Set
        End Property

        Public Property SPAPackageCode() As String
            Get
                Return Me.sPAPackageCodeField
            End Get
            Set(value As String)
                Me.sPAPackageCodeField = value
            End Set
        End Property

        Public Property ReservationType() As ReservationRoomBookingType
            Get
                Return Me.reservationTypeField
            End Get
            Set(value As ReservationRoomBookingType)
                Me.reservationTypeField = value
            End Set
        End Property

        Public Property FolioIndex() As Integer
            Get
                Return Me.folioIndexField
            End Get
            Set(value As Integer)
                Me.folioIndexField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Wrapper holding the event array. Events has no XmlArrayItem attribute, so the serializer
    ''' writes an Events element containing one child per entry, named after the item type,
    ''' GuestProfileEventItem. Renaming that class therefore changes the XML it reads and writes.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class GuestProfileEventItems

        Private eventsField() As GuestProfileEventItem

        ''' <summary>
        ''' The getter returns the stored array reference, not a copy. A Nothing value omits Events
        ''' on output, and a missing Events element leaves it Nothing on input.
        ''' </summary>
        Public Property Events() As GuestProfileEventItem()
            Get
                Return Me.eventsField
            End Get
            Set(value As GuestProfileEventItem())
                Me.eventsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A room identifier with four fixed telephone slots, written as TelNo1 through TelNo4
    ''' elements. The slots are separate strings rather than a list, so a fifth number has nowhere
    ''' to go. Slots left as Nothing are omitted from the XML.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomInfo

        Private roomIDField As String

        Private telNo1Field As String

        Private telNo2Field As String

        Private telNo3Field As String

        Private telNo4Field As String

        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        Public Property TelNo1() As String
            Get
                Return Me.telNo1Field
            End Get
            Set(value As String)
                Me.telNo1Field = value
            End Set
        End Property

        Public Property TelNo2() As String
            Get
                Return Me.telNo2Field
            End Get
            Set(value As String)
                Me.telNo2Field = value
            End Set
        End Property

        Public Property TelNo3() As String
            Get
                Return Me.telNo3Field
            End Get
            Set(value As String)
                Me.telNo3Field = value
            End Set
        End Property

        Public Property TelNo4() As String
            Get
                Return Me.telNo4Field
            End Get
            Set(value As String)
                Me.telNo4Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Holds only OldRoom, which nests a RoomInfo element with its RoomID and TelNo1 to TelNo4
    ''' children. When OldRoom is Nothing the element is omitted. When reading, code that
    ''' dereferences OldRoom.RoomID without checking OldRoom first throws NullReferenceException.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomMoveData

        Private oldRoomField As RoomInfo

        Public Property OldRoom() As RoomInfo
            Get
                Return Me.oldRoomField
            End Get
            Set(value As RoomInfo)
                Me.oldRoomField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One movement record. It carries RoomID and TelNo1 to TelNo4 flat on the item and, through
    ''' RoomMove, a nested RoomInfo with the same shape. Every member is a plain child element in
    ''' declaration order. EntryType, Param2 and InterfacePostingMode are raw Integers whose meaning
    ''' the class does not encode. AlarmTime, Param1, MovieAccess and ProfileNationality are free
    ''' strings that are kept exactly as received.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsfoh_GetMovements_MovementItem

        ''' <summary>
        ''' An Integer, unlike GuestProfileEventItem's Long TransID. Values above 2,147,483,647
        ''' cannot be represented here and fail to deserialize.
        ''' </summary>
        Private transIDField As Integer

        ''' <summary>
        ''' A bare Integer with no enum behind it. Any value in the XML is accepted unchecked, and a
        ''' missing element leaves 0.
        ''' </summary>
        Private entryTypeField As Integer

        Private entryTimeStampField As Date

        Private roomIDField As String

        Private telNo1Field As String

        Private telNo2Field As String

        Private telNo3Field As String

        Private telNo4Field As String

        Private bookRefField As String

        ''' <summary>
        ''' RoomPickID and FolioID are independent Integers that both default to 0. The class does
        ''' not tie them to BookRef or to each other.
        ''' </summary>
        Private roomPickIDField As Integer

        Private folioIDField As Integer

        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        ''' <summary>
        ''' AlarmTime is a String, not a Date, so no parsing or format check happens. Text such as a
        ''' time written in any form is stored verbatim, and Nothing means the element was absent.
        ''' </summary>
        Private alarmTimeField As String

        ''' <summary>
        ''' Param1 is text and Param2 is an Integer. They are untyped slots whose content this class
        ''' leaves to the caller to interpret.
        ''' </summary>
        Private param1Field As String

        Private param2Field As Integer

        Private interfacePostingModeField As Integer

        ''' <summary>
        ''' Nothing unless the incoming XML includes a RoomMove element. Readers must check it
        ''' before reaching into OldRoom.
        ''' </summary>
        Private roomMoveField As RoomMoveData

        Private movieAccessField As String

        Private profileNationalityField As String

        Public Property TransID() As Integer
            Get
                Return Me.transIDField
            End Get
            Set(value As Integer)
                Me.transIDField = value
            End Set
        End Property

        Public Property EntryType() As Integer
            Get
                Return Me.entryTypeField
            End Get
            Set(value As Integer)
                Me.entryTypeField = value
            End Set
        End Property

        Public Property EntryTimeStamp() As Date
            Get
                Return Me.entryTimeStampField
            End Get
            Set(value As Date)
                Me.entryTimeStampField = value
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

        Public Property TelNo1() As String
            Get
                Return Me.telNo1Field
            End Get
            Set(value As String)
                Me.telNo1Field = value
            End Set
        End Property

        Public Property TelNo2() As String
            Get
                Return Me.telNo2Field
            End Get
            Set(value As String)
                Me.telNo2Field = value
            End Set
        End Property

        Public Property TelNo3() As String
            Get
                Return Me.telNo3Field
            End Get
            Set(value As String)
                Me.telNo3Field = value
            End Set
        End Property

        Public Property TelNo4() As String
            Get
                Return Me.telNo4Field
            End Get
            Set(value As String)
                Me.telNo4Field = value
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

        Public Property RoomPickID() As Integer
            Get
                Return Me.roomPickIDField
            End Get
            Set(value As Integer)
                Me.roomPickIDField = value
            End Set
        End Property

        Public Property FolioID() As Integer
            Get
                Return Me.folioIDField
            End Get
            Set(value As Integer)
                Me.folioIDField = value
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

        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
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

        Public Property AlarmTime() As String
            Get
                Return Me.alarmTimeField
            End Get
            Set(value As String)
                Me.alarmTimeField = value
            End Set
        End Property

        Public Property Param1() As String
            Get
                Return Me.param1Field
            End Get
            Set(value As String)
                Me.param1Field = value
            End Set
        End Property

        Public Property Param2() As Integer
            Get
                Return Me.param2Field
            End Get
            Set(value As Integer)
                Me.param2Field = value
            End Set
        End Property

        Public Property InterfacePostingMode() As Integer
            Get
                Return Me.interfacePostingModeField
            End Get
            Set(value As Integer)
                Me.interfacePostingModeField = value
            End Set
        End Property

        Public Property RoomMove() As RoomMoveData
            Get
                Return Me.roomMoveField
            End Get
            Set(value As RoomMoveData)
                Me.roomMoveField = value
            End Set
        End Property

        Public Property MovieAccess() As String
            Get
                Return Me.movieAccessField
            End Get
            Set(value As String)
                Me.movieAccessField = value
            End Set
        End Property

        Public Property ProfileNationality() As String
            Get
                Return Me.profileNationalityField
            End Get
            Set(value As String)
                Me.profileNationalityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for movement items. With no XmlArrayItem attribute, the entries are written inside a
    ''' MovementData element as children named cpmsfoh_GetMovements_MovementItem, after the item's
    ''' class name.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsfoh_GetMovements

        Private movementDataField() As cpmsfoh_GetMovements_MovementItem

        Public Property MovementData() As cpmsfoh_GetMovements_MovementItem()
            Get
                Return Me.movementDataField
            End Get
            Set(value As cpmsfoh_GetMovements_MovementItem())
                Me.movementDataField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Two Integers with no relation enforced between them. The class does not require NewPeriodID
    ''' to follow ClosedPeriodID, and both are 0 when never set.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsfoh_ClosePeriod

        Private closedPeriodIDField As Integer

        Private newPeriodIDField As Integer

        Public Property ClosedPeriodID() As Integer
            Get
                Return Me.closedPeriodIDField
            End Get
            Set(value As Integer)
                Me.closedPeriodIDField = value
            End Set
        End Property

        Public Property NewPeriodID() As Integer
            Get
                Return Me.newPeriodIDField
            End Get
            Set(value As Integer)
                Me.newPeriodIDField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One posting line: a date, a code string, a description, a quantity and a gross total.
    ''' GrossTotal is not derived from Quantity or anything else. Each value is stored exactly as
    ''' assigned, so a caller changing Quantity must recompute GrossTotal itself.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmschg_LedgerPostingItem

        Private forDateField As Date

        Private analCodeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Quantity is a binary Double and cannot hold 0.1 exactly: 0.1 + 0.2 gives
        ''' 0.30000000000000004. Multiplying it with a Decimal needs an explicit conversion such as
        ''' CDec, which rounds that result back to 0.3.
        ''' </summary>
        Private quantityField As Double

        ''' <summary>
        ''' A Decimal keeps base-10 amounts exactly, so 0.10 plus 0.20 is exactly 0.30. No sign rule
        ''' applies, and negative totals are stored as given.
        ''' </summary>
        Private grossTotalField As Decimal

        Public Property ForDate() As Date
            Get
                Return Me.forDateField
            End Get
            Set(value As Date)
                Me.forDateField = value
            End Set
        End Property

        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set(value As String)
                Me.analCodeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property Quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set(value As Double)
                Me.quantityField = value
            End Set
        End Property

        Public Property GrossTotal() As Decimal
            Get
                Return Me.grossTotalField
            End Get
            Set(value As Decimal)
                Me.grossTotalField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Wrapper for posting lines. Entries serialize inside a LedgerItems element as children named
    ''' cpmschg_LedgerPostingItem, after the item class name, because no XmlArrayItem attribute
    ''' overrides it.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmschg_LedgerPosting

        Private ledgerItemsField() As cpmschg_LedgerPostingItem

        Public Property LedgerItems() As cpmschg_LedgerPostingItem()
            Get
                Return Me.ledgerItemsField
            End Get
            Set(value As cpmschg_LedgerPostingItem())
                Me.ledgerItemsField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One company account entry. HoldStatus is a raw Integer whose values the class does not
    ''' interpret. CreditRemaining is a Decimal with no bounds, so zero and negative figures are
    ''' stored unchanged.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsint_GetCompanyAccounts_CompanyAccountItem

        Private companyRefField As String

        Private companyNameField As String

        Private holdStatusField As Integer

        Private creditRemainingField As Decimal

        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(value As String)
                Me.companyNameField = value
            End Set
        End Property

        Public Property HoldStatus() As Integer
            Get
                Return Me.holdStatusField
            End Get
            Set(value As Integer)
                Me.holdStatusField = value
            End Set
        End Property

        Public Property CreditRemaining() As Decimal
            Get
                Return Me.creditRemainingField
            End Get
            Set(value As Decimal)
                Me.creditRemainingField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Wrapper for company account entries. They are written inside a CompanyAccounts element, each
    ''' named after the item class because no XmlArrayItem attribute renames them.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsint_GetCompanyAccounts

        Private companyAccountsField() As cpmsint_GetCompanyAccounts_CompanyAccountItem

        Public Property CompanyAccounts() As cpmsint_GetCompanyAccounts_CompanyAccountItem()
            Get
                Return Me.companyAccountsField
            End Get
            Set(value As cpmsint_GetCompanyAccounts_CompanyAccountItem())
                Me.companyAccountsField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One package entry with codes, notes, a room type, a count, two Date bounds and paired
    ''' average and total Decimal charges. Averages and totals are stored separately and never
    ''' derived from one another. Setting TotalAdultCharge to 300 leaves AverageAdultRate at 0 until
    ''' it is assigned too. Its members match cpmsavl_AvailAndRate_PackageItem except for the case
    ''' of the OR and SH suffixes, so the two types cannot read each other's XML.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cPackage

        Private packageCodeField As String

        Private packageNotesField As String

        Private roomTypeCodeField As String

        ''' <summary>
        ''' An Integer with no lower bound enforced. Negative or zero counts are stored and
        ''' serialized as given.
        ''' </summary>
        Private availableToSellField As Integer

        ''' <summary>
        ''' ArrivalDateTime and DepartureDateTime are independent Dates. Neither is checked against
        ''' the other, and each is written as Date.MinValue when unset.
        ''' </summary>
        Private arrivalDateTimeField As Date

        Private departureDateTimeField As Date

        Private averageAdultRateField As Decimal

        Private totalAdultChargeField As Decimal

        ''' <summary>
        ''' The element names end in uppercase OR and SH, for example AverageChildRateOR.
        ''' cpmsavl_AvailAndRate_PackageItem spells them Or and Sh, and XML matching is
        ''' case-sensitive.
        ''' </summary>
        Private averageChildRateORField As Decimal

        Private totalChildChargeORField As Decimal

        Private averageChildRateSHField As Decimal

        Private totalChildChargeSHField As Decimal

        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
            End Set
        End Property

        Public Property PackageNotes() As String
            Get
                Return Me.packageNotesField
            End Get
            Set(value As String)
                Me.packageNotesField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property AvailableToSell() As Integer
            Get
                Return Me.availableToSellField
            End Get
            Set(value As Integer)
                Me.availableToSellField = value
            End Set
        End Property

        Public Property ArrivalDateTime() As Date
            Get
                Return Me.arrivalDateTimeField
            End Get
            Set(value As Date)
                Me.arrivalDateTimeField = value
            End Set
        End Property

        Public Property DepartureDateTime() As Date
            Get
                Return Me.departureDateTimeField
            End Get
            Set(value As Date)
                Me.departureDateTimeField = value
            End Set
        End Property

        Public Property AverageAdultRate() As Decimal
            Get
                Return Me.averageAdultRateField
            End Get
            Set(value As Decimal)
                Me.averageAdultRateField = value
            End Set
        End Property

        Public Property TotalAdultCharge() As Decimal
            Get
                Return Me.totalAdultChargeField
            End Get
            Set(value As Decimal)
                Me.totalAdultChargeField = value
            End Set
        End Property

        Public Property AverageChildRateOR() As Decimal
            Get
                Return Me.averageChildRateORField
            End Get
            Set(value As Decimal)
                Me.averageChildRateORField = value
            End Set
        End Property

        Public Property TotalChildChargeOR() As Decimal
            Get
                Return Me.totalChildChargeORField
            End Get
            Set(value As Decimal)
                Me.totalChildChargeORField = value
            End Set
        End Property

        Public Property AverageChildRateSH() As Decimal
            Get
                Return Me.averageChildRateSHField
            End Get
            Set(value As Decimal)
                Me.averageChildRateSHField = value
            End Set
        End Property

        Public Property TotalChildChargeSH() As Decimal
            Get
                Return Me.totalChildChargeSHField
            End Get
            Set(value As Decimal)
                Me.totalChildChargeSHField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlArrayItem("Package") writes the array as a Packages element holding one Package child per
    ''' entry. A Nothing array omits Packages, and a zero-length one writes it empty.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cComposite

        Private packagesField() As cPackage

        <System.Xml.Serialization.XmlArrayItemAttribute("Package")>
        Public Property Packages() As cPackage()
            Get
                Return Me.packagesField
            End Get
            Set(value As cPackage())
                Me.packagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top of a three-level tree. A result with two composites, each holding three packages,
    ''' serializes as Composites containing two Composite elements, each containing Packages with
    ''' three Package elements. Every level is a separate array that callers must check for Nothing
    ''' before indexing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsavl_AvailAndRateComposite

        Private compositesField() As cComposite

        ''' <summary>
        ''' XmlArrayItem("Composite") names each entry Composite inside the Composites wrapper.
        ''' Without it, entries would be named after the class, cComposite.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Composite")>
        Public Property Composites() As cComposite()
            Get
                Return Me.compositesField
            End Get
            Set(value As cComposite())
                Me.compositesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same members and types as cPackage, but the child-rate elements end in Or and Sh rather than
    ''' OR and SH. XmlSerializer will not load one type's XML into the other. Converting between
    ''' them means copying each property by hand, and a missed property silently stays at 0 or
    ''' Nothing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsavl_AvailAndRate_PackageItem

        Private packageCodeField As String

        Private packageNotesField As String

        Private roomTypeCodeField As String

        Private availableToSellField As Integer

        Private arrivalDateTimeField As Date

        Private departureDateTimeField As Date

        Private averageAdultRateField As Decimal

        Private totalAdultChargeField As Decimal

        ''' <summary>
        ''' The mixed-case Or suffix is the exact element name expected on input. An element spelled
        ''' AverageChildRateOR is ignored and this field stays 0.
        ''' </summary>
        Private averageChildRateOrField As Decimal

        Private totalChildChargeOrField As Decimal

        Private averageChildRateShField As Decimal

        Private totalChildChargeShField As Decimal

        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
            End Set
        End Property

        Public Property PackageNotes() As String
            Get
                Return Me.packageNotesField
            End Get
            Set(value As String)
                Me.packageNotesField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property AvailableToSell() As Integer
            Get
                Return Me.availableToSellField
            End Get
            Set(value As Integer)
                Me.availableToSellField = value
            End Set
        End Property

        Public Property ArrivalDateTime() As Date
            Get
                Return Me.arrivalDateTimeField
            End Get
            Set(value As Date)
                Me.arrivalDateTimeField = value
            End Set
        End Property

        Public Property DepartureDateTime() As Date
            Get
                Return Me.departureDateTimeField
            End Get
            Set(value As Date)
                Me.departureDateTimeField = value
            End Set
        End Property

        Public Property AverageAdultRate() As Decimal
            Get
                Return Me.averageAdultRateField
            End Get
            Set(value As Decimal)
                Me.averageAdultRateField = value
            End Set
        End Property

        Public Property TotalAdultCharge() As Decimal
            Get
                Return Me.totalAdultChargeField
            End Get
            Set(value As Decimal)
                Me.totalAdultChargeField = value
            End Set
        End Property

        Public Property AverageChildRateOr() As Decimal
            Get
                Return Me.averageChildRateOrField
            End Get
            Set(value As Decimal)
                Me.averageChildRateOrField = value
            End Set
        End Property

        Public Property TotalChildChargeOr() As Decimal
            Get
                Return Me.totalChildChargeOrField
            End Get
            Set(value As Decimal)
                Me.totalChildChargeOrField = value
            End Set
        End Property

        Public Property AverageChildRateSh() As Decimal
            Get
                Return Me.averageChildRateShField
            End Get
            Set(value As Decimal)
                Me.averageChildRateShField = value
            End Set
        End Property

        Public Property TotalChildChargeSh() As Decimal
            Get
                Return Me.totalChildChargeShField
            End Get
            Set(value As Decimal)
                Me.totalChildChargeShField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Flat list of package items. With no XmlArrayItem attribute, entries sit inside an
    ''' AvailablePackageItems element and each is named cpmsavl_AvailAndRate_PackageItem, so
    ''' renaming that class changes the expected XML.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsavl_AvailAndRate

        Private availablePackageItemsField() As cpmsavl_AvailAndRate_PackageItem

        ''' <summary>
        ''' Returns the stored array reference. Replacing the whole list needs a new array assigned
        ''' through the setter, because arrays cannot grow in place.
        ''' </summary>
        Public Property AvailablePackageItems() As cpmsavl_AvailAndRate_PackageItem()
            Get
                Return Me.availablePackageItemsField
            End Get
            Set(value As cpmsavl_AvailAndRate_PackageItem())
                Me.availablePackageItemsField = value
            End Set
        End Property
    End Class


End Namespace
