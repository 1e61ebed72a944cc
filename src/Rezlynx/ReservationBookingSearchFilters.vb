Namespace Rezlynx

    ''' <summary>
    ''' Search criteria for a reservation search. Each Nullable member is written with xsi:nil when
    ''' left as Nothing, and string members left as Nothing are omitted. IncludeMasterBookings is
    ''' the only plain value member, so it is always sent.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBookingSearchFilters

        ''' <summary>
        ''' Every backing field below is read and written only by its matching property, with no
        ''' checks or conversion, so whatever a caller assigns is exactly what the serializer
        ''' writes; because the class is marked DebuggerStepThrough, Step Into passes over these
        ''' accessors.
        ''' </summary>
        Private bookRefField As String

        Private roomPickIDField As System.Nullable(Of Integer)

        Private forenameField As String

        Private surnameField As String

        Private forenameOrSurnameField As String

        Private profileRefField As String

        Private loyaltyIDField As String

        ''' <summary>
        ''' Holds the caller's own array reference, since neither accessor copies it, so changing an
        ''' element after assignment changes every later request built from this object.
        ''' </summary>
        Private bookingStatusField As BookingSearchBookingStatus()

        Private groupAllotmentRefField As String

        Private multiRoomReferenceField As String

        Private roomIDField As String

        Private arrivalDateField As System.Nullable(Of System.DateTime)

        Private departureDateField As System.Nullable(Of System.DateTime)

        Private creationDateField As System.Nullable(Of System.DateTime)

        Private bookingTypeField As System.Nullable(Of BookingSearchBookingType)

        Private shiftAllowancesField As System.Nullable(Of BookingSearchShiftAllowances)

        Private limitField As System.Nullable(Of Integer)

        Private cRSRefField As String

        Private returnAllGuestsInNameSearchesField As System.Nullable(Of Boolean)

        Private lastEditFromField As System.Nullable(Of System.DateTime)

        Private lastEditToField As System.Nullable(Of System.DateTime)

        Private createdFromField As System.Nullable(Of System.DateTime)

        Private createdToField As System.Nullable(Of System.DateTime)

        Private systemSourceField As System.Nullable(Of BookingSearchSystemSource)

        Private distributionChannelIDField As System.Nullable(Of Integer)

        Private preCheckInField As System.Nullable(Of Boolean)

        Private rezlynxCRSField As String

        ''' <summary>
        ''' Starts as False, the Boolean default, so a newly created filter object asks for
        ''' IncludeMasterBookings false until a caller sets it.
        ''' </summary>
        Private includeMasterBookingsField As Boolean

        ''' <summary>
        ''' Nothing leaves the BookRef element out, while an empty string still writes an empty
        ''' BookRef element; the two reach the service as different requests.
        ''' </summary>
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Casing differs from RoomPickId on ReservationBookingSearchItem. XML element names are
        ''' case-sensitive, so keep each as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property RoomPickID() As System.Nullable(Of Integer)
            Get
                Return Me.roomPickIDField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.roomPickIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Forename, Surname and ForenameOrSurname are independent fields; setting one does not
        ''' clear the others, so assigning several sends all of them in the same request.
        ''' </summary>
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

        Public Property ForenameOrSurname() As String
            Get
                Return Me.forenameOrSurnameField
            End Get
            Set(value As String)
                Me.forenameOrSurnameField = value
            End Set
        End Property

        ''' <summary>
        ''' Reference strings such as ProfileRef are sent as text without trimming or format checks,
        ''' so leading or trailing spaces reach the service unchanged.
        ''' </summary>
        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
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

        ''' <summary>
        ''' Written as a BookingStatus element holding one BookingSearchBookingStatus element per
        ''' value. Nothing omits the element, but an empty array still writes an empty BookingStatus
        ''' element, so the two produce different requests.
        ''' </summary>
        Public Property BookingStatus() As BookingSearchBookingStatus()
            Get
                Return Me.bookingStatusField
            End Get
            Set(value As BookingSearchBookingStatus())
                ' The array is stored as given, so duplicate statuses are not merged; each copy is
                ' written as its own BookingSearchBookingStatus element.
                Me.bookingStatusField = value
            End Set
        End Property

        Public Property GroupAllotmentRef() As String
            Get
                Return Me.groupAllotmentRefField
            End Get
            Set(value As String)
                Me.groupAllotmentRefField = value
            End Set
        End Property

        Public Property MultiRoomReference() As String
            Get
                Return Me.multiRoomReferenceField
            End Get
            Set(value As String)
                Me.multiRoomReferenceField = value
            End Set
        End Property

        ''' <summary>
        ''' RoomID is a string while RoomPickID is a nullable Integer; they are separate filters,
        ''' and a numeric room value must be turned into text before it is assigned here.
        ''' </summary>
        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        ''' <summary>
        ''' ArrivalDate, DepartureDate and CreationDate are written as full xs:dateTime values, so
        ''' any time of day set here is sent with the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ArrivalDate() As System.Nullable(Of System.DateTime)
            Get
                Return Me.arrivalDateField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.arrivalDateField = value
            End Set
        End Property

        ''' <summary>
        ''' DepartureDate is not compared with ArrivalDate here, so a departure earlier than the
        ''' arrival is sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DepartureDate() As System.Nullable(Of System.DateTime)
            Get
                Return Me.departureDateField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.departureDateField = value
            End Set
        End Property

        ''' <summary>
        ''' CreationDate is a single value kept apart from the CreatedFrom/CreatedTo range further
        ''' down; setting one neither sets nor clears the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property CreationDate() As System.Nullable(Of System.DateTime)
            Get
                Return Me.creationDateField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.creationDateField = value
            End Set
        End Property

        ''' <summary>
        ''' When set, the enum is written by its XML member name rather than its numeric value, so
        ''' renaming a member of BookingSearchBookingType changes the text sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property BookingType() As System.Nullable(Of BookingSearchBookingType)
            Get
                Return Me.bookingTypeField
            End Get
            Set(value As System.Nullable(Of BookingSearchBookingType))
                Me.bookingTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning the enum's zero value is not the same as leaving Nothing: HasValue becomes
        ''' True and that value is written instead of a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ShiftAllowances() As System.Nullable(Of BookingSearchShiftAllowances)
            Get
                Return Me.shiftAllowancesField
            End Get
            Set(value As System.Nullable(Of BookingSearchShiftAllowances))
                Me.shiftAllowancesField = value
            End Set
        End Property

        ''' <summary>
        ''' Not range-checked here; zero or negative values are sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Limit() As System.Nullable(Of Integer)
            Get
                Return Me.limitField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.limitField = value
            End Set
        End Property

        ''' <summary>
        ''' CRSRef and RezlynxCRS are separate strings with no link between them here, so each is
        ''' sent or omitted on its own.
        ''' </summary>
        Public Property CRSRef() As String
            Get
                Return Me.cRSRefField
            End Get
            Set(value As String)
                Me.cRSRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing, True and False give three distinct requests: a nil element, true, or false, so
        ''' leaving this unset is not the same as sending False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ReturnAllGuestsInNameSearches() As System.Nullable(Of Boolean)
            Get
                Return Me.returnAllGuestsInNameSearchesField
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.returnAllGuestsInNameSearchesField = value
            End Set
        End Property

        ''' <summary>
        ''' The LastEditFrom/LastEditTo and CreatedFrom/CreatedTo pairs are not checked for order
        ''' here. Either end may be left as Nothing, which sends it as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property LastEditFrom() As System.Nullable(Of System.DateTime)
            Get
                Return Me.lastEditFromField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.lastEditFromField = value
            End Set
        End Property

        ''' <summary>
        ''' The time of day is kept when the value is written, so a To bound set to a date at
        ''' midnight is sent as that midnight instant and not as the end of that day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property LastEditTo() As System.Nullable(Of System.DateTime)
            Get
                Return Me.lastEditToField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.lastEditToField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes each DateTime according to its Kind: a Utc value ends in Z, a
        ''' Local value carries the machine's current offset, and an Unspecified value has no offset
        ''' at all, so the same clock time can be sent three different ways.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property CreatedFrom() As System.Nullable(Of System.DateTime)
            Get
                Return Me.createdFromField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.createdFromField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property CreatedTo() As System.Nullable(Of System.DateTime)
            Get
                Return Me.createdToField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.createdToField = value
            End Set
        End Property

        ''' <summary>
        ''' When set, SystemSource is written by its enum member name in the same way as
        ''' BookingType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property SystemSource() As System.Nullable(Of BookingSearchSystemSource)
            Get
                Return Me.systemSourceField
            End Get
            Set(value As System.Nullable(Of BookingSearchSystemSource))
                Me.systemSourceField = value
            End Set
        End Property

        ''' <summary>
        ''' Casing differs from DistributionChannelId on ReservationBookingSearchItem. Keep each as
        ''' it is, since element names are case-sensitive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DistributionChannelID() As System.Nullable(Of Integer)
            Get
                Return Me.distributionChannelIDField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.distributionChannelIDField = value
            End Set
        End Property

        ''' <summary>
        ''' PreCheckIn is not reconciled with BookingStatus or any other filter here, so conflicting
        ''' combinations are sent to the service unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property PreCheckIn() As System.Nullable(Of Boolean)
            Get
                Return Me.preCheckInField
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.preCheckInField = value
            End Set
        End Property

        ''' <summary>
        ''' Like CRSRef, Nothing omits this element, while any string, including an empty one, is
        ''' written as an element.
        ''' </summary>
        Public Property RezlynxCRS() As String
            Get
                Return Me.rezlynxCRSField
            End Get
            Set(value As String)
                Me.rezlynxCRSField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain Boolean with no nil form. Every request sends it, False when not set, so unlike
        ''' the other filters it cannot be left out.
        ''' </summary>
        Public Property IncludeMasterBookings() As Boolean
            Get
                Return Me.includeMasterBookingsField
            End Get
            Set(value As Boolean)
                Me.includeMasterBookingsField = value
            End Set
        End Property
    End Class

End Namespace
