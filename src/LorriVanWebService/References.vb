' Defines data classes that XmlSerializer turns into XML elements and reads back from them: guest
' counts, time spans with start and end windows, guest seat requests, memberships, payment
' guarantees and deadlines. Each class is only private fields behind Get/Set properties; no class
' holds logic, so the serialization attributes decide all XML shape. Members marked XmlAttribute
' become attributes, XmlText members become element text, and unmarked members become child
' elements. Classes nest by reference, for example ResCommonDetailType holds a GuaranteeType,
' which holds a GuaranteeTypeDeadline, and the serializer walks that graph from the top. Every
' optional value-typed attribute is paired with an XmlIgnore'd Specified flag that must be True
' before the value is written.
Namespace LorriVanWebService

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class GuestCountTypeGuestCount

        ''' <summary>
        ''' GuestCountTypeGuestCount is one guest-count entry whose five members are all attributes
        ''' of a single element. AnonymousType means the class name never appears in the XML; the
        ''' element name comes from the property that references it. Each String starts as Nothing,
        ''' and XmlSerializer leaves out attributes whose value is Nothing, so an unset member
        ''' writes no attribute. SerializableAttribute acts on the private fields, so renaming a
        ''' field affects runtime serialization even though the XML names come from the properties.
        ''' </summary>
        Private ageQualifyingCodeField As String

        Private ageField As String

        Private countField As String

        Private ageBucketField As String

        Private resGuestRPHField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AgeQualifyingCode() As String
            Get
                Return Me.ageQualifyingCodeField
            End Get
            Set(ByVal value As String)
                Me.ageQualifyingCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML type is xs:integer but the value is held as text, so an age of twelve is set as
        ''' "12". The setter neither converts nor checks the text, so the caller must supply a valid
        ''' integer form: digits with an optional sign and no separators.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property Age() As String
            Get
                Return Me.ageField
            End Get
            Set(ByVal value As String)
                Me.ageField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same xs:integer-as-String mapping as Age: a party of three is Count = "3", not
        ''' the number 3. The setter stores the string as given, with no trimming or range check, so
        ''' "0" or a negative value is written unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set(ByVal value As String)
                Me.countField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AgeBucket() As String
            Get
                Return Me.ageBucketField
            End Get
            Set(ByVal value As String)
                Me.ageBucketField = value
            End Set
        End Property

        ''' <summary>
        ''' The reference string is copied into the attribute unchanged. Nothing in this class
        ''' checks it against any other guest entry.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ResGuestRPH() As String
            Get
                Return Me.resGuestRPHField
            End Get
            Set(ByVal value As String)
                Me.resGuestRPHField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class DateTimeSpanType

        ''' <summary>
        ''' DateTimeSpanType describes a span with three optional attributes plus an ordered list of
        ''' window elements in Items. ResCommonDetailTypeTimeSpan inherits from it, so any change
        ''' here also changes the XML of that subtype.
        ''' </summary>
        Private itemsField() As Object

        Private startField As String

        Private durationField As String

        Private endField As String

        ''' <summary>
        ''' Items is an XML choice. On write, the runtime type of each entry picks its element name:
        ''' TimeInstantType becomes DateWindowRange, DateTimeSpanTypeEndDateWindow becomes
        ''' EndDateWindow, and DateTimeSpanTypeStartDateWindow becomes StartDateWindow. On read, the
        ''' element name picks the type to create. The array order is the element order. An entry of
        ''' any other type makes the serializer throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DateWindowRange", GetType(TimeInstantType)),  _
         System.Xml.Serialization.XmlElementAttribute("EndDateWindow", GetType(DateTimeSpanTypeEndDateWindow)),  _
         System.Xml.Serialization.XmlElementAttribute("StartDateWindow", GetType(DateTimeSpanTypeStartDateWindow))>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value() As Object)
                Me.itemsField = value
            End Set
        End Property

        ''' <summary>
        ''' Start, Duration and End are unparsed strings, and none of them is checked against the
        ''' others. A span whose Start falls after its End is stored and written exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Start() As String
            Get
                Return Me.startField
            End Get
            Set(ByVal value As String)
                Me.startField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As String
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As String)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because End is a Visual Basic keyword; the XML attribute is
        ''' still named End.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [End]() As String
            Get
                Return Me.endField
            End Get
            Set(ByVal value As String)
                Me.endField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class TimeInstantType

        ''' <summary>
        ''' TimeInstantType is an element whose text content is Value, with optional window
        ''' attributes around it. It is the class used for DateWindowRange entries in
        ''' DateTimeSpanType.Items.
        ''' </summary>
        Private windowBeforeField As String

        Private windowAfterField As String

        ''' <summary>
        ''' This is the backing field for CrossDateAllowedIndicator. A Boolean starts as False, so
        ''' without the Specified flag an explicit False cannot be told apart from an absent
        ''' attribute.
        ''' </summary>
        Private crossDateAllowedIndicatorField As Boolean

        Private crossDateAllowedIndicatorFieldSpecified As Boolean

        Private valueField As String

        ''' <summary>
        ''' The XML type is xs:duration but the value is held as a String, so the caller must format
        ''' it as duration text, e.g. "P1D". A TimeSpan value is not accepted here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="duration")> _
        Public Property WindowBefore() As String
            Get
                Return Me.windowBeforeField
            End Get
            Set(ByVal value As String)
                Me.windowBeforeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="duration")> _
        Public Property WindowAfter() As String
            Get
                Return Me.windowAfterField
            End Get
            Set(ByVal value As String)
                Me.windowAfterField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CrossDateAllowedIndicator() As Boolean
            Get
                Return Me.crossDateAllowedIndicatorField
            End Get
            Set(ByVal value As Boolean)
                Me.crossDateAllowedIndicatorField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer recognises the XSpecified naming pattern. While this flag is False,
        ''' CrossDateAllowedIndicator is left out of the output. When the attribute is present in
        ''' incoming XML, the serializer sets this flag to True. Example: setting
        ''' CrossDateAllowedIndicator = True alone writes nothing; setting both properties writes
        ''' the attribute with value true.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CrossDateAllowedIndicatorSpecified() As Boolean
            Get
                Return Me.crossDateAllowedIndicatorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.crossDateAllowedIndicatorFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes this property the element's own character content, not an attribute or a
        ''' child element. A DateWindowRange element's inner text therefore ends up here, while its
        ''' WindowBefore and WindowAfter go to the properties above.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class DateTimeSpanTypeEndDateWindow

        ''' <summary>
        ''' DateTimeSpanTypeEndDateWindow has exactly the same members and mapping as
        ''' DateTimeSpanTypeStartDateWindow. They are still separate classes because the Items
        ''' choice tells EndDateWindow from StartDateWindow only by runtime type. If both element
        ''' names shared one class, that mapping would stop working.
        ''' </summary>
        Private earliestDateField As String

        Private latestDateField As String

        ''' <summary>
        ''' The enum backing field starts at the zero value of DayOfWeekType. Reading DOW without
        ''' checking DOWSpecified cannot tell a missing attribute from that zero member.
        ''' </summary>
        Private dOWField As DayOfWeekType

        Private dOWFieldSpecified As Boolean

        ''' <summary>
        ''' EarliestDate and LatestDate are stored as unparsed text. A window where LatestDate comes
        ''' before EarliestDate is kept and written as given.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EarliestDate() As String
            Get
                Return Me.earliestDateField
            End Get
            Set(ByVal value As String)
                Me.earliestDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LatestDate() As String
            Get
                Return Me.latestDateField
            End Get
            Set(ByVal value As String)
                Me.latestDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DOW() As DayOfWeekType
            Get
                Return Me.dOWField
            End Get
            Set(ByVal value As DayOfWeekType)
                Me.dOWField = value
            End Set
        End Property

        ''' <summary>
        ''' DOW is written only while this flag is True. After deserialization the flag is True only
        ''' if the DOW attribute was present, so check it before trusting DOW.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DOWSpecified() As Boolean
            Get
                Return Me.dOWFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dOWFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class DateTimeSpanTypeStartDateWindow

        ''' <summary>
        ''' This class mirrors DateTimeSpanTypeEndDateWindow for the StartDateWindow choice. A
        ''' member added to one and not the other makes start and end windows serialize differently.
        ''' </summary>
        Private earliestDateField As String

        Private latestDateField As String

        Private dOWField As DayOfWeekType

        Private dOWFieldSpecified As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EarliestDate() As String
            Get
                Return Me.earliestDateField
            End Get
            Set(ByVal value As String)
                Me.earliestDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property LatestDate() As String
            Get
                Return Me.latestDateField
            End Get
            Set(ByVal value As String)
                Me.latestDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property DOW() As DayOfWeekType
            Get
                Return Me.dOWField
            End Get
            Set(ByVal value As DayOfWeekType)
                Me.dOWField = value
            End Set
        End Property

        ''' <summary>
        ''' The same rule as in the end window applies: DOW is left out unless this flag is True,
        ''' and on read the flag records whether the attribute was there.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DOWSpecified() As Boolean
            Get
                Return Me.dOWFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dOWFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class DynamicPkgGuestType
        Inherits ResGuestType

        ''' <summary>
        ''' DynamicPkgGuestType adds seat requests to the members it inherits from ResGuestType.
        ''' XmlSerializer writes the inherited members before SeatRequests, so the seat-request
        ''' block always follows the base content in the output.
        ''' </summary>
        Private seatRequestsField() As ArrayOfDynamicPkgGuestTypeSeatRequestSeatRequest

        ''' <summary>
        ''' The array is written inside a SeatRequests wrapper element, with one SeatRequest child
        ''' per entry. A Nothing array leaves out the wrapper, while an empty array writes an empty
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SeatRequest", IsNullable:=False)> _
        Public Property SeatRequests() As ArrayOfDynamicPkgGuestTypeSeatRequestSeatRequest()
            Get
                Return Me.seatRequestsField
            End Get
            Set(ByVal value() As ArrayOfDynamicPkgGuestTypeSeatRequestSeatRequest)
                Me.seatRequestsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class ArrayOfDynamicPkgGuestTypeSeatRequestSeatRequest
        Inherits SeatRequestType

        ''' <summary>
        ''' ArrayOfDynamicPkgGuestTypeSeatRequestSeatRequest is the item type of SeatRequests. It is
        ''' a SeatRequestType extended with two reference lists and a partial-seating flag, and all
        ''' of its own members are attributes.
        ''' </summary>
        Private travelerRefNumberRPHListField() As String

        Private flightRefNumberRPHListField() As String

        Private partialSeatingIndField As Boolean

        Private partialSeatingIndFieldSpecified As Boolean

        ''' <summary>
        ''' A String array on an XmlAttribute becomes one attribute with space-separated values:
        ''' {"1", "2"} is written as "1 2" and read back as two entries. An entry that itself
        ''' contains a space therefore comes back as several entries.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TravelerRefNumberRPHList() As String()
            Get
                Return Me.travelerRefNumberRPHListField
            End Get
            Set(ByVal value() As String)
                Me.travelerRefNumberRPHListField = value
            End Set
        End Property

        ''' <summary>
        ''' This list follows the same space-separated rule as TravelerRefNumberRPHList. The two
        ''' lists are independent, and nothing here requires them to have the same length.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property FlightRefNumberRPHList() As String()
            Get
                Return Me.flightRefNumberRPHListField
            End Get
            Set(ByVal value() As String)
                Me.flightRefNumberRPHListField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PartialSeatingInd() As Boolean
            Get
                Return Me.partialSeatingIndField
            End Get
            Set(ByVal value As Boolean)
                Me.partialSeatingIndField = value
            End Set
        End Property

        ''' <summary>
        ''' PartialSeatingInd is written only while this is True. This follows the Specified pattern
        ''' used for every Boolean attribute in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PartialSeatingIndSpecified() As Boolean
            Get
                Return Me.partialSeatingIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.partialSeatingIndFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResGlobalInfoType)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DynamicPkgGlobalInfoType))> _
    Partial Public Class ResCommonDetailType

        ''' <summary>
        ''' ResCommonDetailType gathers shared reservation sections. None of its properties carries
        ''' XmlAttribute, so each non-Nothing one becomes a child element, in the order the
        ''' properties are declared. The XmlInclude entries let a serializer built for this type
        ''' also accept ResGlobalInfoType and DynamicPkgGlobalInfoType instances, which it marks
        ''' with xsi:type.
        ''' </summary>
        Private guestCountsField As GuestCountType

        Private timeSpanField As ResCommonDetailTypeTimeSpan

        Private resGuestRPHsField As ResGuestRPHsType

        Private membershipsField() As ArrayOfMembershipTypeMembershipMembership

        Private commentsField() As ArrayOfCommentTypeCommentComment

        Private specialRequestsField() As ArrayOfSpecialRequestTypeSpecialRequestSpecialRequest

        Private guaranteeField As GuaranteeType

        Private depositPaymentsField() As ArrayOfRequiredPaymentsTypeGuaranteePaymentGuaranteePayment

        Private cancelPenaltiesField As CancelPenaltiesType

        Private feesField() As FeeType

        Private totalField As TotalType

        ''' <summary>
        ''' Setting this, or any other section reference below, to Nothing leaves that element out.
        ''' Reference-typed members need no Specified flag, because Nothing already means absent.
        ''' </summary>
        Public Property GuestCounts() As GuestCountType
            Get
                Return Me.guestCountsField
            End Get
            Set(ByVal value As GuestCountType)
                Me.guestCountsField = value
            End Set
        End Property

        ''' <summary>
        ''' The type is ResCommonDetailTypeTimeSpan, so the TimeSpan element carries the
        ''' DateTimeSpanType attributes and window items plus Increment. Inside this class the name
        ''' TimeSpan refers to this property, not to System.TimeSpan.
        ''' </summary>
        Public Property TimeSpan() As ResCommonDetailTypeTimeSpan
            Get
                Return Me.timeSpanField
            End Get
            Set(ByVal value As ResCommonDetailTypeTimeSpan)
                Me.timeSpanField = value
            End Set
        End Property

        Public Property ResGuestRPHs() As ResGuestRPHsType
            Get
                Return Me.resGuestRPHsField
            End Get
            Set(ByVal value As ResGuestRPHsType)
                Me.resGuestRPHsField = value
            End Set
        End Property

        ''' <summary>
        ''' This is a wrapped list: a Memberships element holding one Membership element per entry.
        ''' Comments, SpecialRequests, DepositPayments and Fees below use the same wrapper-and-item
        ''' shape.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Membership", IsNullable:=False)> _
        Public Property Memberships() As ArrayOfMembershipTypeMembershipMembership()
            Get
                Return Me.membershipsField
            End Get
            Set(ByVal value() As ArrayOfMembershipTypeMembershipMembership)
                Me.membershipsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Comment", IsNullable:=False)> _
        Public Property Comments() As ArrayOfCommentTypeCommentComment()
            Get
                Return Me.commentsField
            End Get
            Set(ByVal value() As ArrayOfCommentTypeCommentComment)
                Me.commentsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("SpecialRequest", IsNullable:=False)> _
        Public Property SpecialRequests() As ArrayOfSpecialRequestTypeSpecialRequestSpecialRequest()
            Get
                Return Me.specialRequestsField
            End Get
            Set(ByVal value() As ArrayOfSpecialRequestTypeSpecialRequestSpecialRequest)
                Me.specialRequestsField = value
            End Set
        End Property

        Public Property Guarantee() As GuaranteeType
            Get
                Return Me.guaranteeField
            End Get
            Set(ByVal value As GuaranteeType)
                Me.guaranteeField = value
            End Set
        End Property

        ''' <summary>
        ''' The wrapper element is named after the property, DepositPayments, but each item element
        ''' is named GuaranteePayment. The XML therefore shows DepositPayments elements containing
        ''' GuaranteePayment children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("GuaranteePayment", IsNullable:=False)> _
        Public Property DepositPayments() As ArrayOfRequiredPaymentsTypeGuaranteePaymentGuaranteePayment()
            Get
                Return Me.depositPaymentsField
            End Get
            Set(ByVal value() As ArrayOfRequiredPaymentsTypeGuaranteePaymentGuaranteePayment)
                Me.depositPaymentsField = value
            End Set
        End Property

        Public Property CancelPenalties() As CancelPenaltiesType
            Get
                Return Me.cancelPenaltiesField
            End Get
            Set(ByVal value As CancelPenaltiesType)
                Me.cancelPenaltiesField = value
            End Set
        End Property

        ''' <summary>
        ''' The items are written as Fee elements inside a Fees wrapper. The item type is FeeType
        ''' itself, with no subclass added in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=False)> _
        Public Property Fees() As FeeType()
            Get
                Return Me.feesField
            End Get
            Set(ByVal value() As FeeType)
                Me.feesField = value
            End Set
        End Property

        Public Property Total() As TotalType
            Get
                Return Me.totalField
            End Get
            Set(ByVal value As TotalType)
                Me.totalField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class ResCommonDetailTypeTimeSpan
        Inherits DateTimeSpanType

        ''' <summary>
        ''' Increment is added on top of the inherited Start, Duration and End. It is written as one
        ''' more attribute on the same TimeSpan element.
        ''' </summary>
        Private incrementField As String

        ''' <summary>
        ''' The value is xs:duration text such as "P1D". As with WindowBefore, it is stored and
        ''' written unparsed, and nothing relates it to Duration.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="duration")> _
        Public Property Increment() As String
            Get
                Return Me.incrementField
            End Get
            Set(ByVal value As String)
                Me.incrementField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class ResGuestRPHsType

        ''' <summary>
        ''' ResGuestRPHsType has only element text. Value is the whole content, so any separators or
        ''' structure inside it are written and read as one string.
        ''' </summary>
        Private valueField As String

        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class ArrayOfMembershipTypeMembershipMembership

        ''' <summary>
        ''' ArrayOfMembershipTypeMembershipMembership is one Membership entry, and all five of its
        ''' members are attributes. Each one that is left as Nothing is simply not written.
        ''' </summary>
        Private programCodeField As String

        Private bonusCodeField As String

        Private accountIDField As String

        Private pointsEarnedField As String

        Private travelSectorField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ProgramCode() As String
            Get
                Return Me.programCodeField
            End Get
            Set(ByVal value As String)
                Me.programCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BonusCode() As String
            Get
                Return Me.bonusCodeField
            End Get
            Set(ByVal value As String)
                Me.bonusCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set(ByVal value As String)
                Me.accountIDField = value
            End Set
        End Property

        ''' <summary>
        ''' This is xs:integer held as a String, like Age and Count. "1500" is a valid value;
        ''' "1,500" is not a valid xs:integer form, even though the setter accepts it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property PointsEarned() As String
            Get
                Return Me.pointsEarnedField
            End Get
            Set(ByVal value As String)
                Me.pointsEarnedField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TravelSector() As String
            Get
                Return Me.travelSectorField
            End Get
            Set(ByVal value As String)
                Me.travelSectorField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class GuaranteeType

        ''' <summary>
        ''' GuaranteeType mixes child elements (accepted payment forms, deadline, comments,
        ''' descriptions) with attributes. Its three value-typed attributes each pair with a
        ''' Specified flag. GuaranteeCode is a String, so it is left out just by staying Nothing.
        ''' </summary>
        Private guaranteesAcceptedField() As ArrayOfGuaranteeTypeGuaranteeAcceptedGuaranteeAccepted

        Private deadlineField As GuaranteeTypeDeadline

        Private commentsField() As ArrayOfCommentTypeCommentComment

        Private guaranteeDescriptionField() As ParagraphType

        Private retributionTypeField As GuaranteeTypeRetributionType

        Private retributionTypeFieldSpecified As Boolean

        Private guaranteeCodeField As String

        Private guaranteeType1Field As GuaranteeTypeGuaranteeType

        Private guaranteeType1FieldSpecified As Boolean

        Private holdTimeField As Date

        Private holdTimeFieldSpecified As Boolean

        ''' <summary>
        ''' The list is written inside a GuaranteesAccepted wrapper, with one GuaranteeAccepted
        ''' element per entry. Each entry is the PaymentFormType subclass defined below.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("GuaranteeAccepted", IsNullable:=False)> _
        Public Property GuaranteesAccepted() As ArrayOfGuaranteeTypeGuaranteeAcceptedGuaranteeAccepted()
            Get
                Return Me.guaranteesAcceptedField
            End Get
            Set(ByVal value() As ArrayOfGuaranteeTypeGuaranteeAcceptedGuaranteeAccepted)
                Me.guaranteesAcceptedField = value
            End Set
        End Property

        Public Property Deadline() As GuaranteeTypeDeadline
            Get
                Return Me.deadlineField
            End Get
            Set(ByVal value As GuaranteeTypeDeadline)
                Me.deadlineField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Comment", IsNullable:=False)> _
        Public Property Comments() As ArrayOfCommentTypeCommentComment()
            Get
                Return Me.commentsField
            End Get
            Set(ByVal value() As ArrayOfCommentTypeCommentComment)
                Me.commentsField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the wrapped arrays, XmlElement on an array writes each entry as its own
        ''' GuaranteeDescription element directly under the guarantee, with no wrapper. Two
        ''' paragraphs give two sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GuaranteeDescription")> _
        Public Property GuaranteeDescription() As ParagraphType()
            Get
                Return Me.guaranteeDescriptionField
            End Get
            Set(ByVal value() As ParagraphType)
                Me.guaranteeDescriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property RetributionType() As GuaranteeTypeRetributionType
            Get
                Return Me.retributionTypeField
            End Get
            Set(ByVal value As GuaranteeTypeRetributionType)
                Me.retributionTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RetributionTypeSpecified() As Boolean
            Get
                Return Me.retributionTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.retributionTypeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property GuaranteeCode() As String
            Get
                Return Me.guaranteeCodeField
            End Get
            Set(ByVal value As String)
                Me.guaranteeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML attribute is named GuaranteeType, while the property is GuaranteeType1. Renaming
        ''' the property leaves the XML unchanged; changing the attribute argument changes it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute("GuaranteeType")> _
        Public Property GuaranteeType1() As GuaranteeTypeGuaranteeType
            Get
                Return Me.guaranteeType1Field
            End Get
            Set(ByVal value As GuaranteeTypeGuaranteeType)
                Me.guaranteeType1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property GuaranteeType1Specified() As Boolean
            Get
                Return Me.guaranteeType1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.guaranteeType1FieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType time writes only the time-of-day part of the Date. A HoldTime of 18:00
        ''' therefore serializes the same whatever its date part is, and that date is not carried in
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="time")> _
        Public Property HoldTime() As Date
            Get
                Return Me.holdTimeField
            End Get
            Set(ByVal value As Date)
                Me.holdTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' HoldTime is written only while this is True. Otherwise the default Date value stays in
        ''' memory and is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property HoldTimeSpecified() As Boolean
            Get
                Return Me.holdTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.holdTimeFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class ArrayOfGuaranteeTypeGuaranteeAcceptedGuaranteeAccepted
        Inherits PaymentFormType

        ''' <summary>
        ''' ArrayOfGuaranteeTypeGuaranteeAcceptedGuaranteeAccepted is one accepted payment form: the
        ''' inherited PaymentFormType members plus eight Boolean attributes. Each Boolean has its
        ''' own Specified flag, and each flag must be set separately.
        ''' </summary>
        Private defaultField As Boolean

        Private defaultFieldSpecified As Boolean

        Private noCardHolderInfoReqIndField As Boolean

        Private noCardHolderInfoReqIndFieldSpecified As Boolean

        Private nameReqIndField As Boolean

        Private nameReqIndFieldSpecified As Boolean

        Private addressReqIndField As Boolean

        Private addressReqIndFieldSpecified As Boolean

        Private phoneReqIndField As Boolean

        Private phoneReqIndFieldSpecified As Boolean

        Private interbankNbrReqIndField As Boolean

        Private interbankNbrReqIndFieldSpecified As Boolean

        Private bookingSourceAllowedIndField As Boolean

        Private bookingSourceAllowedIndFieldSpecified As Boolean

        Private corpDiscountNbrAllowedIndField As Boolean

        Private corpDiscountNbrAllowedIndFieldSpecified As Boolean

        ''' <summary>
        ''' The brackets are needed because Default is a Visual Basic keyword; the XML attribute is
        ''' named Default.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [Default]() As Boolean
            Get
                Return Me.defaultField
            End Get
            Set(ByVal value As Boolean)
                Me.defaultField = value
            End Set
        End Property

        ''' <summary>
        ''' Each flag works on its own. With NameReqInd = False and NameReqIndSpecified = True, the
        ''' attribute is written as false. With the Specified flag left False, nothing is written,
        ''' so a reader sees absence, not an explicit False. The same holds for every pair in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DefaultSpecified() As Boolean
            Get
                Return Me.defaultFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.defaultFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property NoCardHolderInfoReqInd() As Boolean
            Get
                Return Me.noCardHolderInfoReqIndField
            End Get
            Set(ByVal value As Boolean)
                Me.noCardHolderInfoReqIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NoCardHolderInfoReqIndSpecified() As Boolean
            Get
                Return Me.noCardHolderInfoReqIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.noCardHolderInfoReqIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property NameReqInd() As Boolean
            Get
                Return Me.nameReqIndField
            End Get
            Set(ByVal value As Boolean)
                Me.nameReqIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property NameReqIndSpecified() As Boolean
            Get
                Return Me.nameReqIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nameReqIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AddressReqInd() As Boolean
            Get
                Return Me.addressReqIndField
            End Get
            Set(ByVal value As Boolean)
                Me.addressReqIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AddressReqIndSpecified() As Boolean
            Get
                Return Me.addressReqIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.addressReqIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PhoneReqInd() As Boolean
            Get
                Return Me.phoneReqIndField
            End Get
            Set(ByVal value As Boolean)
                Me.phoneReqIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PhoneReqIndSpecified() As Boolean
            Get
                Return Me.phoneReqIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.phoneReqIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property InterbankNbrReqInd() As Boolean
            Get
                Return Me.interbankNbrReqIndField
            End Get
            Set(ByVal value As Boolean)
                Me.interbankNbrReqIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property InterbankNbrReqIndSpecified() As Boolean
            Get
                Return Me.interbankNbrReqIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.interbankNbrReqIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property BookingSourceAllowedInd() As Boolean
            Get
                Return Me.bookingSourceAllowedIndField
            End Get
            Set(ByVal value As Boolean)
                Me.bookingSourceAllowedIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BookingSourceAllowedIndSpecified() As Boolean
            Get
                Return Me.bookingSourceAllowedIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.bookingSourceAllowedIndFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CorpDiscountNbrAllowedInd() As Boolean
            Get
                Return Me.corpDiscountNbrAllowedIndField
            End Get
            Set(ByVal value As Boolean)
                Me.corpDiscountNbrAllowedIndField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CorpDiscountNbrAllowedIndSpecified() As Boolean
            Get
                Return Me.corpDiscountNbrAllowedIndFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.corpDiscountNbrAllowedIndFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.opentravel.org/OTA/2003/05")> _
    Partial Public Class GuaranteeTypeDeadline

        ''' <summary>
        ''' GuaranteeTypeDeadline holds an absolute deadline string alongside three offset
        ''' attributes. The class does not make one form exclude the other, so both can be set and
        ''' written together.
        ''' </summary>
        Private absoluteDeadlineField As String

        Private offsetTimeUnitField As TimeUnitType

        Private offsetTimeUnitFieldSpecified As Boolean

        Private offsetUnitMultiplierField As String

        Private offsetDropTimeField As GuaranteeTypeDeadlineOffsetDropTime

        Private offsetDropTimeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property AbsoluteDeadline() As String
            Get
                Return Me.absoluteDeadlineField
            End Get
            Set(ByVal value As String)
                Me.absoluteDeadlineField = value
            End Set
        End Property

        ''' <summary>
        ''' OffsetTimeUnit is an enum, so like DOW it needs OffsetTimeUnitSpecified set to True to
        ''' be written. Otherwise its zero value is indistinguishable from absence.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property OffsetTimeUnit() As TimeUnitType
            Get
                Return Me.offsetTimeUnitField
            End Get
            Set(ByVal value As TimeUnitType)
                Me.offsetTimeUnitField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property OffsetTimeUnitSpecified() As Boolean
            Get
                Return Me.offsetTimeUnitFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.offsetTimeUnitFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This is xs:integer held as text, such as "2". This class only stores and serializes it
        ''' and never combines it with OffsetTimeUnit.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
        Public Property OffsetUnitMultiplier() As String
            Get
                Return Me.offsetUnitMultiplierField
            End Get
            Set(ByVal value As String)
                Me.offsetUnitMultiplierField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property OffsetDropTime() As GuaranteeTypeDeadlineOffsetDropTime
            Get
                Return Me.offsetDropTimeField
            End Get
            Set(ByVal value As GuaranteeTypeDeadlineOffsetDropTime)
                Me.offsetDropTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' OffsetDropTime is written only when this flag is True. On read, the flag shows whether
        ''' the attribute was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property OffsetDropTimeSpecified() As Boolean
            Get
                Return Me.offsetDropTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.offsetDropTimeFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
