' Plain data classes that XmlSerializer maps to and from OpenTravel cruise XML: guest loyalty and
' dining details, linked travelers and bookings, selected insurance and packages, cruise profiles,
' guest info with payment options and cancellation penalties, and cabin options with their
' configurations and measurements. None of the classes has logic; every property only reads or
' writes its backing field, and the serializer drives all conversion through reflection over the
' attributes. Parents reach children through typed properties, for example CruiseGuestInfoType
' holds arrays of linked bookings and payment options, and CabinOptionType holds arrays of
' configurations and measurements. Many value-typed members come paired with an XmlIgnore'd
' Specified flag, so callers must set that flag when writing and check it when reading to tell a
' real value from a default.
Namespace LorriVanWebService

    ''' <summary>
    ''' Loyalty program membership for one cruise guest, written entirely as attributes on a single
    ''' element. Because the XmlType is anonymous, the class name never appears in the XML; the
    ''' element name comes from whichever parent property holds it. Serializable also allows binary
    ''' serialization, and DebuggerStepThrough makes the debugger skip over the trivial accessors
    ''' below.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestDetailTypeLoyaltyInfo

        ''' <summary>
        ''' Enum value written as an attribute only when shareSynchIndFieldSpecified is True; when
        ''' that flag is False the field keeps the enum's zero value and is ignored on output.
        ''' </summary>
        Private shareSynchIndField As CruiseGuestDetailTypeLoyaltyInfoShareSynchInd

        ''' <summary>
        ''' Presence flag for the field above. XmlSerializer sets it to True when the attribute
        ''' appears in incoming XML, and checks it before writing; the default False means the
        ''' attribute is left out.
        ''' </summary>
        Private shareSynchIndFieldSpecified As Boolean

        Private shareMarketIndField As CruiseGuestDetailTypeLoyaltyInfoShareMarketInd

        Private shareMarketIndFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed string fields need no presence flag: a Nothing value makes the
        ''' serializer omit the attribute, and an absent attribute leaves the field Nothing after
        ''' reading.
        ''' </summary>
        Private programIDField As String

        Private membershipIDField As String

        Private travelSectorField As String

        Private loyalLevelField As String

        Private loyalLevelCodeField As String

        Private singleVendorIndField As CruiseGuestDetailTypeLoyaltyInfoSingleVendorInd

        Private singleVendorIndFieldSpecified As Boolean

        ''' <summary>
        ''' A Date cannot be Nothing, so an unset field holds Date.MinValue; the serializer relies
        ''' only on signupDateFieldSpecified, not on this value, to decide whether the attribute
        ''' exists.
        ''' </summary>
        Private signupDateField As Date

        Private signupDateFieldSpecified As Boolean

        Private effectiveDateField As Date

        Private effectiveDateFieldSpecified As Boolean

        Private expireDateField As Date

        Private expireDateFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with its Specified flag, this Boolean has three readable states: attribute absent
        ''' (flag False), present and false, present and true. Checking the value alone cannot tell
        ''' absent from false.
        ''' </summary>
        Private expireDateExclusiveIndicatorField As Boolean

        Private expireDateExclusiveIndicatorFieldSpecified As Boolean

        Private rPHField As String

        ''' <summary>
        ''' An array held in one attribute rather than as child elements; each entry becomes one
        ''' token in a space-separated list.
        ''' </summary>
        Private vendorCodeField() As String

        Private primaryLoyaltyIndicatorField As Boolean

        Private primaryLoyaltyIndicatorFieldSpecified As Boolean

        Private allianceLoyaltyLevelNameField As String

        Private customerTypeField As String

        Private customerValueField As String

        ''' <summary>
        ''' Kept as ordinary attribute text like the other strings here, written whenever it is not
        ''' Nothing.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' Written as the attribute ShareSynchInd using the enum member's XML name. Setting this
        ''' property alone does not make it appear in output; ShareSynchIndSpecified must also be
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ShareSynchInd() As CruiseGuestDetailTypeLoyaltyInfoShareSynchInd
            Get
                Return Me.shareSynchIndField
            End Get
            Set(value As CruiseGuestDetailTypeLoyaltyInfoShareSynchInd)
                Me.shareSynchIndField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether ShareSynchInd
        ''' is written and reports whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ShareSynchIndSpecified() As Boolean
            Get
                Return Me.shareSynchIndFieldSpecified
            End Get
            Set(value As Boolean)
                Me.shareSynchIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ShareMarketInd() As CruiseGuestDetailTypeLoyaltyInfoShareMarketInd
            Get
                Return Me.shareMarketIndField
            End Get
            Set(value As CruiseGuestDetailTypeLoyaltyInfoShareMarketInd)
                Me.shareMarketIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ShareMarketIndSpecified() As Boolean
            Get
                Return Me.shareMarketIndFieldSpecified
            End Get
            Set(value As Boolean)
                Me.shareMarketIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ProgramID() As String
            Get
                Return Me.programIDField
            End Get
            Set(value As String)
                Me.programIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property MembershipID() As String
            Get
                Return Me.membershipIDField
            End Get
            Set(value As String)
                Me.membershipIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TravelSector() As String
            Get
                Return Me.travelSectorField
            End Get
            Set(value As String)
                Me.travelSectorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LoyalLevel() As String
            Get
                Return Me.loyalLevelField
            End Get
            Set(value As String)
                Me.loyalLevelField = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String but marked as xs:integer, so the text passes through without conversion to
        ''' a .NET numeric type and no digits are lost to range limits; any numeric checking falls
        ''' to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property LoyalLevelCode() As String
            Get
                Return Me.loyalLevelCodeField
            End Get
            Set(value As String)
                Me.loyalLevelCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SingleVendorInd() As CruiseGuestDetailTypeLoyaltyInfoSingleVendorInd
            Get
                Return Me.singleVendorIndField
            End Get
            Set(value As CruiseGuestDetailTypeLoyaltyInfoSingleVendorInd)
                Me.singleVendorIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SingleVendorIndSpecified() As Boolean
            Get
                Return Me.singleVendorIndFieldSpecified
            End Get
            Set(value As Boolean)
                Me.singleVendorIndFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" makes the serializer write only the calendar part, so any time of day
        ''' set on the value is dropped in output and comes back as midnight after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")> _
        Public Property SignupDate() As Date
            Get
                Return Me.signupDateField
            End Get
            Set(value As Date)
                Me.signupDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SignupDateSpecified() As Boolean
            Get
                Return Me.signupDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.signupDateFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")> _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set(value As Date)
                Me.effectiveDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="date")> _
        Public Property ExpireDate() As Date
            Get
                Return Me.expireDateField
            End Get
            Set(value As Date)
                Me.expireDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ExpireDateSpecified() As Boolean
            Get
                Return Me.expireDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.expireDateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and flagged independently of ExpireDate; nothing here enforces that ExpireDate is
        ''' present when this indicator is set, so both Specified flags must be managed separately.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ExpireDateExclusiveIndicator() As Boolean
            Get
                Return Me.expireDateExclusiveIndicatorField
            End Get
            Set(value As Boolean)
                Me.expireDateExclusiveIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ExpireDateExclusiveIndicatorSpecified() As Boolean
            Get
                Return Me.expireDateExclusiveIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.expireDateExclusiveIndicatorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property RPH() As String
            Get
                Return Me.rPHField
            End Get
            Set(value As String)
                Me.rPHField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as one attribute whose tokens are the array items joined by spaces. For
        ''' example, {"A1", "B2"} writes VendorCode="A1 B2" and reads back as two items; an item
        ''' containing a space would come back split into two.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property VendorCode() As String()
            Get
                Return Me.vendorCodeField
            End Get
            Set(value As String())
                Me.vendorCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' A False value is only written when PrimaryLoyaltyIndicatorSpecified is True; leaving the
        ''' flag False drops the attribute even if this property was set explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PrimaryLoyaltyIndicator() As Boolean
            Get
                Return Me.primaryLoyaltyIndicatorField
            End Get
            Set(value As Boolean)
                Me.primaryLoyaltyIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PrimaryLoyaltyIndicatorSpecified() As Boolean
            Get
                Return Me.primaryLoyaltyIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.primaryLoyaltyIndicatorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AllianceLoyaltyLevelName() As String
            Get
                Return Me.allianceLoyaltyLevelNameField
            End Get
            Set(value As String)
                Me.allianceLoyaltyLevelNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CustomerType() As String
            Get
                Return Me.customerTypeField
            End Get
            Set(value As String)
                Me.customerTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CustomerValue() As String
            Get
                Return Me.customerValueField
            End Get
            Set(value As String)
                Me.customerValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Passed through as attribute text with no transformation; whatever string is assigned is
        ''' what the XML carries.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A related traveler linked to a guest detail, adding one LinkTypeCode attribute to the
    ''' members inherited from RelatedTravelerType, which serialize alongside it.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestDetailTypeLinkedTraveler
        Inherits RelatedTravelerType

        ''' <summary>
        ''' A single string here, unlike ArrayOfCruiseGuestInfoTypeLinkedBookingLinkedBooking where
        ''' the same attribute name holds a space-separated list; code copying between the two must
        ''' convert the shape.
        ''' </summary>
        Private linkTypeCodeField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LinkTypeCode() As String
            Get
                Return Me.linkTypeCodeField
            End Get
            Set(value As String)
                Me.linkTypeCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A guest's chosen dining arrangement, all carried as attributes. Only Preference is a value
    ''' type, so it alone needs a presence flag; the string attributes are simply omitted when
    ''' Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestDetailTypeSelectedDining

        Private smokingCodeField As String

        Private diningRoomField As String

        Private tableSizeField As String

        Private ageCodeField As String

        Private languageField As String

        Private sittingField As String

        Private statusField As String

        ''' <summary>
        ''' Enum of type PreferLevelType, written only when preferenceFieldSpecified is True.
        ''' </summary>
        Private preferenceField As PreferLevelType

        Private preferenceFieldSpecified As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SmokingCode() As String
            Get
                Return Me.smokingCodeField
            End Get
            Set(value As String)
                Me.smokingCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DiningRoom() As String
            Get
                Return Me.diningRoomField
            End Get
            Set(value As String)
                Me.diningRoomField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TableSize() As String
            Get
                Return Me.tableSizeField
            End Get
            Set(value As String)
                Me.tableSizeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AgeCode() As String
            Get
                Return Me.ageCodeField
            End Get
            Set(value As String)
                Me.ageCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Marked as xs:language, so the attribute carries a language tag as text; the serializer
        ''' stores it as a plain String.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="language")> _
        Public Property Language() As String
            Get
                Return Me.languageField
            End Get
            Set(value As String)
                Me.languageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Sitting() As String
            Get
                Return Me.sittingField
            End Get
            Set(value As String)
                Me.sittingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Assign this and PreferenceSpecified together when building a request; reading code
        ''' should test PreferenceSpecified before trusting the value, since an absent attribute
        ''' leaves the enum's zero value here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Preference() As PreferLevelType
            Get
                Return Me.preferenceField
            End Get
            Set(value As PreferLevelType)
                Me.preferenceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PreferenceSpecified() As Boolean
            Get
                Return Me.preferenceFieldSpecified
            End Get
            Set(value As Boolean)
                Me.preferenceFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An insurance option tied to a guest, with two Booleans that each carry their own Specified
    ''' flag and two optional string attributes.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestDetailTypeSelectedInsurance

        Private insuranceCodeField As String

        ''' <summary>
        ''' Field value is meaningful only while selectedOptionIndicatorFieldSpecified is True.
        ''' </summary>
        Private selectedOptionIndicatorField As Boolean

        Private selectedOptionIndicatorFieldSpecified As Boolean

        Private defaultIndicatorField As Boolean

        Private defaultIndicatorFieldSpecified As Boolean

        Private statusField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property InsuranceCode() As String
            Get
                Return Me.insuranceCodeField
            End Get
            Set(value As String)
                Me.insuranceCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of DefaultIndicator; the class does not stop both from being True or both
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SelectedOptionIndicator() As Boolean
            Get
                Return Me.selectedOptionIndicatorField
            End Get
            Set(value As Boolean)
                Me.selectedOptionIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SelectedOptionIndicatorSpecified() As Boolean
            Get
                Return Me.selectedOptionIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.selectedOptionIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when DefaultIndicatorSpecified is True, so an explicit false must be
        ''' flagged to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DefaultIndicator() As Boolean
            Get
                Return Me.defaultIndicatorField
            End Get
            Set(value As Boolean)
                Me.defaultIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DefaultIndicatorSpecified() As Boolean
            Get
                Return Me.defaultIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.defaultIndicatorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A selected cruise package, adding an optional AirInfo child element to whatever
    ''' CruisePackageType already serializes.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class ArrayOfCruiseGuestDetailTypeSelectedPackageSelectedPackage
        Inherits CruisePackageType

        Private airInfoField As AirInfoType

        ''' <summary>
        ''' Without an XML attribute on it, this becomes a child element named AirInfo; Nothing
        ''' omits the element entirely.
        ''' </summary>
        Public Property AirInfo() As AirInfoType
            Get
                Return Me.airInfoField
            End Get
            Set(value As AirInfoType)
                Me.airInfoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An air accommodation entry that extends AirInfoType with two optional string attributes
    ''' written on the same element as the inherited members.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class ArrayOfCruiseGuestDetailTypeAirAccommodationAirAccommodation
        Inherits AirInfoType

        Private commentField As String

        Private airAccommodationTypeField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(value As String)
                Me.commentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AirAccommodationType() As String
            Get
                Return Me.airAccommodationTypeField
            End Get
            Set(value As String)
                Me.airAccommodationTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A named schema type grouping zero or more cruise profile entries under one profile type
    ''' identifier.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseProfileType

        ''' <summary>
        ''' Each array item serializes as its own CruiseProfile element directly inside this type's
        ''' element, with no wrapper; Nothing or an empty array writes none.
        ''' </summary>
        Private cruiseProfileField() As CruiseProfileTypeCruiseProfile

        ''' <summary>
        ''' No Specified partner exists for this enum, so the attribute is always written,
        ''' defaulting to the enum's zero value when never assigned.
        ''' </summary>
        Private profileTypeIdentifierField As CruiseProfileTypeProfileTypeIdentifier

        ''' <summary>
        ''' Order of items in the array is the order of CruiseProfile elements in the XML, both when
        ''' writing and reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CruiseProfile")> _
        Public Property CruiseProfile() As CruiseProfileTypeCruiseProfile()
            Get
                Return Me.cruiseProfileField
            End Get
            Set(value As CruiseProfileTypeCruiseProfile())
                Me.cruiseProfileField = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted because it has no Specified flag; callers relying on a particular
        ''' identifier must set it before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ProfileTypeIdentifier() As CruiseProfileTypeProfileTypeIdentifier
            Get
                Return Me.profileTypeIdentifierField
            End Get
            Set(value As CruiseProfileTypeProfileTypeIdentifier)
                Me.profileTypeIdentifierField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One profile entry, a code paired with a maximum quantity, both optional attributes.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseProfileTypeCruiseProfile

        Private codeField As String

        Private maxQuantityField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set(value As String)
                Me.codeField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text without a numeric DataType, so any string is accepted and written
        ''' unchanged; comparing it as a number needs parsing by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property MaxQuantity() As String
            Get
                Return Me.maxQuantityField
            End Get
            Set(value As String)
                Me.maxQuantityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Guest information for a reservation: reservation identifiers, guest details, linked
    ''' bookings, payment options and an optional cancellation penalty, each as child elements of
    ''' this type.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestInfoType

        ''' <summary>
        ''' Array of reservation IDs, each written as a sibling ReservationID element because of the
        ''' XmlElement attribute on its property.
        ''' </summary>
        Private reservationIDField() As ReservationID_Type

        Private guestDetailsField() As CruiseGuestDetailType

        Private linkedBookingsField() As ArrayOfCruiseGuestInfoTypeLinkedBookingLinkedBooking

        Private paymentOptionsField() As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOption

        Private cancellationPenaltyField As CruiseGuestInfoTypeCancellationPenalty

        ''' <summary>
        ''' Flat repetition: three IDs produce three ReservationID elements directly in this type's
        ''' element, with no enclosing collection element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ReservationID")> _
        Public Property ReservationID() As ReservationID_Type()
            Get
                Return Me.reservationIDField
            End Get
            Set(value As ReservationID_Type())
                Me.reservationIDField = value
            End Set
        End Property

        ''' <summary>
        ''' With XmlArrayItem but no XmlArray attribute, the array gets a wrapper element named
        ''' GuestDetails holding one GuestDetail element per item. IsNullable False means Nothing
        ''' entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("GuestDetail", IsNullable:=False)> _
        Public Property GuestDetails() As CruiseGuestDetailType()
            Get
                Return Me.guestDetailsField
            End Get
            Set(value As CruiseGuestDetailType())
                Me.guestDetailsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapper element LinkedBookings around LinkedBooking items; an array that is Nothing
        ''' omits the wrapper, while an empty array may still produce an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("LinkedBooking", IsNullable:=False)> _
        Public Property LinkedBookings() As ArrayOfCruiseGuestInfoTypeLinkedBookingLinkedBooking()
            Get
                Return Me.linkedBookingsField
            End Get
            Set(value As ArrayOfCruiseGuestInfoTypeLinkedBookingLinkedBooking())
                Me.linkedBookingsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper shape as LinkedBookings: a PaymentOptions element containing one
        ''' PaymentOption per array item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PaymentOption", IsNullable:=False)> _
        Public Property PaymentOptions() As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOption()
            Get
                Return Me.paymentOptionsField
            End Get
            Set(value As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOption())
                Me.paymentOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain child element named CancellationPenalty; Nothing leaves it out.
        ''' </summary>
        Public Property CancellationPenalty() As CruiseGuestInfoTypeCancellationPenalty
            Get
                Return Me.cancellationPenaltyField
            End Get
            Set(value As CruiseGuestInfoTypeCancellationPenalty)
                Me.cancellationPenaltyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A linked booking, inheriting RelatedTravelerType members and adding a list-valued
    ''' LinkTypeCode attribute.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class ArrayOfCruiseGuestInfoTypeLinkedBookingLinkedBooking
        Inherits RelatedTravelerType

        Private linkTypeCodeField() As String

        ''' <summary>
        ''' Array written as one space-separated attribute; for instance {"X", "Y"} becomes
        ''' LinkTypeCode="X Y" and a single-token attribute reads back as a one-item array.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LinkTypeCode() As String()
            Get
                Return Me.linkTypeCodeField
            End Get
            Set(value As String())
                Me.linkTypeCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A payment option built on PaymentDetailType, adding an extended-payment flag, a purpose
    ''' enum, a deposit date and a reference number as attributes.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOption
        Inherits PaymentDetailType

        ''' <summary>
        ''' Meaningful only while extendedIndicatorFieldSpecified is True.
        ''' </summary>
        Private extendedIndicatorField As Boolean

        Private extendedIndicatorFieldSpecified As Boolean

        Private paymentPurposeField As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOptionPaymentPurpose

        Private paymentPurposeFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a String rather than Date, so the serializer neither parses nor formats it; the
        ''' text is written and read exactly as given.
        ''' </summary>
        Private extendedDepositDateField As String

        Private referenceNumberField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ExtendedIndicator() As Boolean
            Get
                Return Me.extendedIndicatorField
            End Get
            Set(value As Boolean)
                Me.extendedIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ExtendedIndicatorSpecified() As Boolean
            Get
                Return Me.extendedIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.extendedIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Enum attribute written only when PaymentPurposeSpecified is True; otherwise the zero
        ''' value stays in the field unseen.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PaymentPurpose() As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOptionPaymentPurpose
            Get
                Return Me.paymentPurposeField
            End Get
            Set(value As ArrayOfCruiseGuestInfoTypePaymentOptionPaymentOptionPaymentPurpose)
                Me.paymentPurposeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PaymentPurposeSpecified() As Boolean
            Get
                Return Me.paymentPurposeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.paymentPurposeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ExtendedDepositDate() As String
            Get
                Return Me.extendedDepositDateField
            End Get
            Set(value As String)
                Me.extendedDepositDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ReferenceNumber() As String
            Get
                Return Me.referenceNumberField
            End Get
            Set(value As String)
                Me.referenceNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Optional monetary penalty, carried as one decimal attribute with its presence flag.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CruiseGuestInfoTypeCancellationPenalty

        Private amountField As Decimal

        Private amountFieldSpecified As Boolean

        ''' <summary>
        ''' Amount 0 and an absent amount look the same here; only AmountSpecified tells them apart.
        ''' Setting Amount to 125.50 while AmountSpecified stays False writes no Amount attribute at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set(value As Decimal)
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' Setter and getter for the presence flag; after reading XML that contains Amount, this
        ''' returns True even when the value is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set(value As Boolean)
                Me.amountFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A cabin option: repeated configuration and measurement elements, an optional remark element,
    ''' and many attributes describing the cabin's category, deck, occupancy, position and status.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CabinOptionType

        ''' <summary>
        ''' Each item writes a sibling CabinConfiguration element with no wrapper.
        ''' </summary>
        Private cabinConfigurationField() As CabinOptionTypeCabinConfiguration

        ''' <summary>
        ''' Each item writes a sibling MeasurementInfo element with no wrapper; order follows the
        ''' array.
        ''' </summary>
        Private measurementInfoField() As CabinOptionTypeMeasurementInfo

        ''' <summary>
        ''' Reference-typed child, so Nothing needs no flag to be omitted.
        ''' </summary>
        Private remarkField As FreeTextType

        Private cabinRankingField As String

        Private cabinCategoryCodeField As String

        Private cabinCategoryStatusCodeField As String

        Private deckNameField As String

        Private deckNumberField As String

        ''' <summary>
        ''' No DataType is given, so unlike the date-only fields in CruiseGuestDetailTypeLoyaltyInfo
        ''' this serializes as a full date and time.
        ''' </summary>
        Private releaseDateTimeField As Date

        Private releaseDateTimeFieldSpecified As Boolean

        Private heldIndicatorField As Boolean

        Private heldIndicatorFieldSpecified As Boolean

        Private maxOccupancyField As String

        Private connectingCabinIndicatorField As Boolean

        Private connectingCabinIndicatorFieldSpecified As Boolean

        Private cabinNumberField As String

        Private bedTypeField As String

        Private positionInShipField As CabinOptionTypePositionInShip

        Private positionInShipFieldSpecified As Boolean

        Private shipSideField As CabinOptionTypeShipSide

        Private shipSideFieldSpecified As Boolean

        Private categoryLocationField As CategoryLocationType

        Private categoryLocationFieldSpecified As Boolean

        Private statusField As String

        Private declineIndicatorField As Boolean

        Private declineIndicatorFieldSpecified As Boolean

        Private connectingCabinNumberField As String

        ''' <summary>
        ''' Multiple configurations serialize as repeated elements; reading collects them back into
        ''' an array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CabinConfiguration")> _
        Public Property CabinConfiguration() As CabinOptionTypeCabinConfiguration()
            Get
                Return Me.cabinConfigurationField
            End Get
            Set(value As CabinOptionTypeCabinConfiguration())
                Me.cabinConfigurationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("MeasurementInfo")> _
        Public Property MeasurementInfo() As CabinOptionTypeMeasurementInfo()
            Get
                Return Me.measurementInfoField
            End Get
            Set(value As CabinOptionTypeMeasurementInfo())
                Me.measurementInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a Remark child element when not Nothing.
        ''' </summary>
        Public Property Remark() As FreeTextType
            Get
                Return Me.remarkField
            End Get
            Set(value As FreeTextType)
                Me.remarkField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer-typed in the XML but kept as String, so ranking values pass through as text and
        ''' must be parsed to compare numerically.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property CabinRanking() As String
            Get
                Return Me.cabinRankingField
            End Get
            Set(value As String)
                Me.cabinRankingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CabinCategoryCode() As String
            Get
                Return Me.cabinCategoryCodeField
            End Get
            Set(value As String)
                Me.cabinCategoryCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CabinCategoryStatusCode() As String
            Get
                Return Me.cabinCategoryStatusCodeField
            End Get
            Set(value As String)
                Me.cabinCategoryStatusCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DeckName() As String
            Get
                Return Me.deckNameField
            End Get
            Set(value As String)
                Me.deckNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DeckNumber() As String
            Get
                Return Me.deckNumberField
            End Get
            Set(value As String)
                Me.deckNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' The time of day survives serialization here; ReleaseDateTimeSpecified must be True for
        ''' it to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ReleaseDateTime() As Date
            Get
                Return Me.releaseDateTimeField
            End Get
            Set(value As Date)
                Me.releaseDateTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReleaseDateTimeSpecified() As Boolean
            Get
                Return Me.releaseDateTimeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.releaseDateTimeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property HeldIndicator() As Boolean
            Get
                Return Me.heldIndicatorField
            End Get
            Set(value As Boolean)
                Me.heldIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property HeldIndicatorSpecified() As Boolean
            Get
                Return Me.heldIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.heldIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same text-for-integer mapping as CabinRanking; an unset value is Nothing and the
        ''' attribute is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property MaxOccupancy() As String
            Get
                Return Me.maxOccupancyField
            End Get
            Set(value As String)
                Me.maxOccupancyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ConnectingCabinIndicator() As Boolean
            Get
                Return Me.connectingCabinIndicatorField
            End Get
            Set(value As Boolean)
                Me.connectingCabinIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ConnectingCabinIndicatorSpecified() As Boolean
            Get
                Return Me.connectingCabinIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.connectingCabinIndicatorFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CabinNumber() As String
            Get
                Return Me.cabinNumberField
            End Get
            Set(value As String)
                Me.cabinNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BedType() As String
            Get
                Return Me.bedTypeField
            End Get
            Set(value As String)
                Me.bedTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Enum attribute controlled by PositionInShipSpecified; leaving the flag False hides
        ''' whatever value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PositionInShip() As CabinOptionTypePositionInShip
            Get
                Return Me.positionInShipField
            End Get
            Set(value As CabinOptionTypePositionInShip)
                Me.positionInShipField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PositionInShipSpecified() As Boolean
            Get
                Return Me.positionInShipFieldSpecified
            End Get
            Set(value As Boolean)
                Me.positionInShipFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ShipSide() As CabinOptionTypeShipSide
            Get
                Return Me.shipSideField
            End Get
            Set(value As CabinOptionTypeShipSide)
                Me.shipSideField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ShipSideSpecified() As Boolean
            Get
                Return Me.shipSideFieldSpecified
            End Get
            Set(value As Boolean)
                Me.shipSideFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Enum of type CategoryLocationType, written only when CategoryLocationSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CategoryLocation() As CategoryLocationType
            Get
                Return Me.categoryLocationField
            End Get
            Set(value As CategoryLocationType)
                Me.categoryLocationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CategoryLocationSpecified() As Boolean
            Get
                Return Me.categoryLocationFieldSpecified
            End Get
            Set(value As Boolean)
                Me.categoryLocationFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(value As String)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when DeclineIndicatorSpecified is True, so an explicit False needs the
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DeclineIndicator() As Boolean
            Get
                Return Me.declineIndicatorField
            End Get
            Set(value As Boolean)
                Me.declineIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DeclineIndicatorSpecified() As Boolean
            Get
                Return Me.declineIndicatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.declineIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of ConnectingCabinIndicator; setting one does not set or clear the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ConnectingCabinNumber() As String
            Get
                Return Me.connectingCabinNumberField
            End Get
            Set(value As String)
                Me.connectingCabinNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One bed configuration for a cabin, holding a single optional code attribute.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CabinOptionTypeCabinConfiguration

        Private bedConfigurationCodeField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BedConfigurationCode() As String
            Get
                Return Me.bedConfigurationCodeField
            End Get
            Set(value As String)
                Me.bedConfigurationCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A measurement describing a cabin, with a quantity, unit, code, name and dimension text, all
    ''' as attributes.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([AnonymousType]:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Public Class CabinOptionTypeMeasurementInfo

        ''' <summary>
        ''' Decimal default is 0, so this value is ignored unless
        ''' unitOfMeasureQuantityFieldSpecified is True.
        ''' </summary>
        Private unitOfMeasureQuantityField As Decimal

        Private unitOfMeasureQuantityFieldSpecified As Boolean

        Private unitOfMeasureField As String

        Private unitOfMeasureCodeField As String

        Private codeField As String

        Private nameField As String

        Private dimensionInfoField As String

        ''' <summary>
        ''' To write a quantity of 0, UnitOfMeasureQuantitySpecified must be set True; otherwise the
        ''' attribute disappears.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property UnitOfMeasureQuantity() As Decimal
            Get
                Return Me.unitOfMeasureQuantityField
            End Get
            Set(value As Decimal)
                Me.unitOfMeasureQuantityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UnitOfMeasureQuantitySpecified() As Boolean
            Get
                Return Me.unitOfMeasureQuantityFieldSpecified
            End Get
            Set(value As Boolean)
                Me.unitOfMeasureQuantityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' UnitOfMeasure and UnitOfMeasureCode are separate strings; neither is derived from the
        ''' other, so both must be set if both are wanted in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property UnitOfMeasure() As String
            Get
                Return Me.unitOfMeasureField
            End Get
            Set(value As String)
                Me.unitOfMeasureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property UnitOfMeasureCode() As String
            Get
                Return Me.unitOfMeasureCodeField
            End Get
            Set(value As String)
                Me.unitOfMeasureCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set(value As String)
                Me.codeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DimensionInfo() As String
            Get
                Return Me.dimensionInfoField
            End Get
            Set(value As String)
                Me.dimensionInfoField = value
            End Set
        End Property
    End Class

End Namespace
