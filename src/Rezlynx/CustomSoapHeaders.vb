' Declares plain data classes that the .NET XML serializer maps to and from the typed elements of
' a SOAP service: reservation summaries, guest profiles at two levels of detail plus a flat
' profile shape, profile authentication fields, room lists, reservation products and room folio
' details. Every class is private fields behind public read/write properties with no logic, so
' values pass through exactly as a caller or the serializer assigns them. When reading a message,
' the serializer calls each public parameterless constructor and then sets properties from
' matching elements; when writing, it reads the properties back out. ProfileShort is the base of
' ProfileFull and ProfileShortAndStays, and arrays link classes into trees, such as a profile with
' its reservations, or folio info holding room items that hold folio and allowance items.
' Instances share no state, and the only order required is to fill an object before serializing
' it.
Namespace Rezlynx

    ''' <summary>
    ''' Holds one reservation as a flat row of references, dates, occupancy counts, booker and guest
    ''' names, timestamps and money amounts. Every class in this file carries the same attribute
    ''' set. Serializable permits runtime field serialization. DebuggerStepThrough makes the
    ''' debugger step over the accessors. DesignerCategory("code") stops the designer from treating
    ''' the class as a visual component. XmlType puts the type in the service's XML namespace, which
    ''' the serializer uses when matching elements.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationSummaryItem

        ''' <summary>
        ''' Only these private fields hold data. The XML serializer ignores private fields and works
        ''' through the public properties below. Runtime serialization under the Serializable
        ''' attribute works on the fields themselves, so renaming a field affects only that second
        ''' path.
        ''' </summary>
        Private bookRefField As String
        ''' <summary>
        ''' Integer fields start at 0 and have no companion "Specified" flag, so the serializer
        ''' always writes them. A receiver therefore cannot tell "never set" apart from an explicit
        ''' 0.
        ''' </summary>
        Private roomPickIdField As Integer
        Private groupRefField As String
        Private pORefField As String
        ''' <summary>
        ''' The status arrives as a bare Integer, and this class maps it to no named values, so any
        ''' interpretation of the number is left to the code that reads it.
        ''' </summary>
        Private bookingStatusField As Integer
        ''' <summary>
        ''' Date fields start at Date.MinValue. An instance serialized without setting them sends
        ''' that value rather than leaving the element out.
        ''' </summary>
        Private dateArriveField As Date
        Private dateDepartField As Date
        Private adultsField As Integer
        ''' <summary>
        ''' Counts are plain Integers with no lower bound. Nothing here stops a negative value or
        ''' checks that adults, children and infants add up to a non-zero party.
        ''' </summary>
        Private childrenField As Integer
        Private infantsField As Integer
        Private roomTypeCodeField As String
        Private packageCodeField As String
        Private companyRefField As String
        Private bookerTitleField As String
        Private bookerSurnameField As String
        Private bookerForenameField As String
        Private primaryGuestTitleField As String
        Private primaryGuestSurnameField As String
        Private primaryGuestForenameField As String
        Private primaryGuestPackageCodeField As String
        Private createdTimestampField As Date
        Private editTimestampField As Date
        ''' <summary>
        ''' Money is held as Decimal, so a sum such as 0.10 + 0.20 comes out exactly 0.30, which a
        ''' binary floating type would not guarantee. With DepositDue 100.00 and DepositPaid 40.00,
        ''' a caller subtracting them gets exactly 60.00; the class itself stores no balance.
        ''' </summary>
        Private depositPaidField As Decimal
        Private depositDueField As Decimal
        Private roomIdField As String
        ''' <summary>
        ''' Gross and nett figures are separate fields with no formula joining them. ChargeTotal is
        ''' not computed from Charge1stNight and the nights between DateArrive and DateDepart; each
        ''' value is kept exactly as received or assigned.
        ''' </summary>
        Private charge1stNightField As Decimal
        Private charge1stNightNettField As Decimal
        Private chargeTotalField As Decimal
        Private chargeTotalNettField As Decimal
        ''' <summary>
        ''' An enum field left unset holds the enum's zero value. The serializer writes enum values
        ''' by member name, so a value not defined in BookingSearchBookingType makes serialization
        ''' fail.
        ''' </summary>
        Private bookingTypeField As BookingSearchBookingType

        ''' <summary>
        ''' The XML serializer calls this public parameterless constructor to create an instance
        ''' before it assigns properties from the incoming elements. Removing it, or making it
        ''' non-public, would stop deserialization of this type.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Each property's name becomes its XML element name, so renaming a property changes the
        ''' wire format even though the code still compiles.
        ''' </summary>
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set(value As Integer)
                ' The setter stores any Integer unchanged, with no range check here or anywhere
                ' else in the class.
                Me.roomPickIdField = value
            End Set
        End Property

        Public Property GroupRef() As String
            Get
                Return Me.groupRefField
            End Get
            Set(value As String)
                Me.groupRefField = value
            End Set
        End Property

        Public Property PORef() As String
            Get
                Return Me.pORefField
            End Get
            Set(value As String)
                Me.pORefField = value
            End Set
        End Property

        Public Property BookingStatus() As Integer
            Get
                Return Me.bookingStatusField
            End Get
            Set(value As Integer)
                Me.bookingStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' DateArrive and DateDepart are independent. Nothing enforces that departure falls after
        ''' arrival, so a length of stay derived from them can be zero or negative if the data is.
        ''' </summary>
        Public Property DateArrive() As Date
            Get
                Return Me.dateArriveField
            End Get
            Set(value As Date)
                Me.dateArriveField = value
            End Set
        End Property

        Public Property DateDepart() As Date
            Get
                Return Me.dateDepartField
            End Get
            Set(value As Date)
                Me.dateDepartField = value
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

        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set(value As Integer)
                Me.childrenField = value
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

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' PackageCode and PrimaryGuestPackageCode are separate fields. Neither is copied into the
        ''' other, so a caller that wants them equal must set both.
        ''' </summary>
        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
            End Set
        End Property

        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        ''' <summary>
        ''' The booker and the primary guest each get their own title, surname and forename, even
        ''' when they are the same person.
        ''' </summary>
        Public Property BookerTitle() As String
            Get
                Return Me.bookerTitleField
            End Get
            Set(value As String)
                Me.bookerTitleField = value
            End Set
        End Property

        Public Property BookerSurname() As String
            Get
                Return Me.bookerSurnameField
            End Get
            Set(value As String)
                Me.bookerSurnameField = value
            End Set
        End Property

        Public Property BookerForename() As String
            Get
                Return Me.bookerForenameField
            End Get
            Set(value As String)
                Me.bookerForenameField = value
            End Set
        End Property

        Public Property PrimaryGuestTitle() As String
            Get
                Return Me.primaryGuestTitleField
            End Get
            Set(value As String)
                Me.primaryGuestTitleField = value
            End Set
        End Property

        Public Property PrimaryGuestSurname() As String
            Get
                Return Me.primaryGuestSurnameField
            End Get
            Set(value As String)
                Me.primaryGuestSurnameField = value
            End Set
        End Property

        Public Property PrimaryGuestForename() As String
            Get
                Return Me.primaryGuestForenameField
            End Get
            Set(value As String)
                Me.primaryGuestForenameField = value
            End Set
        End Property

        Public Property PrimaryGuestPackageCode() As String
            Get
                Return Me.primaryGuestPackageCodeField
            End Get
            Set(value As String)
                Me.primaryGuestPackageCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Both timestamps are plain Dates copied as given. The class does not update EditTimestamp
        ''' when other properties change.
        ''' </summary>
        Public Property CreatedTimestamp() As Date
            Get
                Return Me.createdTimestampField
            End Get
            Set(value As Date)
                Me.createdTimestampField = value
            End Set
        End Property

        Public Property EditTimestamp() As Date
            Get
                Return Me.editTimestampField
            End Get
            Set(value As Date)
                Me.editTimestampField = value
            End Set
        End Property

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

        ''' <summary>
        ''' RoomId is a String here, while RoomPickId is an Integer. They are unrelated fields, and
        ''' neither is derived from the other.
        ''' </summary>
        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                Me.roomIdField = value
            End Set
        End Property

        Public Property Charge1stNight() As Decimal
            Get
                Return Me.charge1stNightField
            End Get
            Set(value As Decimal)
                Me.charge1stNightField = value
            End Set
        End Property

        Public Property Charge1stNightNett() As Decimal
            Get
                Return Me.charge1stNightNettField
            End Get
            Set(value As Decimal)
                Me.charge1stNightNettField = value
            End Set
        End Property

        Public Property ChargeTotal() As Decimal
            Get
                Return Me.chargeTotalField
            End Get
            Set(value As Decimal)
                Me.chargeTotalField = value
            End Set
        End Property

        Public Property ChargeTotalNett() As Decimal
            Get
                Return Me.chargeTotalNettField
            End Get
            Set(value As Decimal)
                Me.chargeTotalNettField = value
            End Set
        End Property

        ''' <summary>
        ''' This is typed as an enum rather than the Integer used by BookingStatus, so assigning
        ''' from a number needs a cast such as CType(n, BookingSearchBookingType).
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
    ''' Base profile with the five identity and contact fields shared by ProfileFull and
    ''' ProfileShortAndStays. The two XmlInclude attributes tell the serializer about those
    ''' subclasses. As a result, a member declared as ProfileShort can carry either one, written
    ''' with an xsi:type marker and read back as the right subclass. A new subclass used this way
    ''' needs its own XmlInclude here, or serializing it fails.
    ''' </summary>
    <System.Serializable(),
     System.Xml.Serialization.XmlInclude(GetType(ProfileFull)),
     System.Xml.Serialization.XmlInclude(GetType(ProfileShortAndStays)),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileShort

        ''' <summary>
        ''' ProfileRef also exists on cpmsint_GetProfile and cpmsbkg_RoomFolioInfoV2FolioItem. Those
        ''' classes share no base type with this one, so moving the value between them is an
        ''' explicit copy.
        ''' </summary>
        Private profileRefField As String
        Private salutationField As String
        Private forenameField As String
        Private surnameField As String
        ''' <summary>
        ''' The e-mail element is named EMailAddress here but Email on cpmsint_GetProfile, so code
        ''' mapping one profile shape to the other must pair these by hand.
        ''' </summary>
        Private eMailAddressField As String

        ''' <summary>
        ''' Subclass constructors call this one through MyBase.New, so it runs first for every
        ''' profile instance. It sets nothing, leaving all five strings Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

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

        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(value As String)
                Me.eMailAddressField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Full profile that inherits the five base properties and adds address, contact, personal,
    ''' preference and note fields. When serialized, the inherited elements come before the ones
    ''' declared here.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileFull
        Inherits ProfileShort

        Private genderField As String
        ''' <summary>
        ''' Two address layouts sit side by side: Street, Area, Town, County and PostCode, and
        ''' further down AddressLine1, AddressLine2 and State. They are separate fields, and nothing
        ''' keeps one in step with the other.
        ''' </summary>
        Private streetField As String
        Private areaField As String
        Private townField As String
        Private countyField As String
        Private postCodeField As String
        Private countryField As String
        Private telephoneNoField As String
        Private faxNoField As String
        Private mobileNoField As String
        Private nationalityField As String
        Private languageField As String
        ''' <summary>
        ''' This field is separate from ReservationSummaryItem.CompanyRef; the two classes share no
        ''' storage.
        ''' </summary>
        Private companyRefField As String
        ''' <summary>
        ''' Vip, MarketingOptIn, Smoker and BlackListed are Integers, unlike
        ''' ExcludeFromThirdPartyMailings, which is Boolean. An Integer is written as a number and a
        ''' Boolean as true or false, so converting between these shapes needs an explicit rule
        ''' chosen by the caller.
        ''' </summary>
        Private vipField As Integer
        ''' <summary>
        ''' As with the other Date fields, an unset birth date is Date.MinValue and is still sent.
        ''' </summary>
        Private dateOfBirthField As Date
        Private studentIDField As String
        ''' <summary>
        ''' Here the person type is the ProfileTypeOfPerson enum, while both folio item classes
        ''' carry TypeOfPerson as a plain Integer. Copying between them needs a cast, and the enum
        ''' must define the resulting value or serialization fails.
        ''' </summary>
        Private typeOfPersonField As ProfileTypeOfPerson
        Private passportNumberField As String
        Private preferredRoomTypeField As String
        Private marketingOptInField As Integer
        Private smokerField As Integer
        Private blackListedField As Integer
        Private loyaltyIDField As String
        ''' <summary>
        ''' The enum default applies here too: an unset ProfileType is sent as whichever member has
        ''' the value zero.
        ''' </summary>
        Private profileTypeField As ProfileType
        Private excludeFromThirdPartyMailingsField As Boolean
        Private suffixField As String
        Private middleNameField As String
        Private addressLine1Field As String
        Private addressLine2Field As String
        Private stateField As String
        ''' <summary>
        ''' These five free-text note fields have no length limit imposed by this class; the setters
        ''' accept any string, including Nothing.
        ''' </summary>
        Private publicNotesField As String
        Private privateNotesField As String
        Private customNotes1Field As String
        Private customNotes2Field As String
        Private customNotes3Field As String

        ''' <summary>
        ''' The base constructor runs before this one, and neither assigns a field. A new
        ''' ProfileFull therefore has every String set to Nothing, every Integer 0, every Date
        ''' Date.MinValue and ExcludeFromThirdPartyMailings False.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Gender() As String
            Get
                Return Me.genderField
            End Get
            Set(value As String)
                Me.genderField = value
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

        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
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

        Public Property TelephoneNo() As String
            Get
                Return Me.telephoneNoField
            End Get
            Set(value As String)
                Me.telephoneNoField = value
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

        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set(value As String)
                Me.mobileNoField = value
            End Set
        End Property

        Public Property Nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set(value As String)
                Me.nationalityField = value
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

        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        Public Property Vip() As Integer
            Get
                Return Me.vipField
            End Get
            Set(value As Integer)
                Me.vipField = value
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

        Public Property StudentID() As String
            Get
                Return Me.studentIDField
            End Get
            Set(value As String)
                Me.studentIDField = value
            End Set
        End Property

        Public Property TypeOfPerson() As ProfileTypeOfPerson
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As ProfileTypeOfPerson)
                Me.typeOfPersonField = value
            End Set
        End Property

        Public Property PassportNumber() As String
            Get
                Return Me.passportNumberField
            End Get
            Set(value As String)
                Me.passportNumberField = value
            End Set
        End Property

        Public Property PreferredRoomType() As String
            Get
                Return Me.preferredRoomTypeField
            End Get
            Set(value As String)
                Me.preferredRoomTypeField = value
            End Set
        End Property

        Public Property MarketingOptIn() As Integer
            Get
                Return Me.marketingOptInField
            End Get
            Set(value As Integer)
                Me.marketingOptInField = value
            End Set
        End Property

        Public Property Smoker() As Integer
            Get
                Return Me.smokerField
            End Get
            Set(value As Integer)
                Me.smokerField = value
            End Set
        End Property

        Public Property BlackListed() As Integer
            Get
                Return Me.blackListedField
            End Get
            Set(value As Integer)
                Me.blackListedField = value
            End Set
        End Property

        Public Property LoyaltyID() As String
            Get
                Return Me.loyaltyIDField
            End Get
            Set(value As String)
                Me.loyaltyIDField = value
            End Set
        End Property

        Public Property ProfileType() As ProfileType
            Get
                Return Me.profileTypeField
            End Get
            Set(value As ProfileType)
                Me.profileTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Being a non-nullable Boolean, this is always written; False cannot be told apart from
        ''' "not supplied".
        ''' </summary>
        Public Property ExcludeFromThirdPartyMailings() As Boolean
            Get
                Return Me.excludeFromThirdPartyMailingsField
            End Get
            Set(value As Boolean)
                Me.excludeFromThirdPartyMailingsField = value
            End Set
        End Property

        Public Property Suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set(value As String)
                Me.suffixField = value
            End Set
        End Property

        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set(value As String)
                Me.middleNameField = value
            End Set
        End Property

        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(value As String)
                Me.stateField = value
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

        Public Property PrivateNotes() As String
            Get
                Return Me.privateNotesField
            End Get
            Set(value As String)
                Me.privateNotesField = value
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
    End Class

    ''' <summary>
    ''' Short profile plus its reservations. The serializer writes Reservations as one wrapper
    ''' element holding one ReservationSummaryItem element per array entry.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileShortAndStays
        Inherits ProfileShort

        ''' <summary>
        ''' Starts as Nothing. When serializing, Nothing produces no Reservations element, while an
        ''' empty array produces an empty wrapper. When reading, a missing element leaves Nothing,
        ''' so callers must test for Nothing before looping.
        ''' </summary>
        Private reservationsField() As ReservationSummaryItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Reservations() As ReservationSummaryItem()
            Get
                Return Me.reservationsField
            End Get
            Set(value As ReservationSummaryItem())
                ' The array reference is stored as given, so the caller and this object share one
                ' array; changing an element afterwards is visible through this property.
                Me.reservationsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups the five string fields used to identify a profile and authenticate the request for
    ''' it. The class only stores them and does no checking or encoding, so the values appear in the
    ''' serialized XML as ordinary element text.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileRequestAuthenticator

        ''' <summary>
        ''' Nothing here requires any particular combination of these five strings to be filled;
        ''' each one left as Nothing is simply omitted from the XML.
        ''' </summary>
        Private profileUniqueIdField As String
        Private profileUniqueIdAuthenticatorValueField As String
        Private authenticationMethodField As String
        Private authenticationCodeField As String
        Private authenticationValueField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ProfileUniqueId() As String
            Get
                Return Me.profileUniqueIdField
            End Get
            Set(value As String)
                Me.profileUniqueIdField = value
            End Set
        End Property

        Public Property ProfileUniqueIdAuthenticatorValue() As String
            Get
                Return Me.profileUniqueIdAuthenticatorValueField
            End Get
            Set(value As String)
                Me.profileUniqueIdAuthenticatorValueField = value
            End Set
        End Property

        Public Property AuthenticationMethod() As String
            Get
                Return Me.authenticationMethodField
            End Get
            Set(value As String)
                Me.authenticationMethodField = value
            End Set
        End Property

        Public Property AuthenticationCode() As String
            Get
                Return Me.authenticationCodeField
            End Get
            Set(value As String)
                Me.authenticationCodeField = value
            End Set
        End Property

        Public Property AuthenticationValue() As String
            Get
                Return Me.authenticationValueField
            End Get
            Set(value As String)
                Me.authenticationValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One room in a short listing: identifier, type code, description and subgroup code, all
    ''' strings. Any of them may be Nothing, in which case it is left out of the XML.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomSummaryShortItem

        Private roomIdField As String
        Private roomTypeCodeField As String
        Private roomDescriptionField As String
        Private subGroupCodeField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                Me.roomIdField = value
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

        Public Property RoomDescription() As String
            Get
                Return Me.roomDescriptionField
            End Get
            Set(value As String)
                Me.roomDescriptionField = value
            End Set
        End Property

        Public Property SubGroupCode() As String
            Get
                Return Me.subGroupCodeField
            End Get
            Set(value As String)
                Me.subGroupCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper whose only content is the room array, so a list of rooms can be passed as a single
    ''' typed element.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomSummaryShortItems

        ''' <summary>
        ''' Nothing until assigned. A deserialized instance keeps Nothing if no Items element came
        ''' in, and gets a zero-length array if the element was present but empty.
        ''' </summary>
        Private itemsField() As RoomSummaryShortItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Items() As RoomSummaryShortItem()
            Get
                Return Me.itemsField
            End Get
            Set(value As RoomSummaryShortItem())
                Me.itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only a BookRefRoomRef string. The same property name appears on
    ''' cpmsbkg_RoomFolioInfoV2Item, but the two classes are not linked by any code here.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsres_CreateReservationV2

        Private bookRefRoomRefField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set(value As String)
                Me.bookRefRoomRefField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One product line for a reservation: a product code, a folio number, a quantity, a nett value
    ''' per unit, and charge and posting mode overrides.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsres_ReservationProduct

        Private productCodeField As String
        ''' <summary>
        ''' ForFolioId defaults to 0 and is always sent, so a 0 the caller never set looks the same
        ''' as an explicit 0.
        ''' </summary>
        Private forFolioIdField As Integer
        ''' <summary>
        ''' Quantity is a Single while NettValueEach is Decimal, so a line total needs a conversion.
        ''' For example, Quantity 2.5 and NettValueEach 10.00 give CDec(2.5) * 10.00 = 25.00. Values
        ''' such as 0.1 are not exact in Single, so arithmetic done in Single before converting can
        ''' pick up rounding.
        ''' </summary>
        Private quantityField As Single
        Private nettValueEachField As Decimal
        ''' <summary>
        ''' Both override fields are enums with no "Specified" flag, so they are always serialized.
        ''' An instance that never sets them still sends the zero member of each enum.
        ''' </summary>
        Private chargeModeOverrideField As cpmsres_ReservationProductChargeMode
        Private postingModeOverrideField As cpmsres_ReservationProductPostingMode

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set(value As String)
                Me.productCodeField = value
            End Set
        End Property

        Public Property ForFolioId() As Integer
            Get
                Return Me.forFolioIdField
            End Get
            Set(value As Integer)
                Me.forFolioIdField = value
            End Set
        End Property

        Public Property Quantity() As Single
            Get
                Return Me.quantityField
            End Get
            Set(value As Single)
                Me.quantityField = value
            End Set
        End Property

        Public Property NettValueEach() As Decimal
            Get
                Return Me.nettValueEachField
            End Get
            Set(value As Decimal)
                Me.nettValueEachField = value
            End Set
        End Property

        Public Property ChargeModeOverride() As cpmsres_ReservationProductChargeMode
            Get
                Return Me.chargeModeOverrideField
            End Get
            Set(value As cpmsres_ReservationProductChargeMode)
                Me.chargeModeOverrideField = value
            End Set
        End Property

        Public Property PostingModeOverride() As cpmsres_ReservationProductPostingMode
            Get
                Return Me.postingModeOverrideField
            End Get
            Set(value As cpmsres_ReservationProductPostingMode)
                Me.postingModeOverrideField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only a cancellation reference string. The class does not check that it is non-empty.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsres_CancelReservation

        Private cancelReferenceField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property CancelReference() As String
            Get
                Return Me.cancelReferenceField
            End Get
            Set(value As String)
                Me.cancelReferenceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A flat profile shape that repeats many ProfileFull fields without inheriting from
    ''' ProfileShort. Because element names come from property names, its spelling differs from
    ''' ProfileFull: Email instead of EMailAddress, Postcode instead of PostCode, and companyRef and
    ''' studentID starting in lower case.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsint_GetProfile

        Private salutationField As String
        Private forenameField As String
        Private surnameField As String
        Private dateOfBirthField As Date
        Private emailField As String
        Private genderField As String
        Private streetField As String
        Private areaField As String
        Private townField As String
        Private countyField As String
        Private postcodeField As String
        Private countryField As String
        Private telephoneNoField As String
        Private faxNoField As String
        Private mobileNoField As String
        Private nationalityField As String
        Private languageField As String
        ''' <summary>
        ''' Here ProfileRef is one of twenty independent fields rather than inherited, so this class
        ''' cannot be passed where a ProfileShort is expected.
        ''' </summary>
        Private profileRefField As String
        Private companyRefField As String
        Private studentIDField As String

        Public Sub New()
            MyBase.New()
        End Sub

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

        Public Property DateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set(value As Date)
                Me.dateOfBirthField = value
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

        Public Property Gender() As String
            Get
                Return Me.genderField
            End Get
            Set(value As String)
                Me.genderField = value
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

        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set(value As String)
                Me.postcodeField = value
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

        Public Property TelephoneNo() As String
            Get
                Return Me.telephoneNoField
            End Get
            Set(value As String)
                Me.telephoneNoField = value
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

        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set(value As String)
                Me.mobileNoField = value
            End Set
        End Property

        Public Property Nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set(value As String)
                Me.nationalityField = value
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

        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property

        ''' <summary>
        ''' VB identifiers ignore case, so callers can write CompanyRef and still bind here. The XML
        ''' element name, however, keeps the declared lower-case spelling, and XML names are
        ''' case-sensitive, so changing the case here changes what is sent and matched.
        ''' </summary>
        Public Property companyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        ''' <summary>
        ''' The same casing rule applies to studentID: its element name is written exactly as
        ''' declared.
        ''' </summary>
        Public Property studentID() As String
            Get
                Return Me.studentIDField
            End Get
            Set(value As String)
                Me.studentIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top-level container for room folio information. It holds one array of room items, and each
    ''' item holds arrays of folio items and shift allowance items, giving a three-level tree.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfoV2All

        ''' <summary>
        ''' Nothing until set or read; an incoming message without a RoomItems element leaves it
        ''' Nothing.
        ''' </summary>
        Private roomItemsField() As cpmsbkg_RoomFolioInfoV2Item

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property RoomItems() As cpmsbkg_RoomFolioInfoV2Item()
            Get
                Return Me.roomItemsField
            End Get
            Set(value As cpmsbkg_RoomFolioInfoV2Item())
                Me.roomItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Details for one room in a booking: identifiers, room type and package, stay dates, the
    ''' room's folios, shift allowance entries, an alarm call time and a movie access string.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfoV2Item

        ''' <summary>
        ''' InterfaceID and RoomPickID are Integers and are always sent, defaulting to 0.
        ''' </summary>
        Private interfaceIDField As Integer
        Private currentRoomIDField As String
        ''' <summary>
        ''' BookRefRoomRef and RoomBookRef are distinct fields, and neither is computed from the
        ''' other.
        ''' </summary>
        Private bookRefRoomRefField As String
        Private roomBookRefField As String
        Private roomPickIDField As Integer
        Private roomTypeCodeField As String
        Private packageCodeField As String
        ''' <summary>
        ''' These are named Arrival and Departure here but DateArrive and DateDepart on
        ''' ReservationSummaryItem, so copying stay dates between the two shapes pairs them by hand.
        ''' </summary>
        Private arrivalField As Date
        Private departureField As Date
        ''' <summary>
        ''' Both child arrays start as Nothing and are stored by reference when set. Each one
        ''' serializes as a wrapper element named after the property, holding elements named after
        ''' the item type.
        ''' </summary>
        Private roomFolioItemsField() As cpmsbkg_RoomFolioInfoV2FolioItem
        Private roomShiftAllowanceItemsField() As cpmsbkg_RoomFolioInfoV2ShiftAllowItem
        ''' <summary>
        ''' AlarmCall is a plain Date, not nullable, so "no alarm call" cannot be expressed as a
        ''' missing value; an unset one goes out as Date.MinValue.
        ''' </summary>
        Private alarmCallField As Date
        Private movieAccessField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property InterfaceID() As Integer
            Get
                Return Me.interfaceIDField
            End Get
            Set(value As Integer)
                Me.interfaceIDField = value
            End Set
        End Property

        Public Property CurrentRoomID() As String
            Get
                Return Me.currentRoomIDField
            End Get
            Set(value As String)
                Me.currentRoomIDField = value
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

        Public Property RoomBookRef() As String
            Get
                Return Me.roomBookRefField
            End Get
            Set(value As String)
                Me.roomBookRefField = value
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

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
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

        Public Property RoomFolioItems() As cpmsbkg_RoomFolioInfoV2FolioItem()
            Get
                Return Me.roomFolioItemsField
            End Get
            Set(value As cpmsbkg_RoomFolioInfoV2FolioItem())
                Me.roomFolioItemsField = value
            End Set
        End Property

        Public Property RoomShiftAllowanceItems() As cpmsbkg_RoomFolioInfoV2ShiftAllowItem()
            Get
                Return Me.roomShiftAllowanceItemsField
            End Get
            Set(value As cpmsbkg_RoomFolioInfoV2ShiftAllowItem())
                Me.roomShiftAllowanceItemsField = value
            End Set
        End Property

        Public Property AlarmCall() As Date
            Get
                Return Me.alarmCallField
            End Get
            Set(value As Date)
                Me.alarmCallField = value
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
    End Class

    ''' <summary>
    ''' One folio on a room in the V2 shape: guest name parts, person type and posting permission as
    ''' Integers, a folio Number and a ProfileRef. It has the members of
    ''' cpmsbkg_RoomFolioInfo_FolioItem plus ProfileRef, but it is a separate type with its own XML
    ''' type name, so neither can stand in for the other.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfoV2FolioItem

        Private surnameField As String
        Private forenameField As String
        Private salutationField As String
        ''' <summary>
        ''' TypeOfPerson and PostsAllowed are bare Integers with no named values in this class.
        ''' Their codes are passed through unchecked.
        ''' </summary>
        Private typeOfPersonField As Integer
        Private postsAllowedField As Integer
        ''' <summary>
        ''' This Number and cpmsres_ReservationProduct.ForFolioId are both plain Integers; no code
        ''' here links them.
        ''' </summary>
        Private numberField As Integer
        Private profileRefField As String

        Public Sub New()
            MyBase.New()
        End Sub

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

        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        Public Property TypeOfPerson() As Integer
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As Integer)
                Me.typeOfPersonField = value
            End Set
        End Property

        Public Property PostsAllowed() As Integer
            Get
                Return Me.postsAllowedField
            End Get
            Set(value As Integer)
                Me.postsAllowedField = value
            End Set
        End Property

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set(value As Integer)
                Me.numberField = value
            End Set
        End Property

        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One shift allowance entry in the V2 shape, with a remaining amount, an initial amount, an
    ''' InUse Integer and a Number.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfoV2ShiftAllowItem

        ''' <summary>
        ''' Remain is Decimal but Initial is Double, so combining them needs a conversion. For
        ''' example, Initial 50.0 and Remain 12.50 give CDec(50.0) - 12.50 = 37.50, whereas
        ''' subtracting in Double can add binary rounding for amounts that are not exact in base
        ''' two.
        ''' </summary>
        Private remainField As Decimal
        Private initialField As Double
        Private inUseField As Integer
        Private numberField As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Remain() As Decimal
            Get
                Return Me.remainField
            End Get
            Set(value As Decimal)
                Me.remainField = value
            End Set
        End Property

        Public Property Initial() As Double
            Get
                Return Me.initialField
            End Get
            Set(value As Double)
                Me.initialField = value
            End Set
        End Property

        Public Property InUse() As Integer
            Get
                Return Me.inUseField
            End Get
            Set(value As Integer)
                Me.inUseField = value
            End Set
        End Property

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set(value As Integer)
                Me.numberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same four members with the same types as cpmsbkg_RoomFolioInfoV2ShiftAllowItem, yet a
    ''' distinct class and XML type. Converting between the two means copying Remain, Initial, InUse
    ''' and Number one by one.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfo_ShiftAllowItem

        ''' <summary>
        ''' The Decimal and Double mismatch between Remain and Initial is the same as in the V2
        ''' class, and the same conversion applies.
        ''' </summary>
        Private remainField As Decimal
        Private initialField As Double
        Private inUseField As Integer
        Private numberField As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Remain() As Decimal
            Get
                Return Me.remainField
            End Get
            Set(value As Decimal)
                Me.remainField = value
            End Set
        End Property

        Public Property Initial() As Double
            Get
                Return Me.initialField
            End Get
            Set(value As Double)
                Me.initialField = value
            End Set
        End Property

        Public Property InUse() As Integer
            Get
                Return Me.inUseField
            End Get
            Set(value As Integer)
                Me.inUseField = value
            End Set
        End Property

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set(value As Integer)
                Me.numberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Folio item in the shape without ProfileRef. Its three name strings are marked nullable for
    ''' XML, unlike the matching strings in the V2 class.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class cpmsbkg_RoomFolioInfo_FolioItem

        Private surnameField As String
        Private forenameField As String
        Private salutationField As String
        Private typeOfPersonField As Integer
        Private postsAllowedField As Integer
        Private numberField As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsNullable:=True makes a Nothing Surname serialize as an empty element with
        ''' xsi:nil="true" instead of being left out. On reading, a nil element or a missing one
        ''' gives Nothing, while an element with no text gives an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        ''' <summary>
        ''' Forename and Salutation follow the same nil rule, so a receiver sees these three
        ''' elements even when they hold no value, whereas the V2 class omits them.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)>
        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        ''' <summary>
        ''' The Integer members from here on carry no IsNullable attribute and, being value types,
        ''' are always written, defaulting to 0.
        ''' </summary>
        Public Property TypeOfPerson() As Integer
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As Integer)
                Me.typeOfPersonField = value
            End Set
        End Property

        Public Property PostsAllowed() As Integer
            Get
                Return Me.postsAllowedField
            End Get
            Set(value As Integer)
                Me.postsAllowedField = value
            End Set
        End Property

        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set(value As Integer)
                Me.numberField = value
            End Set
        End Property
    End Class
End Namespace
