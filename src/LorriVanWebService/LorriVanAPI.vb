' Defines plain data holders for the read-request variants of an OTA read request: an air queue
' and its date range, plus cruise, global reservation, golf, hotel, package and profile reads,
' each with its nested pieces. XmlSerializer drives all of them. It reads each public property
' through its getter when writing XML and fills it through its setter when reading, and the marker
' on each property decides whether it becomes an XML attribute or a child element. A request owns
' its nested objects through plain references, such as a hotel request's Airport or a golf
' request's Membership array, so a whole request is built by assigning children before it is
' serialized. No member validates or relates values; the only rules live in the serialization
' markers and the paired Specified flags.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Web
Imports Newtonsoft.Json.Linq
Imports SoapApis.ASMX
Imports SoapApis.LorriVanWebService
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Security.Cryptography


Namespace LorriVanWebService

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
SerializableAttribute(),
Diagnostics.DebuggerStepThroughAttribute(),
ComponentModel.DesignerCategoryAttribute("code"),
Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsAirReadRequestQueueInfoQueue

        ''' <summary>
        ''' Backing field for PseudoCityCode. Every member of this queue descriptor is a String, so
        ''' a member left as Nothing is simply left out of the written element, and no extra flag is
        ''' needed to suppress it.
        ''' </summary>
        Private pseudoCityCodeField As String

        Private queueNumberField As String

        Private queueCategoryField As String

        Private systemCodeField As String

        Private queueIDField As String

        ''' <summary>
        ''' XmlAttribute with no name argument makes the XML attribute name equal to the property
        ''' name. Renaming the property therefore renames the attribute on the wire and stops it
        ''' from matching XML produced or expected elsewhere.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PseudoCityCode() As String
            Get
                ' The serializer calls this getter when writing; a Nothing result means the
                ' attribute is not emitted at all.
                Return Me.pseudoCityCodeField
            End Get
            Set(ByVal value As String)
                Me.pseudoCityCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' QueueNumber is kept as free text. Nothing here checks that it holds digits, so any text
        ''' assigned is written unchanged.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property QueueNumber() As String
            Get
                Return Me.queueNumberField
            End Get
            Set(ByVal value As String)
                Me.queueNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' QueueCategory, like the other four attributes, is independent; the class does not
        ''' require any particular combination of them to be set.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property QueueCategory() As String
            Get
                Return Me.queueCategoryField
            End Get
            Set(ByVal value As String)
                Me.queueCategoryField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property SystemCode() As String
            Get
                Return Me.systemCodeField
            End Get
            Set(ByVal value As String)
                Me.systemCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' QueueID is written only when assigned; reading XML without it leaves this property as
        ''' Nothing.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property QueueID() As String
            Get
                Return Me.queueIDField
            End Get
            Set(ByVal value As String)
                Me.queueIDField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsAirReadRequestDate

        ''' <summary>
        ''' Start, Duration and End are held as raw Strings rather than Date or TimeSpan values. The
        ''' text is written exactly as assigned, and any format check or parsing is left to whoever
        ''' consumes it.
        ''' </summary>
        Private startField As String

        Private durationField As String

        Private endField As String

        ''' <summary>
        ''' Start is an attribute on the date element itself, not a child element.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class ties Duration to Start and End. All three can be set together even
        ''' if they disagree, and all are written as given.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets only escape the VB keyword End; the serializer still uses the bare name End
        ''' for the XML attribute.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsCruiseReadRequest

        ''' <summary>
        ''' SelectedSailing carries no XmlAttribute marker, so it is written as a child element
        ''' named after the property. When it is Nothing, the element is omitted.
        ''' </summary>
        Private selectedSailingField As OTA_ReadRQReadRequestsCruiseReadRequestSelectedSailing

        ''' <summary>
        ''' GuestInfo is likewise a child element; its inner content is whatever PersonNameType
        ''' serializes.
        ''' </summary>
        Private guestInfoField As PersonNameType

        ''' <summary>
        ''' A Boolean can never be Nothing, so on its own the serializer could not tell an unset
        ''' False from a chosen False. The paired Specified field below settles that.
        ''' </summary>
        Private historyRequestedIndField As Boolean

        ''' <summary>
        ''' When this flag is False, the HistoryRequestedInd attribute is left out of the XML,
        ''' whatever its value. When reading, the serializer sets the flag to True only if the
        ''' attribute was present.
        ''' </summary>
        Private historyRequestedIndFieldSpecified As Boolean

        Public Property SelectedSailing() As OTA_ReadRQReadRequestsCruiseReadRequestSelectedSailing
            Get
                Return Me.selectedSailingField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsCruiseReadRequestSelectedSailing)
                Me.selectedSailingField = value
            End Set
        End Property

        Public Property GuestInfo() As PersonNameType
            Get
                Return Me.guestInfoField
            End Get
            Set(ByVal value As PersonNameType)
                Me.guestInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: setting HistoryRequestedInd = True alone writes nothing. Setting
        ''' HistoryRequestedIndSpecified = True as well writes HistoryRequestedInd="true".
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property HistoryRequestedInd() As Boolean
            Get
                Return Me.historyRequestedIndField
            End Get
            Set(ByVal value As Boolean)
                Me.historyRequestedIndField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it only by its
        ''' name, the value property's name plus Specified, so renaming either property breaks the
        ''' pairing silently.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property HistoryRequestedIndSpecified() As Boolean
            Get
                Return Me.historyRequestedIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.historyRequestedIndFieldSpecified = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsCruiseReadRequestSelectedSailing

        ''' <summary>
        ''' All eleven members of a sailing are String attributes. Each one appears only when
        ''' assigned a non-Nothing value, and none depends on another.
        ''' </summary>
        Private voyageIDField As String

        ''' <summary>
        ''' Start, Duration and End repeat the text-only date range used by the air date type, with
        ''' no parsing done here.
        ''' </summary>
        Private startField As String

        Private durationField As String

        Private endField As String

        Private vendorCodeField As String

        Private vendorNameField As String

        Private shipCodeField As String

        Private shipNameField As String

        Private vendorCodeContextField As String

        Private statusField As String

        Private groupCodeField As String

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property VoyageID() As String
            Get
                Return Me.voyageIDField
            End Get
            Set(ByVal value As String)
                Me.voyageIDField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' As in the other date ranges, the brackets on End only escape the keyword.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property

        ''' <summary>
        ''' VendorCode and VendorCodeContext are separate attributes. Nothing links a code to its
        ''' context, so either can be sent without the other.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property VendorCode() As String
            Get
                Return Me.vendorCodeField
            End Get
            Set(ByVal value As String)
                Me.vendorCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property VendorName() As String
            Get
                Return Me.vendorNameField
            End Get
            Set(ByVal value As String)
                Me.vendorNameField = value
            End Set
        End Property

        ''' <summary>
        ''' ShipCode and ShipName are likewise unrelated in this class; both may be set, one, or
        ''' neither.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ShipCode() As String
            Get
                Return Me.shipCodeField
            End Get
            Set(ByVal value As String)
                Me.shipCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ShipName() As String
            Get
                Return Me.shipNameField
            End Get
            Set(ByVal value As String)
                Me.shipNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property VendorCodeContext() As String
            Get
                Return Me.vendorCodeContextField
            End Get
            Set(ByVal value As String)
                Me.vendorCodeContextField = value
            End Set
        End Property

        ''' <summary>
        ''' Status is free text; no list of allowed values is enforced here.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' GroupCode is the last attribute of the sailing; like the rest, it is omitted while
        ''' Nothing.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property GroupCode() As String
            Get
                Return Me.groupCodeField
            End Get
            Set(ByVal value As String)
                Me.groupCodeField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsGlobalReservationReadRequest

        ''' <summary>
        ''' TravelerName is written as a child element. Leaving it Nothing drops that element and
        ''' leaves only the Start, Duration and End attributes on the request.
        ''' </summary>
        Private travelerNameField As PersonNameType

        ''' <summary>
        ''' The date range attributes here follow the same text-only rule as the other request
        ''' types, so Start, Duration and End are written exactly as assigned.
        ''' </summary>
        Private startField As String

        Private durationField As String

        Private endField As String

        Public Property TravelerName() As PersonNameType
            Get
                Return Me.travelerNameField
            End Get
            Set(ByVal value As PersonNameType)
                Me.travelerNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsGolfReadRequest

        ''' <summary>
        ''' Array of memberships. Because of the XmlElement marker on the property, each item
        ''' becomes its own Membership element directly inside this request, with no wrapping list
        ''' element.
        ''' </summary>
        Private membershipField() As OTA_ReadRQReadRequestsGolfReadRequestMembership

        Private nameField As PersonNameType

        Private idField As String

        Private roundIDField As String

        Private playDateTimeField As String

        Private packageIDField As String

        ''' <summary>
        ''' Example: an array of two items writes two sibling Membership elements. An empty array or
        ''' Nothing writes none.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("Membership")>
        Public Property Membership() As OTA_ReadRQReadRequestsGolfReadRequestMembership()
            Get
                Return Me.membershipField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsGolfReadRequestMembership())
                Me.membershipField = value
            End Set
        End Property

        ''' <summary>
        ''' Name is a child element of type PersonNameType. It sits inside the request element,
        ''' while the String members below become attributes on the request's own start tag.
        ''' </summary>
        Public Property Name() As PersonNameType
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As PersonNameType)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' ID is a plain String attribute with no format rule applied here.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' The positiveInteger DataType records the schema type, but the value stays a String, so
        ''' this class does not check that the text is a whole number above zero.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>
        Public Property RoundID() As String
            Get
                Return Me.roundIDField
            End Get
            Set(ByVal value As String)
                Me.roundIDField = value
            End Set
        End Property

        ''' <summary>
        ''' PlayDateTime is a String, not a Date, so no date conversion applies and the text is
        ''' written as assigned.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PlayDateTime() As String
            Get
                Return Me.playDateTimeField
            End Get
            Set(ByVal value As String)
                Me.playDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' PackageID is independent of RoundID and PlayDateTime; any subset of the four attributes
        ''' may be sent.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PackageID() As String
            Get
                Return Me.packageIDField
            End Get
            Set(ByVal value As String)
                Me.packageIDField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsGolfReadRequestMembership

        ''' <summary>
        ''' Value-typed attribute paired with shareSynchIndFieldSpecified. The same
        ''' value-and-Specified pairing repeats for ShareMarketInd, SingleVendorInd, the three
        ''' dates, ExpireDateExclusiveIndicator and PrimaryLoyaltyIndicator.
        ''' </summary>
        Private shareSynchIndField As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareSynchInd

        ''' <summary>
        ''' This flag must be set to True for ShareSynchInd to be written. Reading sets it to True
        ''' only when the attribute is present.
        ''' </summary>
        Private shareSynchIndFieldSpecified As Boolean

        Private shareMarketIndField As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareMarketInd

        Private shareMarketIndFieldSpecified As Boolean

        ''' <summary>
        ''' ProgramID, MembershipID and the other String attributes need no flag, because Nothing
        ''' already means absent.
        ''' </summary>
        Private programIDField As String

        Private membershipIDField As String

        Private travelSectorField As String

        Private loyalLevelField As String

        ''' <summary>
        ''' Held as a String even though its DataType is integer. This class does no numeric check;
        ''' the value is written as the text assigned.
        ''' </summary>
        Private loyalLevelCodeField As String

        Private singleVendorIndField As OTA_ReadRQReadRequestsGolfReadRequestMembershipSingleVendorInd

        Private singleVendorIndFieldSpecified As Boolean

        ''' <summary>
        ''' The Date default is Date.MinValue. It is written only if SignupDateSpecified is True, so
        ''' forgetting the flag drops the date instead of sending that default.
        ''' </summary>
        Private signupDateField As Date

        Private signupDateFieldSpecified As Boolean

        ''' <summary>
        ''' EffectiveDate follows the same rule: the value is ignored on write unless
        ''' EffectiveDateSpecified is True.
        ''' </summary>
        Private effectiveDateField As Date

        Private effectiveDateFieldSpecified As Boolean

        ''' <summary>
        ''' ExpireDate is gated the same way by expireDateFieldSpecified.
        ''' </summary>
        Private expireDateField As Date

        Private expireDateFieldSpecified As Boolean

        ''' <summary>
        ''' This Boolean is independent of ExpireDate. The class does not require ExpireDate to be
        ''' present when this indicator is sent.
        ''' </summary>
        Private expireDateExclusiveIndicatorField As Boolean

        Private expireDateExclusiveIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' RPH is a plain String attribute; nothing here checks it for uniqueness across the
        ''' memberships in one array.
        ''' </summary>
        Private rPHField As String

        ''' <summary>
        ''' String array written as a single attribute; see the VendorCode property for how the
        ''' items are joined.
        ''' </summary>
        Private vendorCodeField() As String

        ''' <summary>
        ''' PrimaryLoyaltyIndicator is gated by its own Specified flag. More than one membership in
        ''' an array can carry True, because nothing here compares them.
        ''' </summary>
        Private primaryLoyaltyIndicatorField As Boolean

        Private primaryLoyaltyIndicatorFieldSpecified As Boolean

        Private allianceLoyaltyLevelNameField As String

        Private customerTypeField As String

        Private customerValueField As String

        ''' <summary>
        ''' Password is a plain String attribute, written into the XML exactly as assigned; this
        ''' class applies no transformation to it.
        ''' </summary>
        Private passwordField As String

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ShareSynchInd() As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareSynchInd
            Get
                Return Me.shareSynchIndField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareSynchInd)
                Me.shareSynchIndField = value
            End Set
        End Property

        ''' <summary>
        ''' The flag is kept out of the XML by XmlIgnore and controls only whether ShareSynchInd is
        ''' emitted.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ShareSynchIndSpecified() As Boolean
            Get
                Return Me.shareSynchIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.shareSynchIndFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ShareMarketInd() As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareMarketInd
            Get
                Return Me.shareMarketIndField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsGolfReadRequestMembershipShareMarketInd)
                Me.shareMarketIndField = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ShareMarketIndSpecified() As Boolean
            Get
                Return Me.shareMarketIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.shareMarketIndFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ProgramID() As String
            Get
                Return Me.programIDField
            End Get
            Set(ByVal value As String)
                Me.programIDField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property MembershipID() As String
            Get
                Return Me.membershipIDField
            End Get
            Set(ByVal value As String)
                Me.membershipIDField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property TravelSector() As String
            Get
                Return Me.travelSectorField
            End Get
            Set(ByVal value As String)
                Me.travelSectorField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property LoyalLevel() As String
            Get
                Return Me.loyalLevelField
            End Get
            Set(ByVal value As String)
                Me.loyalLevelField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType integer on a String property: the mapping names the schema type, but the stored
        ''' value is unchecked text.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property LoyalLevelCode() As String
            Get
                Return Me.loyalLevelCodeField
            End Get
            Set(ByVal value As String)
                Me.loyalLevelCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property SingleVendorInd() As OTA_ReadRQReadRequestsGolfReadRequestMembershipSingleVendorInd
            Get
                Return Me.singleVendorIndField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsGolfReadRequestMembershipSingleVendorInd)
                Me.singleVendorIndField = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SingleVendorIndSpecified() As Boolean
            Get
                Return Me.singleVendorIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.singleVendorIndFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date makes the serializer write only the calendar date part of the Date and
        ''' drop any time of day. A value read back has midnight as its time.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute(DataType:="date")>
        Public Property SignupDate() As Date
            Get
                Return Me.signupDateField
            End Get
            Set(ByVal value As Date)
                Me.signupDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Set this to True together with SignupDate, or the date is silently left out.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SignupDateSpecified() As Boolean
            Get
                Return Me.signupDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.signupDateFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute(DataType:="date")>
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set(ByVal value As Date)
                Me.effectiveDateField = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute(DataType:="date")>
        Public Property ExpireDate() As Date
            Get
                Return Me.expireDateField
            End Get
            Set(ByVal value As Date)
                Me.expireDateField = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ExpireDateSpecified() As Boolean
            Get
                Return Me.expireDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expireDateFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ExpireDateExclusiveIndicator() As Boolean
            Get
                Return Me.expireDateExclusiveIndicatorField
            End Get
            Set(ByVal value As Boolean)
                Me.expireDateExclusiveIndicatorField = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ExpireDateExclusiveIndicatorSpecified() As Boolean
            Get
                Return Me.expireDateExclusiveIndicatorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expireDateExclusiveIndicatorFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property RPH() As String
            Get
                Return Me.rPHField
            End Get
            Set(ByVal value As String)
                Me.rPHField = value
            End Set
        End Property

        ''' <summary>
        ''' An array on an XML attribute is written as one attribute holding the items separated by
        ''' single spaces. For example, {"X1","Y2"} becomes VendorCode="X1 Y2", so an item that
        ''' contains a space would read back as two items.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property VendorCode() As String()
            Get
                Return Me.vendorCodeField
            End Get
            Set(ByVal value As String())
                Me.vendorCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PrimaryLoyaltyIndicator() As Boolean
            Get
                Return Me.primaryLoyaltyIndicatorField
            End Get
            Set(ByVal value As Boolean)
                Me.primaryLoyaltyIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Specified flags, this one defaults to False, so a freshly built
        ''' membership sends no PrimaryLoyaltyIndicator at all.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PrimaryLoyaltyIndicatorSpecified() As Boolean
            Get
                Return Me.primaryLoyaltyIndicatorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.primaryLoyaltyIndicatorFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property AllianceLoyaltyLevelName() As String
            Get
                Return Me.allianceLoyaltyLevelNameField
            End Get
            Set(ByVal value As String)
                Me.allianceLoyaltyLevelNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerType() As String
            Get
                Return Me.customerTypeField
            End Get
            Set(ByVal value As String)
                Me.customerTypeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property CustomerValue() As String
            Get
                Return Me.customerValueField
            End Get
            Set(ByVal value As String)
                Me.customerValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Password sits alongside the loyalty data as a sibling attribute; no member ties it to
        ''' MembershipID.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
