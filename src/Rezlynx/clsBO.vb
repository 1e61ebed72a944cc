' Defines seven data classes that carry CNBDelegate, reservation-room, cancellation, product and
' stay-detail records through an XML exchange. They only store what callers assign. Each class is
' set up for XmlSerializer, which reads and writes the public read/write properties under the
' namespace named in XmlType. The Serializable attribute also allows runtime serialization, which
' works on the private fields instead. ReservationRoomSummary sits at the centre: it holds arrays
' of ReservationSummaryProductItem and SyncAttributes, plus a ReservationStayDetailsItems wrapper
' that holds ReservationStayDetailsItem entries. No code here checks, derives or cross-links any
' value, so totals, counts and shared keys are only as consistent as the code that fills them.
Imports System.Data.SqlClient
Imports System.Web
Imports System.Xml

Namespace Rezlynx
    ''' <summary>
    ''' Holds one CNBDelegate record as loose values. References are strings, and identifiers and
    ''' counts are Nullable(Of Integer), so "not supplied" stays distinct from zero. The deposit is
    ''' a pay type, an amount and free-text comments. XmlType sets the namespace the serializer
    ''' writes and expects for this type, so changing that string changes which documents it
    ''' matches. DebuggerStepThrough makes the debugger step over these property bodies rather than
    ''' into them.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class CNBDelegate

#Region "Constructor"
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create the object before it
        ''' assigns properties from the XML, so any constructor added with parameters must keep this
        ''' one. Every field starts at Nothing. A fresh instance therefore writes its nullable
        ''' members as nil elements and leaves out its string members.
        ''' </summary>
        Public Sub New()

        End Sub

#End Region
#Region "Private Attributes"
        Private _functionRef As String
        ''' <summary>
        ''' Identifiers are Nullable here, so an absent one is Nothing rather than 0.
        ''' ReservationRoomSummary and ReservationSummaryProductItem hold RoomPickId and FolioId as
        ''' plain Integer. Copying from this class into those needs an explicit choice for the
        ''' Nothing case, because reading Value of an empty Nullable throws
        ''' InvalidOperationException.
        ''' </summary>
        Private _roomPickID As Nullable(Of Integer)
        Private _folioID As Nullable(Of Integer)
        Private _surname As String
        Private _profileRef As String
        Private _companyRef As String
        ''' <summary>
        ''' The guest count is stored unchanged whether it is Nothing, zero or negative; no range is
        ''' enforced by this class.
        ''' </summary>
        Private _noOfGuests As Nullable(Of Integer)
        ''' <summary>
        ''' Table and TableTime are plain strings and nothing parses them. A TableTime of "19:30" is
        ''' written as that exact text, not converted to an XML time value.
        ''' </summary>
        Private _table As String
        Private _tableTime As String
        ''' <summary>
        ''' The token and its source are independent fields. The class does not require both to be
        ''' set together, so a token with a Nothing source, or a source with no token, is stored and
        ''' serialized as is.
        ''' </summary>
        Private _token As String
        ''' <summary>
        ''' AuthorisationProviderType must be a value type, because Visual Basic's Nullable(Of T)
        ''' accepts only structures and enumerations.
        ''' </summary>
        Private _tokenSource As Nullable(Of AuthorisationProviderType)
        Private _notes As String
        ''' <summary>
        ''' The three deposit fields are never reconciled with each other. A pay type with a Nothing
        ''' amount, or an amount of 0 with no pay type, is kept and sent exactly as assigned.
        ''' </summary>
        Private _depositPayType As String
        Private _depositAmount As Nullable(Of Decimal)
        Private _depositComments As String

#End Region

#Region "Properties"
        ''' <summary>
        ''' A plain pass-through. As a String without IsNullable, it is left out of the XML when
        ''' Nothing, while an empty string is written as an empty element. On reading, a missing
        ''' element leaves Nothing and an empty element yields an empty string, so the two stay
        ''' distinguishable.
        ''' </summary>
        Public Property FunctionRef() As String

            Get
                Return _functionRef
            End Get
            Set(ByVal value As String)
                _functionRef = value
            End Set
        End Property
        ''' <summary>
        ''' IsNullable:=True makes XmlSerializer write an element marked xsi:nil="true" when the
        ''' value is Nothing, and read such an element back as Nothing. A value such as 42 is
        ''' written as the element text instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property RoomPickID() As Nullable(Of Integer)

            Get
                Return _roomPickID
            End Get
            Set(ByVal value As Nullable(Of Integer))
                _roomPickID = value
            End Set
        End Property
        ''' <summary>
        ''' Uses the same nil handling as RoomPickID. The two identifiers are independent, so either
        ''' can be set without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property FolioID() As Nullable(Of Integer)

            Get
                Return _folioID
            End Get
            Set(ByVal value As Nullable(Of Integer))
                _folioID = value
            End Set
        End Property
        ''' <summary>
        ''' Declared without parentheses, unlike most properties in this class. In Visual Basic that
        ''' changes nothing, and the XML element still takes the property name.
        ''' </summary>
        Public Property Surname As String

            Get
                Return _surname
            End Get
            Set(ByVal value As String)
                _surname = value
            End Set
        End Property
        Public Property ProfileRef As String

            Get
                Return _profileRef
            End Get
            Set(ByVal value As String)
                _profileRef = value
            End Set
        End Property
        Public Property CompanyRef() As String

            Get
                Return _companyRef
            End Get
            Set(ByVal value As String)
                _companyRef = value
            End Set
        End Property

        ''' <summary>
        ''' Setting 0 writes a NoOfGuests element containing 0, while Nothing writes a nil element.
        ''' A receiver can therefore tell an explicit zero from a count that was never given.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property NoOfGuests() As Nullable(Of Integer)

            Get
                Return _noOfGuests
            End Get
            Set(ByVal value As Nullable(Of Integer))
                _noOfGuests = value
            End Set
        End Property

        Public Property Table() As String

            Get
                Return _table
            End Get
            Set(ByVal value As String)
                _table = value
            End Set
        End Property

        Public Property TableTime() As String

            Get
                Return _tableTime
            End Get
            Set(ByVal value As String)
                _tableTime = value
            End Set
        End Property

        Public Property Token() As String

            Get
                Return _token
            End Get
            Set(ByVal value As String)
                _token = value
            End Set
        End Property

        ''' <summary>
        ''' Reading TokenSource.Value when no source was set throws InvalidOperationException, so
        ''' code that consumes this property should test HasValue first.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property TokenSource() As Nullable(Of AuthorisationProviderType)

            Get
                Return _tokenSource
            End Get
            Set(ByVal value As Nullable(Of AuthorisationProviderType))
                _tokenSource = value
            End Set
        End Property

        Public Property Notes() As String

            Get
                Return _notes
            End Get
            Set(ByVal value As String)
                _notes = value
            End Set
        End Property
        ''' <summary>
        ''' Free text with no list of allowed pay types enforced here; any string, including empty,
        ''' is accepted.
        ''' </summary>
        Public Property DepositPayType() As String

            Get
                Return _depositPayType
            End Get
            Set(ByVal value As String)
                _depositPayType = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal keeps the exact digits assigned: 12.50 stays 12.50 rather than becoming a binary
        ''' fraction. XmlSerializer writes decimals with an invariant-culture point, so the text
        ''' does not depend on the server's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property DepositAmount() As Nullable(Of Decimal)

            Get
                Return _depositAmount
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _depositAmount = value
            End Set
        End Property
        Public Property DepositComments() As String

            Get
                Return _depositComments
            End Get
            Set(ByVal value As String)
                _depositComments = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>
    ''' Wraps a single array so it can travel as one response object. XmlSerializer writes the array
    ''' as a FunctionLayouts element with one child per entry, and omits the element entirely when
    ''' the property is Nothing.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class FunctionLayoutsWebResponse
        ''' <summary>
        ''' An auto-implemented property. The getter returns the stored array reference, not a copy,
        ''' so changes to entries made through any holder of the array are seen here too.
        ''' </summary>
        Public Property FunctionLayouts As FunctionRoomLayoutsForFunRoomDTO()

    End Class
    ''' <summary>
    ''' Holds one cancellation record. Its room pick, cancel time and type, arrival and departure
    ''' dates and both revenue estimates are Nullable and written as nil elements when absent.
    ''' CancelID is a plain Integer and is always written, as 0 if never set.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationCancellationSummary
        ''' <summary>
        ''' GroupId, SourceSiteId and BookRef are strings here and on ReservationRoomSummary and
        ''' ReservationSummaryProductItem, so they copy across directly. RoomPickId does not: it is
        ''' Nullable here but plain Integer on those two classes.
        ''' </summary>
        Private _GroupId As String
        Private _SourceSiteId As String
        Private _BookRef As String
        Private _RoomPickId As Nullable(Of Integer)
        Private _CancelRef As String
        Private _CancelOperator As String
        ''' <summary>
        ''' The DateTime is stored with its Kind unchanged. Nothing here converts it to UTC or local
        ''' time, so what the timestamp means depends on the code that sets it.
        ''' </summary>
        Private _CancelTimeStamp As Nullable(Of DateTime)
        ''' <summary>
        ''' A bare number with no enumeration attached. This class gives no meaning to any
        ''' particular value and accepts any Integer or Nothing.
        ''' </summary>
        Private _CancelType As Nullable(Of Integer)
        ''' <summary>
        ''' No check keeps ArrivalDate before DepartureDate; either order is stored and serialized
        ''' as assigned, and either may be Nothing on its own.
        ''' </summary>
        Private _ArrivalDate As Nullable(Of DateTime)
        Private _DepartureDate As Nullable(Of DateTime)
        Private _ProfileRef As String
        Private _CancelReasonCode As String
        Private _CancelReason As String
        Private _Surname As String
        Private _SourceCode As String
        Private _CreatedOperator As String
        ''' <summary>
        ''' The two revenue figures are independent. Neither is computed from the other, so a gross
        ''' of 100 with a nett of Nothing is kept exactly as given.
        ''' </summary>
        Private _EstimatedRevenue As Nullable(Of Decimal)
        Private _EstimatedRevenueNett As Nullable(Of Decimal)
        ''' <summary>
        ''' This is the only value-type field in this class without Nullable. A missing CancelID
        ''' element on reading leaves 0, which cannot be told apart from a real ID of 0.
        ''' </summary>
        Private _CancelID As Integer

        Public Property GroupId As String
            Get
                Return _GroupId
            End Get
            Set(value As String)
                _GroupId = value
            End Set
        End Property

        Public Property SourceSiteId As String
            Get
                Return _SourceSiteId
            End Get
            Set(value As String)
                _SourceSiteId = value
            End Set
        End Property

        Public Property BookRef As String
            Get
                Return _BookRef
            End Get
            Set(value As String)
                _BookRef = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property RoomPickId As Nullable(Of Integer)
            Get
                Return _RoomPickId
            End Get
            Set(value As Nullable(Of Integer))
                _RoomPickId = value
            End Set
        End Property

        Public Property CancelRef As String
            Get
                Return _CancelRef
            End Get
            Set(value As String)
                _CancelRef = value
            End Set
        End Property

        Public Property CancelOperator As String
            Get
                Return _CancelOperator
            End Get
            Set(value As String)
                _CancelOperator = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing timestamp is written as a nil CancelTimeStamp element rather than omitted, so
        ''' the element is always present in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property CancelTimeStamp As Nullable(Of DateTime)
            Get
                Return _CancelTimeStamp
            End Get
            Set(value As Nullable(Of DateTime))
                _CancelTimeStamp = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property CancelType As Nullable(Of Integer)
            Get
                Return _CancelType
            End Get
            Set(value As Nullable(Of Integer))
                _CancelType = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property ArrivalDate As Nullable(Of DateTime)
            Get
                Return _ArrivalDate
            End Get
            Set(value As Nullable(Of DateTime))
                _ArrivalDate = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property DepartureDate As Nullable(Of DateTime)
            Get
                Return _DepartureDate
            End Get
            Set(value As Nullable(Of DateTime))
                _DepartureDate = value
            End Set
        End Property

        Public Property ProfileRef As String
            Get
                Return _ProfileRef
            End Get
            Set(value As String)
                _ProfileRef = value
            End Set
        End Property

        Public Property CancelReasonCode As String
            Get
                Return _CancelReasonCode
            End Get
            Set(value As String)
                _CancelReasonCode = value
            End Set
        End Property

        Public Property CancelReason As String
            Get
                Return _CancelReason
            End Get
            Set(value As String)
                _CancelReason = value
            End Set
        End Property

        Public Property Surname As String
            Get
                Return _Surname
            End Get
            Set(value As String)
                _Surname = value
            End Set
        End Property

        Public Property SourceCode As String
            Get
                Return _SourceCode
            End Get
            Set(value As String)
                _SourceCode = value
            End Set
        End Property

        Public Property CreatedOperator As String
            Get
                Return _CreatedOperator
            End Get
            Set(value As String)
                _CreatedOperator = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property EstimatedRevenue As Nullable(Of Decimal)
            Get
                Return _EstimatedRevenue
            End Get
            Set(value As Nullable(Of Decimal))
                _EstimatedRevenue = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElement(IsNullable:=True)> _
        Public Property EstimatedRevenueNett As Nullable(Of Decimal)
            Get
                Return _EstimatedRevenueNett
            End Get
            Set(value As Nullable(Of Decimal))
                _EstimatedRevenueNett = value
            End Set
        End Property

        ''' <summary>
        ''' A plain Integer property, so it is always present in the XML even when never assigned.
        ''' </summary>
        Public Property CancelID As Integer
            Get
                Return _CancelID
            End Get
            Set(value As Integer)
                _CancelID = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds one reservation room as a flat record: stay dates and occupancy, the booker and up to
    ''' four named guests, charges and deposits, audit stamps, notes, GDS and CRS tags, and three
    ''' nested collections. Unlike ReservationCancellationSummary, its dates, counts and amounts are
    ''' plain value types. Every one of them is always written, and a missing element on reading
    ''' leaves 0, False or DateTime.MinValue rather than Nothing.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationRoomSummary
        Private _GroupId As String
        Private _SourceSiteId As String
        Private _BookRef As String
        ''' <summary>
        ''' A plain Integer, so every summary carries a room pick value; an instance that was never
        ''' assigned one holds 0.
        ''' </summary>
        Private _RoomPickId As Integer
        Private _GDSTag As String
        Private _CRSTag1 As String
        Private _CRSTag2 As String
        Private _CRSRoomTag As String
        Private _GroupRef As String
        Private _PORef As String
        Private _GDSSystem As String
        Private _GDSChannel As String
        ''' <summary>
        ''' A numeric status with no enumeration attached; the class assigns no meaning to
        ''' particular values.
        ''' </summary>
        Private _BookingStatus As Integer
        ''' <summary>
        ''' An unset DateArrive or DateDepart is DateTime.MinValue, and XmlSerializer still writes
        ''' it out. Nothing here checks the order of the two dates.
        ''' </summary>
        Private _DateArrive As DateTime
        Private _DateDepart As DateTime
        ''' <summary>
        ''' Adults, Children and Infants are stored separately and never summed, and EstPAX is its
        ''' own field. For example, 2 adults and 1 child with EstPAX left unset give three occupants
        ''' but an EstPAX of 0.
        ''' </summary>
        Private _Adults As Integer
        Private _Children As Integer
        Private _Infants As Integer
        Private _RoomTypeCode As String
        Private _PackageCode As String
        Private _CompanyRef As String
        Private _Notes As String
        Private _BookerTitle As String
        Private _BookerSurname As String
        Private _BookerForename As String
        Private _BookerProfileRef As String
        ''' <summary>
        ''' The primary guest and guests 2, 3 and 4 each get the same six fields: title, forename,
        ''' surname, profile ref, package code and loyalty id. That fixes a maximum of four named
        ''' guests per room summary. Another guest would need six more properties in the same
        ''' pattern, since no collection holds guests.
        ''' </summary>
        Private _PrimaryGuestTitle As String
        Private _PrimaryGuestSurname As String
        Private _PrimaryGuestForename As String
        Private _PrimaryGuestProfileRef As String
        Private _PrimaryGuestPackageCode As String
        Private _PrimaryGuestAcrueLoyaltyId As String
        ''' <summary>
        ''' CreatedTimestamp and EditTimestamp are stored with no time-zone handling.
        ''' EditTimestampUTC is a separate field, and nothing keeps it in step with EditTimestamp,
        ''' so the filling code has to set both.
        ''' </summary>
        Private _CreatedTimestamp As DateTime
        Private _CreatedOperator As String
        Private _EditTimestamp As DateTime
        Private _EditOperator As String
        Private _MarketSegment As String
        Private _MediaSourceCode As String
        ''' <summary>
        ''' ETA is a full DateTime, not a time of day, so a value with only a time in mind still
        ''' carries a date part.
        ''' </summary>
        Private _ETA As DateTime
        ''' <summary>
        ''' Deposit paid and deposit due are independent and no balance is computed. With DepositDue
        ''' 100 and DepositPaid 40, a caller wanting the 60 outstanding must subtract it itself.
        ''' </summary>
        Private _DepositPaid As Decimal
        Private _DepositDue As Decimal
        Private _RoomId As String
        ''' <summary>
        ''' First-night and total charges come as gross and nett pairs. None is computed from
        ''' StayDetails or Products, so ChargeTotalGross need not equal the sum of the TotalGross
        ''' values on the stay-detail entries.
        ''' </summary>
        Private _Charge1stNightGross As Decimal
        Private _Charge1stNightNett As Decimal
        Private _ChargeTotalGross As Decimal
        Private _ChargeTotalNett As Decimal
        ''' <summary>
        ''' A numeric mode with no enumeration attached; any Integer is accepted and 0 is the unset
        ''' value.
        ''' </summary>
        Private _InterfacePostingMode As Integer
        Private _GuestTitle2 As String
        Private _GuestForename2 As String
        Private _GuestSurname2 As String
        Private _GuestProfileRef2 As String
        Private _GuestPackageCode2 As String
        Private _GuestAcrueLoyaltyId2 As String
        Private _GuestTitle3 As String
        Private _GuestForename3 As String
        Private _GuestSurname3 As String
        Private _GuestProfileRef3 As String
        Private _GuestPackageCode3 As String
        Private _GuestAcrueLoyaltyId3 As String
        Private _GuestTitle4 As String
        Private _GuestForename4 As String
        Private _GuestSurname4 As String
        Private _GuestProfileRef4 As String
        Private _GuestPackageCode4 As String
        Private _GuestAcrueLoyaltyId4 As String
        Private _ReservationCompany As String
        Private _ReservationSource As String
        Private _ReservationAgent As String
        ''' <summary>
        ''' Array fields are stored by reference, and the getter returns the same array. A Nothing
        ''' array is left out of the XML, while an empty array is written as an empty element. A
        ''' receiver can therefore tell "no list" from "empty list".
        ''' </summary>
        Private _AttributeValues As SyncAttributes()
        Private _PaymentData As String
        Private _AgentCommissionRule As String
        Private _SourceCommissionRule As String
        Private _PromotionalCode As String
        ''' <summary>
        ''' Product lines carry their own BookRef and RoomPickId. Nothing checks that they match
        ''' this summary's keys, so mismatched lines are kept as given.
        ''' </summary>
        Private _Products As ReservationSummaryProductItem()
        ''' <summary>
        ''' The setter stores any DateTime unchanged, whatever its Kind, and the serialized text
        ''' reflects that Kind.
        ''' </summary>
        Private _EditTimestampUTC As DateTime
        Private _EstPAX As Integer
        ''' <summary>
        ''' StayDetails is a single wrapper object rather than an array, so the XML nests one level
        ''' deeper: a StayDetails element holding an Items element holding the individual entries.
        ''' Setting it to Nothing omits the whole block.
        ''' </summary>
        Private _StayDetails As ReservationStayDetailsItems
        Private _GLCRSRef As String
        Private _GLCRSSegment As Integer
        ''' <summary>
        ''' Private, custom, external and general notes are kept as separate strings; the class
        ''' neither merges them nor limits their length.
        ''' </summary>
        Private _PrivateNotes As String
        Private _CustomNotes1 As String
        Private _CustomNotes2 As String
        Private _CustomNotes3 As String
        Private _ExternalNotes As String
        Private _PORefIndividual As String
        Private _GARef As String
        ''' <summary>
        ''' A Boolean defaults to False and is always written, so an absent element on reading looks
        ''' the same as an explicit False.
        ''' </summary>
        Private _PreCheckIn As Boolean
        ''' <summary>
        ''' The channel id and its description are independent fields; nothing looks one up from the
        ''' other or checks that they agree.
        ''' </summary>
        Private _DistributionChannelId As Integer
        Private _DistributionChannelDescription As String

        Public Property GroupId As String
            Get
                Return _GroupId
            End Get
            Set(value As String)
                _GroupId = value
            End Set
        End Property

        Public Property SourceSiteId As String
            Get
                Return _SourceSiteId
            End Get
            Set(value As String)
                _SourceSiteId = value
            End Set
        End Property

        Public Property BookRef As String
            Get
                Return _BookRef
            End Get
            Set(value As String)
                _BookRef = value
            End Set
        End Property

        Public Property RoomPickId As Integer
            Get
                Return _RoomPickId
            End Get
            Set(value As Integer)
                _RoomPickId = value
            End Set
        End Property

        Public Property GDSTag As String
            Get
                Return _GDSTag
            End Get
            Set(value As String)
                _GDSTag = value
            End Set
        End Property

        Public Property CRSTag1 As String
            Get
                Return _CRSTag1
            End Get
            Set(value As String)
                _CRSTag1 = value
            End Set
        End Property

        Public Property CRSTag2 As String
            Get
                Return _CRSTag2
            End Get
            Set(value As String)
                _CRSTag2 = value
            End Set
        End Property

        Public Property CRSRoomTag As String
            Get
                Return _CRSRoomTag
            End Get
            Set(value As String)
                _CRSRoomTag = value
            End Set
        End Property

        Public Property GroupRef As String
            Get
                Return _GroupRef
            End Get
            Set(value As String)
                _GroupRef = value
            End Set
        End Property

        Public Property PORef As String
            Get
                Return _PORef
            End Get
            Set(value As String)
                _PORef = value
            End Set
        End Property

        Public Property GDSSystem As String
            Get
                Return _GDSSystem
            End Get
            Set(value As String)
                _GDSSystem = value
            End Set
        End Property

        Public Property GDSChannel As String
            Get
                Return _GDSChannel
            End Get
            Set(value As String)
                _GDSChannel = value
            End Set
        End Property

        Public Property BookingStatus As Integer
            Get
                Return _BookingStatus
            End Get
            Set(value As Integer)
                _BookingStatus = value
            End Set
        End Property

        Public Property DateArrive As DateTime
            Get
                Return _DateArrive
            End Get
            Set(value As DateTime)
                _DateArrive = value
            End Set
        End Property

        Public Property DateDepart As DateTime
            Get
                Return _DateDepart
            End Get
            Set(value As DateTime)
                _DateDepart = value
            End Set
        End Property

        Public Property Adults As Integer
            Get
                Return _Adults
            End Get
            Set(value As Integer)
                _Adults = value
            End Set
        End Property

        Public Property Children As Integer
            Get
                Return _Children
            End Get
            Set(value As Integer)
                _Children = value
            End Set
        End Property

        Public Property Infants As Integer
            Get
                Return _Infants
            End Get
            Set(value As Integer)
                _Infants = value
            End Set
        End Property

        Public Property RoomTypeCode As String
            Get
                Return _RoomTypeCode
            End Get
            Set(value As String)
                _RoomTypeCode = value
            End Set
        End Property

        Public Property PackageCode As String
            Get
                Return _PackageCode
            End Get
            Set(value As String)
                _PackageCode = value
            End Set
        End Property

        Public Property CompanyRef As String
            Get
                Return _CompanyRef
            End Get
            Set(value As String)
                _CompanyRef = value
            End Set
        End Property

        Public Property Notes As String
            Get
                Return _Notes
            End Get
            Set(value As String)
                _Notes = value
            End Set
        End Property

        Public Property BookerTitle As String
            Get
                Return _BookerTitle
            End Get
            Set(value As String)
                _BookerTitle = value
            End Set
        End Property

        Public Property BookerSurname As String
            Get
                Return _BookerSurname
            End Get
            Set(value As String)
                _BookerSurname = value
            End Set
        End Property

        Public Property BookerForename As String
            Get
                Return _BookerForename
            End Get
            Set(value As String)
                _BookerForename = value
            End Set
        End Property

        Public Property BookerProfileRef As String
            Get
                Return _BookerProfileRef
            End Get
            Set(value As String)
                _BookerProfileRef = value
            End Set
        End Property

        Public Property PrimaryGuestTitle As String
            Get
                Return _PrimaryGuestTitle
            End Get
            Set(value As String)
                _PrimaryGuestTitle = value
            End Set
        End Property

        Public Property PrimaryGuestSurname As String
            Get
                Return _PrimaryGuestSurname
            End Get
            Set(value As String)
                _PrimaryGuestSurname = value
            End Set
        End Property

        Public Property PrimaryGuestForename As String
            Get
                Return _PrimaryGuestForename
            End Get
            Set(value As String)
                _PrimaryGuestForename = value
            End Set
        End Property

        Public Property PrimaryGuestProfileRef As String
            Get
                Return _PrimaryGuestProfileRef
            End Get
            Set(value As String)
                _PrimaryGuestProfileRef = value
            End Set
        End Property

        Public Property PrimaryGuestPackageCode As String
            Get
                Return _PrimaryGuestPackageCode
            End Get
            Set(value As String)
                _PrimaryGuestPackageCode = value
            End Set
        End Property

        Public Property PrimaryGuestAcrueLoyaltyId As String
            Get
                Return _PrimaryGuestAcrueLoyaltyId
            End Get
            Set(value As String)
                _PrimaryGuestAcrueLoyaltyId = value
            End Set
        End Property

        Public Property CreatedTimestamp As DateTime
            Get
                Return _CreatedTimestamp
            End Get
            Set(value As DateTime)
                _CreatedTimestamp = value
            End Set
        End Property

        Public Property CreatedOperator As String
            Get
                Return _CreatedOperator
            End Get
            Set(value As String)
                _CreatedOperator = value
            End Set
        End Property

        Public Property EditTimestamp As DateTime
            Get
                Return _EditTimestamp
            End Get
            Set(value As DateTime)
                _EditTimestamp = value
            End Set
        End Property

        Public Property EditOperator As String
            Get
                Return _EditOperator
            End Get
            Set(value As String)
                _EditOperator = value
            End Set
        End Property

        Public Property MarketSegment As String
            Get
                Return _MarketSegment
            End Get
            Set(value As String)
                _MarketSegment = value
            End Set
        End Property

        Public Property MediaSourceCode As String
            Get
                Return _MediaSourceCode
            End Get
            Set(value As String)
                _MediaSourceCode = value
            End Set
        End Property

        Public Property ETA As DateTime
            Get
                Return _ETA
            End Get
            Set(value As DateTime)
                _ETA = value
            End Set
        End Property

        Public Property DepositPaid As Decimal
            Get
                Return _DepositPaid
            End Get
            Set(value As Decimal)
                _DepositPaid = value
            End Set
        End Property

        Public Property DepositDue As Decimal
            Get
                Return _DepositDue
            End Get
            Set(value As Decimal)
                _DepositDue = value
            End Set
        End Property

        Public Property RoomId As String
            Get
                Return _RoomId
            End Get
            Set(value As String)
                _RoomId = value
            End Set
        End Property

        Public Property Charge1stNightGross As Decimal
            Get
                Return _Charge1stNightGross
            End Get
            Set(value As Decimal)
                _Charge1stNightGross = value
            End Set
        End Property

        Public Property Charge1stNightNett As Decimal
            Get
                Return _Charge1stNightNett
            End Get
            Set(value As Decimal)
                _Charge1stNightNett = value
            End Set
        End Property

        Public Property ChargeTotalGross As Decimal
            Get
                Return _ChargeTotalGross
            End Get
            Set(value As Decimal)
                _ChargeTotalGross = value
            End Set
        End Property

        Public Property ChargeTotalNett As Decimal
            Get
                Return _ChargeTotalNett
            End Get
            Set(value As Decimal)
                _ChargeTotalNett = value
            End Set
        End Property

        Public Property InterfacePostingMode As Integer
            Get
                Return _InterfacePostingMode
            End Get
            Set(value As Integer)
                _InterfacePostingMode = value
            End Set
        End Property

        Public Property GuestTitle2 As String
            Get
                Return _GuestTitle2
            End Get
            Set(value As String)
                _GuestTitle2 = value
            End Set
        End Property

        Public Property GuestForename2 As String
            Get
                Return _GuestForename2
            End Get
            Set(value As String)
                _GuestForename2 = value
            End Set
        End Property

        Public Property GuestSurname2 As String
            Get
                Return _GuestSurname2
            End Get
            Set(value As String)
                _GuestSurname2 = value
            End Set
        End Property

        Public Property GuestProfileRef2 As String
            Get
                Return _GuestProfileRef2
            End Get
            Set(value As String)
                _GuestProfileRef2 = value
            End Set
        End Property

        Public Property GuestPackageCode2 As String
            Get
                Return _GuestPackageCode2
            End Get
            Set(value As String)
                _GuestPackageCode2 = value
            End Set
        End Property

        Public Property GuestAcrueLoyaltyId2 As String
            Get
                Return _GuestAcrueLoyaltyId2
            End Get
            Set(value As String)
                _GuestAcrueLoyaltyId2 = value
            End Set
        End Property

        Public Property GuestTitle3 As String
            Get
                Return _GuestTitle3
            End Get
            Set(value As String)
                _GuestTitle3 = value
            End Set
        End Property

        Public Property GuestForename3 As String
            Get
                Return _GuestForename3
            End Get
            Set(value As String)
                _GuestForename3 = value
            End Set
        End Property

        Public Property GuestSurname3 As String
            Get
                Return _GuestSurname3
            End Get
            Set(value As String)
                _GuestSurname3 = value
            End Set
        End Property

        Public Property GuestProfileRef3 As String
            Get
                Return _GuestProfileRef3
            End Get
            Set(value As String)
                _GuestProfileRef3 = value
            End Set
        End Property

        Public Property GuestPackageCode3 As String
            Get
                Return _GuestPackageCode3
            End Get
            Set(value As String)
                _GuestPackageCode3 = value
            End Set
        End Property

        Public Property GuestAcrueLoyaltyId3 As String
            Get
                Return _GuestAcrueLoyaltyId3
            End Get
            Set(value As String)
                _GuestAcrueLoyaltyId3 = value
            End Set
        End Property

        Public Property GuestTitle4 As String
            Get
                Return _GuestTitle4
            End Get
            Set(value As String)
                _GuestTitle4 = value
            End Set
        End Property

        Public Property GuestForename4 As String
            Get
                Return _GuestForename4
            End Get
            Set(value As String)
                _GuestForename4 = value
            End Set
        End Property

        Public Property GuestSurname4 As String
            Get
                Return _GuestSurname4
            End Get
            Set(value As String)
                _GuestSurname4 = value
            End Set
        End Property

        Public Property GuestProfileRef4 As String
            Get
                Return _GuestProfileRef4
            End Get
            Set(value As String)
                _GuestProfileRef4 = value
            End Set
        End Property

        Public Property GuestPackageCode4 As String
            Get
                Return _GuestPackageCode4
            End Get
            Set(value As String)
                _GuestPackageCode4 = value
            End Set
        End Property

        Public Property GuestAcrueLoyaltyId4 As String
            Get
                Return _GuestAcrueLoyaltyId4
            End Get
            Set(value As String)
                _GuestAcrueLoyaltyId4 = value
            End Set
        End Property

        Public Property ReservationCompany As String
            Get
                Return _ReservationCompany
            End Get
            Set(value As String)
                _ReservationCompany = value
            End Set
        End Property

        Public Property ReservationSource As String
            Get
                Return _ReservationSource
            End Get
            Set(value As String)
                _ReservationSource = value
            End Set
        End Property

        Public Property ReservationAgent As String
            Get
                Return _ReservationAgent
            End Get
            Set(value As String)
                _ReservationAgent = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array itself, so editing an element through the returned reference
        ''' alters this summary without any setter call.
        ''' </summary>
        Public Property AttributeValues As SyncAttributes()
            Get
                Return _AttributeValues
            End Get
            Set(value As SyncAttributes())
                _AttributeValues = value
            End Set
        End Property

        Public Property PaymentData As String
            Get
                Return _PaymentData
            End Get
            Set(value As String)
                _PaymentData = value
            End Set
        End Property

        Public Property AgentCommissionRule As String
            Get
                Return _AgentCommissionRule
            End Get
            Set(value As String)
                _AgentCommissionRule = value
            End Set
        End Property

        Public Property SourceCommissionRule As String
            Get
                Return _SourceCommissionRule
            End Get
            Set(value As String)
                _SourceCommissionRule = value
            End Set
        End Property

        Public Property PromotionalCode As String
            Get
                Return _PromotionalCode
            End Get
            Set(value As String)
                _PromotionalCode = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing value omits the products block entirely. An array of length 0 writes an empty
        ''' Products element.
        ''' </summary>
        Public Property Products As ReservationSummaryProductItem()
            Get
                Return _Products
            End Get
            Set(value As ReservationSummaryProductItem())
                _Products = value
            End Set
        End Property

        Public Property EditTimestampUTC As DateTime
            Get
                Return _EditTimestampUTC
            End Get
            Set(value As DateTime)
                _EditTimestampUTC = value
            End Set
        End Property

        Public Property EstPAX As Integer
            Get
                Return _EstPAX
            End Get
            Set(value As Integer)
                _EstPAX = value
            End Set
        End Property

        ''' <summary>
        ''' Replacing StayDetails swaps the whole wrapper. Changing the Items array inside it
        ''' instead affects every holder of the same wrapper.
        ''' </summary>
        Public Property StayDetails As ReservationStayDetailsItems
            Get
                Return _StayDetails
            End Get
            Set(value As ReservationStayDetailsItems)
                _StayDetails = value
            End Set
        End Property

        Public Property GLCRSRef As String
            Get
                Return _GLCRSRef
            End Get
            Set(value As String)
                _GLCRSRef = value
            End Set
        End Property

        Public Property GLCRSSegment As Integer
            Get
                Return _GLCRSSegment
            End Get
            Set(value As Integer)
                _GLCRSSegment = value
            End Set
        End Property

        Public Property PrivateNotes As String
            Get
                Return _PrivateNotes
            End Get
            Set(value As String)
                _PrivateNotes = value
            End Set
        End Property

        Public Property CustomNotes1 As String
            Get
                Return _CustomNotes1
            End Get
            Set(value As String)
                _CustomNotes1 = value
            End Set
        End Property

        Public Property CustomNotes2 As String
            Get
                Return _CustomNotes2
            End Get
            Set(value As String)
                _CustomNotes2 = value
            End Set
        End Property

        Public Property CustomNotes3 As String
            Get
                Return _CustomNotes3
            End Get
            Set(value As String)
                _CustomNotes3 = value
            End Set
        End Property

        Public Property ExternalNotes As String
            Get
                Return _ExternalNotes
            End Get
            Set(value As String)
                _ExternalNotes = value
            End Set
        End Property

        Public Property PORefIndividual As String
            Get
                Return _PORefIndividual
            End Get
            Set(value As String)
                _PORefIndividual = value
            End Set
        End Property

        Public Property GARef As String
            Get
                Return _GARef
            End Get
            Set(value As String)
                _GARef = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts True or False with no link to BookingStatus or the stay dates.
        ''' </summary>
        Public Property PreCheckIn As Boolean
            Get
                Return _PreCheckIn
            End Get
            Set(value As Boolean)
                _PreCheckIn = value
            End Set
        End Property

        Public Property DistributionChannelId As Integer
            Get
                Return _DistributionChannelId
            End Get
            Set(value As Integer)
                _DistributionChannelId = value
            End Set
        End Property

        Public Property DistributionChannelDescription As String
            Get
                Return _DistributionChannelDescription
            End Get
            Set(value As String)
                _DistributionChannelDescription = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' One product line attached to a reservation room. It carries its own copy of the reservation
    ''' keys, a date, a product code, a quantity, unit and total prices in nett and gross, an entry
    ''' type and an operator code. Every field is a plain value or string, so numbers and dates are
    ''' always written.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationSummaryProductItem
        Private _GroupId As String
        Private _SourceSiteId As String
        ''' <summary>
        ''' TransId is a plain Integer, so an unset line holds 0. No code here makes ids unique
        ''' across the lines of one summary.
        ''' </summary>
        Private _TransId As Integer
        Private _BookRef As String
        Private _RoomPickId As Integer
        Private _FolioId As Integer
        ''' <summary>
        ''' Each line carries a single date, so a product charged on several days is expressed as
        ''' several lines.
        ''' </summary>
        Private _ForDate As DateTime
        Private _ProductCode As String
        ''' <summary>
        ''' Quantity is a Double while the prices are Decimal, so multiplying them needs an explicit
        ''' conversion. Fractional quantities such as 0.5 are accepted.
        ''' </summary>
        Private _Quantity As Double
        Private _NettPerUnit As Decimal
        ''' <summary>
        ''' Totals are stored, not computed. With Quantity 2 and NettPerUnit 10, NettTotal holds
        ''' whatever was assigned, or 0 if never set, rather than 20.
        ''' </summary>
        Private _NettTotal As Decimal
        Private _GrossPerUnit As Decimal
        Private _GrossTotal As Decimal
        ''' <summary>
        ''' A numeric entry type with no enumeration attached; the class gives no meaning to any
        ''' value.
        ''' </summary>
        Private _EntryType As Integer
        Private _OperatorCode As String

        Public Property GroupId As String
            Get
                Return _GroupId
            End Get
            Set(value As String)
                _GroupId = value
            End Set
        End Property

        Public Property SourceSiteId As String
            Get
                Return _SourceSiteId
            End Get
            Set(value As String)
                _SourceSiteId = value
            End Set
        End Property

        Public Property TransId As Integer
            Get
                Return _TransId
            End Get
            Set(value As Integer)
                _TransId = value
            End Set
        End Property

        Public Property BookRef As String
            Get
                Return _BookRef
            End Get
            Set(value As String)
                _BookRef = value
            End Set
        End Property

        Public Property RoomPickId As Integer
            Get
                Return _RoomPickId
            End Get
            Set(value As Integer)
                _RoomPickId = value
            End Set
        End Property

        Public Property FolioId As Integer
            Get
                Return _FolioId
            End Get
            Set(value As Integer)
                _FolioId = value
            End Set
        End Property

        Public Property ForDate As DateTime
            Get
                Return _ForDate
            End Get
            Set(value As DateTime)
                _ForDate = value
            End Set
        End Property

        Public Property ProductCode As String
            Get
                Return _ProductCode
            End Get
            Set(value As String)
                _ProductCode = value
            End Set
        End Property

        Public Property Quantity As Double
            Get
                Return _Quantity
            End Get
            Set(value As Double)
                _Quantity = value
            End Set
        End Property

        Public Property NettPerUnit As Decimal
            Get
                Return _NettPerUnit
            End Get
            Set(value As Decimal)
                _NettPerUnit = value
            End Set
        End Property

        Public Property NettTotal As Decimal
            Get
                Return _NettTotal
            End Get
            Set(value As Decimal)
                _NettTotal = value
            End Set
        End Property

        Public Property GrossPerUnit As Decimal
            Get
                Return _GrossPerUnit
            End Get
            Set(value As Decimal)
                _GrossPerUnit = value
            End Set
        End Property

        Public Property GrossTotal As Decimal
            Get
                Return _GrossTotal
            End Get
            Set(value As Decimal)
                _GrossTotal = value
            End Set
        End Property

        Public Property EntryType As Integer
            Get
                Return _EntryType
            End Get
            Set(value As Integer)
                _EntryType = value
            End Set
        End Property

        Public Property OperatorCode As String
            Get
                Return _OperatorCode
            End Get
            Set(value As String)
                _OperatorCode = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Wraps the Items array, which adds an extra element level in the XML. An instance whose Items
    ''' is Nothing serializes as an empty element, which differs from the wrapper itself being
    ''' Nothing.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationStayDetailsItems
        ''' <summary>
        ''' An auto-implemented array property. The same reference rules as the other arrays apply:
        ''' no copy is made on get or set.
        ''' </summary>
        Public Property Items() As ReservationStayDetailsItem()
    End Class
    ''' <summary>
    ''' One stay-detail entry for a reservation room: a date range with its night count, occupancy,
    ''' rate plan and promotion codes, rate override details, first-night and total charges in nett
    ''' and gross, and the room and room type. All members are plain values or strings with no
    ''' checks.
    ''' </summary>
    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0")> _
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.ComponentModel.DesignerCategory("code")> _
    <System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class ReservationStayDetailsItem
        Private _BookRef As String
        Private _RoomPickId As Integer
        ''' <summary>
        ''' ChangeId is a plain Integer; this class does not order or deduplicate entries by it.
        ''' </summary>
        Private _ChangeId As Integer
        Private _RatePlanCode As String
        Private _PromoCode As String
        ''' <summary>
        ''' Nights is stored separately from FromDate and ToDate and never checked against them.
        ''' Dates three days apart with Nights set to 2 are kept as given.
        ''' </summary>
        Private _FromDate As DateTime
        Private _ToDate As DateTime
        Private _Nights As Integer
        Private _Adults As Integer
        Private _Children As Integer
        Private _Infants As Integer
        ''' <summary>
        ''' The override mode is a bare number, and its reason is free text. Nothing requires a
        ''' reason when a mode is set, or clears the reason when the mode is 0.
        ''' </summary>
        Private _RateOverrideMode As Integer
        Private _RateOverrideReason As String
        ''' <summary>
        ''' First-night and total charges are not derived from each other or from Nights. A
        ''' first-night nett of 80 over 3 nights does not force a TotalNett of 240.
        ''' </summary>
        Private _FirstNightNett As Decimal
        Private _FirstNightGross As Decimal
        Private _TotalNett As Decimal
        Private _TotalGross As Decimal
        Private _MarketSourceCode As String
        Private _RoomId As String
        ''' <summary>
        ''' The room type is repeated per entry, so it can differ from
        ''' ReservationRoomSummary.RoomTypeCode. Nothing here keeps the two the same.
        ''' </summary>
        Private _RoomTypeCode As String

        Public Property BookRef As String
            Get
                Return _BookRef
            End Get
            Set(value As String)
                _BookRef = value
            End Set
        End Property

        Public Property RoomPickId As Integer
            Get
                Return _RoomPickId
            End Get
            Set(value As Integer)
                _RoomPickId = value
            End Set
        End Property

        Public Property ChangeId As Integer
            Get
                Return _ChangeId
            End Get
            Set(value As Integer)
                _ChangeId = value
            End Set
        End Property

        Public Property RatePlanCode As String
            Get
                Return _RatePlanCode
            End Get
            Set(value As String)
                _RatePlanCode = value
            End Set
        End Property

        Public Property PromoCode As String
            Get
                Return _PromoCode
            End Get
            Set(value As String)
                _PromoCode = value
            End Set
        End Property

        Public Property FromDate As DateTime
            Get
                Return _FromDate
            End Get
            Set(value As DateTime)
                _FromDate = value
            End Set
        End Property

        Public Property ToDate As DateTime
            Get
                Return _ToDate
            End Get
            Set(value As DateTime)
                _ToDate = value
            End Set
        End Property

        Public Property Nights As Integer
            Get
                Return _Nights
            End Get
            Set(value As Integer)
                _Nights = value
            End Set
        End Property

        Public Property Adults As Integer
            Get
                Return _Adults
            End Get
            Set(value As Integer)
                _Adults = value
            End Set
        End Property

        Public Property Children As Integer
            Get
                Return _Children
            End Get
            Set(value As Integer)
                _Children = value
            End Set
        End Property

        Public Property Infants As Integer
            Get
                Return _Infants
            End Get
            Set(value As Integer)
                _Infants = value
            End Set
        End Property

        Public Property RateOverrideMode As Integer
            Get
                Return _RateOverrideMode
            End Get
            Set(value As Integer)
                _RateOverrideMode = value
            End Set
        End Property

        Public Property RateOverrideReason As String
            Get
                Return _RateOverrideReason
            End Get
            Set(value As String)
                _RateOverrideReason = value
            End Set
        End Property

        Public Property FirstNightNett As Decimal
            Get
                Return _FirstNightNett
            End Get
            Set(value As Decimal)
                _FirstNightNett = value
            End Set
        End Property

        Public Property FirstNightGross As Decimal
            Get
                Return _FirstNightGross
            End Get
            Set(value As Decimal)
                _FirstNightGross = value
            End Set
        End Property

        Public Property TotalNett As Decimal
            Get
                Return _TotalNett
            End Get
            Set(value As Decimal)
                _TotalNett = value
            End Set
        End Property

        Public Property TotalGross As Decimal
            Get
                Return _TotalGross
            End Get
            Set(value As Decimal)
                _TotalGross = value
            End Set
        End Property

        Public Property MarketSourceCode As String
            Get
                Return _MarketSourceCode
            End Get
            Set(value As String)
                _MarketSourceCode = value
            End Set
        End Property

        Public Property RoomId As String
            Get
                Return _RoomId
            End Get
            Set(value As String)
                _RoomId = value
            End Set
        End Property

        Public Property RoomTypeCode As String
            Get
                Return _RoomTypeCode
            End Get
            Set(value As String)
                _RoomTypeCode = value
            End Set
        End Property
    End Class

End Namespace