SerializableAttribute(),
Diagnostics.DebuggerStepThroughAttribute(),
ComponentModel.DesignerCategoryAttribute("code"),
Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsHotelReadRequest

        ''' <summary>
        ''' CityName has no XmlAttribute marker, so it is written as a child element holding the
        ''' text, not as an attribute. Setting it to Nothing drops the element.
        ''' </summary>
        Private cityNameField As String

        ''' <summary>
        ''' Airport is a nested object written as a child element. Its three location members become
        ''' attributes on that element.
        ''' </summary>
        Private airportField As OTA_ReadRQReadRequestsHotelReadRequestAirport

        ''' <summary>
        ''' UserID is a child element built from a type that extends UniqueID_Type with a PinNumber
        ''' attribute.
        ''' </summary>
        Private userIDField As OTA_ReadRQReadRequestsHotelReadRequestUserID

        ''' <summary>
        ''' Verification is a child element of VerificationType, omitted while Nothing.
        ''' </summary>
        Private verificationField As VerificationType

        ''' <summary>
        ''' SelectionCriteria carries the date range and filters for the hotel read. It is omitted
        ''' entirely when Nothing, so none of its attributes are sent.
        ''' </summary>
        Private selectionCriteriaField As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteria

        ''' <summary>
        ''' TPA_Extensions is a child element whose content is whatever TPA_ExtensionsType
        ''' serializes.
        ''' </summary>
        Private tPA_ExtensionsField As TPA_ExtensionsType

        ''' <summary>
        ''' From ChainCode onward, every member is a String attribute on the hotel request element,
        ''' each written only when non-Nothing.
        ''' </summary>
        Private chainCodeField As String

        Private brandCodeField As String

        ''' <summary>
        ''' HotelCode and HotelCodeContext are separate attributes; nothing here requires one when
        ''' the other is set.
        ''' </summary>
        Private hotelCodeField As String

        Private hotelCityCodeField As String

        Private hotelNameField As String

        Private hotelCodeContextField As String

        Private chainNameField As String

        Private brandNameField As String

        ''' <summary>
        ''' AreaID is the last attribute of the hotel request and is independent of the city and
        ''' airport members.
        ''' </summary>
        Private areaIDField As String

        Public Property CityName() As String
            Get
                Return Me.cityNameField
            End Get
            Set(ByVal value As String)
                Me.cityNameField = value
            End Set
        End Property

        Public Property Airport() As OTA_ReadRQReadRequestsHotelReadRequestAirport
            Get
                Return Me.airportField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsHotelReadRequestAirport)
                Me.airportField = value
            End Set
        End Property

        Public Property UserID() As OTA_ReadRQReadRequestsHotelReadRequestUserID
            Get
                Return Me.userIDField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsHotelReadRequestUserID)
                Me.userIDField = value
            End Set
        End Property

        Public Property Verification() As VerificationType
            Get
                Return Me.verificationField
            End Get
            Set(ByVal value As VerificationType)
                Me.verificationField = value
            End Set
        End Property

        Public Property SelectionCriteria() As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteria
            Get
                Return Me.selectionCriteriaField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteria)
                Me.selectionCriteriaField = value
            End Set
        End Property

        Public Property TPA_Extensions() As TPA_ExtensionsType
            Get
                Return Me.tPA_ExtensionsField
            End Get
            Set(ByVal value As TPA_ExtensionsType)
                Me.tPA_ExtensionsField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ChainCode() As String
            Get
                Return Me.chainCodeField
            End Get
            Set(ByVal value As String)
                Me.chainCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property BrandCode() As String
            Get
                Return Me.brandCodeField
            End Get
            Set(ByVal value As String)
                Me.brandCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property HotelCode() As String
            Get
                Return Me.hotelCodeField
            End Get
            Set(ByVal value As String)
                Me.hotelCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property HotelCityCode() As String
            Get
                Return Me.hotelCityCodeField
            End Get
            Set(ByVal value As String)
                Me.hotelCityCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property HotelName() As String
            Get
                Return Me.hotelNameField
            End Get
            Set(ByVal value As String)
                Me.hotelNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property HotelCodeContext() As String
            Get
                Return Me.hotelCodeContextField
            End Get
            Set(ByVal value As String)
                Me.hotelCodeContextField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ChainName() As String
            Get
                Return Me.chainNameField
            End Get
            Set(ByVal value As String)
                Me.chainNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property BrandName() As String
            Get
                Return Me.brandNameField
            End Get
            Set(ByVal value As String)
                Me.brandNameField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property AreaID() As String
            Get
                Return Me.areaIDField
            End Get
            Set(ByVal value As String)
                Me.areaIDField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsHotelReadRequestAirport

        ''' <summary>
        ''' All three airport members are String attributes on the Airport element, each optional
        ''' and unrelated in this class.
        ''' </summary>
        Private locationCodeField As String

        Private codeContextField As String

        Private airportNameField As String

        ''' <summary>
        ''' LocationCode is written as given; no length or character rule is applied.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property LocationCode() As String
            Get
                Return Me.locationCodeField
            End Get
            Set(ByVal value As String)
                Me.locationCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property CodeContext() As String
            Get
                Return Me.codeContextField
            End Get
            Set(ByVal value As String)
                Me.codeContextField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property AirportName() As String
            Get
                Return Me.airportNameField
            End Get
            Set(ByVal value As String)
                Me.airportNameField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 SerializableAttribute(),
 Diagnostics.DebuggerStepThroughAttribute(),
 ComponentModel.DesignerCategoryAttribute("code"),
 Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsHotelReadRequestUserID
        Inherits UniqueID_Type

        ''' <summary>
        ''' The one member this type adds. Whatever UniqueID_Type serializes is written on the same
        ''' element, alongside PinNumber.
        ''' </summary>
        Private pinNumberField As String

        ''' <summary>
        ''' PinNumber becomes an attribute on the UserID element, next to the inherited members.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PinNumber() As String
            Get
                Return Me.pinNumberField
            End Get
            Set(ByVal value As String)
                Me.pinNumberField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteria

        ''' <summary>
        ''' Start, Duration and End are text-only, as in the other date ranges; DateType below says
        ''' which kind of date they refer to.
        ''' </summary>
        Private startField As String

        Private durationField As String

        Private endField As String

        ''' <summary>
        ''' Value-typed, so it is written only when DateTypeSpecified is True.
        ''' </summary>
        Private dateTypeField As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaDateType

        ''' <summary>
        ''' Example: assigning DateType without setting this flag writes a SelectionCriteria element
        ''' with no DateType attribute.
        ''' </summary>
        Private dateTypeFieldSpecified As Boolean

        ''' <summary>
        ''' SelectionType is gated by its own flag in the same way.
        ''' </summary>
        Private selectionTypeField As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaSelectionType

        Private selectionTypeFieldSpecified As Boolean

        ''' <summary>
        ''' GroupCode, ResStatus and OriginalDeliveryMethodCode are plain String filters, written
        ''' only when assigned.
        ''' </summary>
        Private groupCodeField As String

        Private resStatusField As String

        Private originalDeliveryMethodCodeField As String

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes the value's XML name for the attribute, and only when
        ''' DateTypeSpecified is True.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property DateType() As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaDateType
            Get
                Return Me.dateTypeField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaDateType)
                Me.dateTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading XML sets this flag to True only when a DateType attribute was present, so
        ''' callers can check it before trusting DateType.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DateTypeSpecified() As Boolean
            Get
                Return Me.dateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateTypeFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property SelectionType() As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaSelectionType
            Get
                Return Me.selectionTypeField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsHotelReadRequestSelectionCriteriaSelectionType)
                Me.selectionTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting SelectionType alone, without this flag, writes nothing for it.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SelectionTypeSpecified() As Boolean
            Get
                Return Me.selectionTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.selectionTypeFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property GroupCode() As String
            Get
                Return Me.groupCodeField
            End Get
            Set(ByVal value As String)
                Me.groupCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ResStatus() As String
            Get
                Return Me.resStatusField
            End Get
            Set(ByVal value As String)
                Me.resStatusField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property OriginalDeliveryMethodCode() As String
            Get
                Return Me.originalDeliveryMethodCodeField
            End Get
            Set(ByVal value As String)
                Me.originalDeliveryMethodCodeField = value
            End Set
        End Property
    End Class


    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsPkgReadRequest

        ''' <summary>
        ''' Name is a child element of PersonNameType. Like ArrivalLocation and DepartureLocation,
        ''' it is dropped when Nothing.
        ''' </summary>
        Private nameField As PersonNameType

        ''' <summary>
        ''' Arrival and departure locations share LocationType, but nothing here requires both to be
        ''' set or stops them from being the same place.
        ''' </summary>
        Private arrivalLocationField As LocationType

        Private departureLocationField As LocationType

        ''' <summary>
        ''' TravelCode, TourCode and PackageID are independent String attributes on the package
        ''' request element.
        ''' </summary>
        Private travelCodeField As String

        Private tourCodeField As String

        Private packageIDField As String

        ''' <summary>
        ''' The package request's date range is free text, written as assigned.
        ''' </summary>
        Private startField As String

        Private durationField As String

        Private endField As String

        Public Property Name() As PersonNameType
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As PersonNameType)
                Me.nameField = value
            End Set
        End Property

        Public Property ArrivalLocation() As LocationType
            Get
                Return Me.arrivalLocationField
            End Get
            Set(ByVal value As LocationType)
                Me.arrivalLocationField = value
            End Set
        End Property

        Public Property DepartureLocation() As LocationType
            Get
                Return Me.departureLocationField
            End Get
            Set(ByVal value As LocationType)
                Me.departureLocationField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property TravelCode() As String
            Get
                Return Me.travelCodeField
            End Get
            Set(ByVal value As String)
                Me.travelCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property TourCode() As String
            Get
                Return Me.tourCodeField
            End Get
            Set(ByVal value As String)
                Me.tourCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PackageID() As String
            Get
                Return Me.packageIDField
            End Get
            Set(ByVal value As String)
                Me.packageIDField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsProfileReadRequest

        ''' <summary>
        ''' Array of identifiers. Each item is written as its own UniqueID element directly inside
        ''' the profile request, because of the XmlElement marker on the property.
        ''' </summary>
        Private uniqueIDField() As OTA_ReadRQReadRequestsProfileReadRequestUniqueID

        ''' <summary>
        ''' Company is a child element of ContactPersonType, omitted when Nothing.
        ''' </summary>
        Private companyField As ContactPersonType

        ''' <summary>
        ''' Customer is a child element of CustomerType. Company and Customer can both be sent,
        ''' since nothing here makes them exclusive.
        ''' </summary>
        Private customerField As CustomerType

        Private startField As String

        Private durationField As String

        Private endField As String

        ''' <summary>
        ''' Value-typed date kind, written only when dateTypeFieldSpecified is True.
        ''' </summary>
        Private dateTypeField As OTA_ReadRQReadRequestsProfileReadRequestDateType

        Private dateTypeFieldSpecified As Boolean

        ''' <summary>
        ''' StatusCode and ProfileTypeCode are String attributes with no allowed-value check in this
        ''' class.
        ''' </summary>
        Private statusCodeField As String

        Private profileTypeCodeField As String

        ''' <summary>
        ''' Example: three identifiers write three sibling UniqueID elements. An empty array or
        ''' Nothing writes none.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("UniqueID")>
        Public Property UniqueID() As OTA_ReadRQReadRequestsProfileReadRequestUniqueID()
            Get
                Return Me.uniqueIDField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsProfileReadRequestUniqueID())
                Me.uniqueIDField = value
            End Set
        End Property

        Public Property Company() As ContactPersonType
            Get
                Return Me.companyField
            End Get
            Set(ByVal value As ContactPersonType)
                Me.companyField = value
            End Set
        End Property

        Public Property Customer() As CustomerType
            Get
                Return Me.customerField
            End Get
            Set(ByVal value As CustomerType)
                Me.customerField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property DateType() As OTA_ReadRQReadRequestsProfileReadRequestDateType
            Get
                Return Me.dateTypeField
            End Get
            Set(ByVal value As OTA_ReadRQReadRequestsProfileReadRequestDateType)
                Me.dateTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Leave this False to send the date range without any DateType attribute.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DateTypeSpecified() As Boolean
            Get
                Return Me.dateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateTypeFieldSpecified = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set(ByVal value As String)
                Me.statusCodeField = value
            End Set
        End Property

        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property ProfileTypeCode() As String
            Get
                Return Me.profileTypeCodeField
            End Get
            Set(ByVal value As String)
                Me.profileTypeCodeField = value
            End Set
        End Property
    End Class

    '---------------GENERATED CODE--------------
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    SerializableAttribute(),
    Diagnostics.DebuggerStepThroughAttribute(),
    ComponentModel.DesignerCategoryAttribute("code"),
    Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05", AnonymousType:=True)>
    Partial Public Class OTA_ReadRQReadRequestsProfileReadRequestUniqueID
        Inherits UniqueID_Type

        ''' <summary>
        ''' The one member added to UniqueID_Type for profile lookups. It is written as a PinNumber
        ''' attribute on each UniqueID element, next to the inherited members.
        ''' </summary>
        Private pinNumberField As String

        ''' <summary>
        ''' PinNumber is held and written as plain text, with no format check in this class.
        ''' </summary>
        <Xml.Serialization.XmlAttributeAttribute()>
        Public Property PinNumber() As String
            Get
                Return Me.pinNumberField
            End Get
            Set(ByVal value As String)
                Me.pinNumberField = value
            End Set
        End Property
    End Class

End Namespace
