' Defines the data shapes exchanged with an XML web service: enquiries and their priced options,
' sites, guest profiles and three response wrappers. Each class is a plain set of private fields
' behind public read/write properties, with no logic, validation or cross-checks between values.
' The XmlSerializer turns each public property into an element named after it, in declaration
' order, under the XML namespace given on every class. The plural classes wrap arrays of the
' singular ones, two responses hold one nested object and the third holds a single string, so a
' reply is read by going from the wrapper into its payload. Nullable members marked nillable can
' express "not supplied", while plain Integer, Boolean and Date members carry a value that cannot
' be told apart from a real zero, False or Date.MinValue.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web
Imports Newtonsoft.Json


Namespace Rezlynx

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class EnquiryWebSummarys

        ''' <summary>
        ''' Backing array for Items. It stays Nothing until a caller or the deserializer assigns it,
        ''' so code that loops over Items must test for Nothing first. An empty array and Nothing
        ''' are separate states and are written differently. SerializableAttribute runtime
        ''' serialization works on private fields such as this one, so renaming a field affects that
        ''' form of persistence, while XML output depends only on the property names.
        ''' </summary>
        Private itemsField() As EnquiryWebSummary

        ''' <summary>
        ''' Because this is an array, the XmlSerializer writes an Items element that holds one child
        ''' element per entry. Nothing leaves the Items element out entirely, while a zero-length
        ''' array writes it empty. The setter stores the caller's array reference itself, so later
        ''' changes to that array's elements show through this property.
        ''' </summary>
        Public Property Items() As EnquiryWebSummary()
            Get
                Return Me.itemsField
            End Get
            Set(value As EnquiryWebSummary())
                Me.itemsField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class EnquiryOptionSummary

        ''' <summary>
        ''' Holds one enquiry option record. It has no declared constructor, so VB supplies the
        ''' public parameterless one that the XmlSerializer needs to build instances while reading.
        ''' String members such as GroupId default to Nothing, and the serializer leaves Nothing
        ''' strings out of the XML.
        ''' </summary>
        Private groupIdField As String

        Private sourceSiteIdField As String

        ''' <summary>
        ''' EnqOptionId, EnqId, OptionNo and PickNo are plain Integers, so they are written with
        ''' whatever value they hold. A value that was never set goes out as 0 and cannot be told
        ''' apart from a real 0.
        ''' </summary>
        Private enqOptionIdField As Integer

        ''' <summary>
        ''' The only link from this option to an enquiry is an equal integer value, matching
        ''' EnquirySummary.EnqId. There is no object reference, and nothing here checks that such an
        ''' enquiry exists.
        ''' </summary>
        Private enqIdField As Integer

        ''' <summary>
        ''' OptionNo and PickNo are stored independently. Nothing in this class numbers, orders or
        ''' de-duplicates options, so any uniqueness within an enquiry is up to whoever fills the
        ''' object.
        ''' </summary>
        Private optionNoField As Integer

        Private pickNoField As Integer

        Private siteIdField As String

        ''' <summary>
        ''' Nullable, so an unknown arrival is Nothing rather than Date.MinValue. After
        ''' deserialization, a nil or missing Arrival element leaves this as Nothing.
        ''' </summary>
        Private arrivalField As System.Nullable(Of Date)

        ''' <summary>
        ''' Nights is held apart from Arrival and Departure, and nothing recomputes one from the
        ''' others. For an Arrival on the 1st and a Departure on the 4th of the same month, a
        ''' consistent object carries Nights = 3. A caller that changes either date must update
        ''' Nights as well.
        ''' </summary>
        Private nightsField As System.Nullable(Of Integer)

        Private departureField As System.Nullable(Of Date)

        ''' <summary>
        ''' Guest counts are Nullable, so Nothing means not supplied and 0 means an explicit zero.
        ''' Because the properties are nillable, the two cases produce different XML: a nil element
        ''' versus an element containing 0.
        ''' </summary>
        Private adultsField As System.Nullable(Of Integer)

        Private childrenField As System.Nullable(Of Integer)

        Private infantsField As System.Nullable(Of Integer)

        ''' <summary>
        ''' MediaCode, RatePlanCode and RoomTypeCode are free strings with no lookup or format check
        ''' in this class.
        ''' </summary>
        Private mediaCodeField As String

        Private ratePlanCodeField As String

        Private roomTypeCodeField As String

        ''' <summary>
        ''' Nullable room quantity. No lower bound is applied, so 0 or a negative value passes
        ''' through unchanged.
        ''' </summary>
        Private quantityField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Prices are Decimal, which keeps base-10 amounts exact. Nett and gross are separate
        ''' fields: no markup or tax is worked out here, and each of the four amounts is set on its
        ''' own.
        ''' </summary>
        Private firstNightNettField As System.Nullable(Of Decimal)

        Private firstNightGrossField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' TotalNett is not derived from FirstNightNett. For three nights at a flat 100 a night, a
        ''' consistent object would carry FirstNightNett 100 and TotalNett 300, but the class
        ''' accepts any pair, including a total below the first night.
        ''' </summary>
        Private totalNettField As System.Nullable(Of Decimal)

        Private totalGrossField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' OverrideMode has no list of allowed values in this class. OverrideParam1 and
        ''' OverrideReason are separate strings, and nothing requires them to be set together with a
        ''' mode or cleared when the mode is Nothing.
        ''' </summary>
        Private overrideModeField As System.Nullable(Of Integer)

        Private overrideParam1Field As String

        Private overrideReasonField As String

        ''' <summary>
        ''' Plain Boolean, so an option whose flag was never set is written as False.
        ''' </summary>
        Private convertedField As Boolean

        ''' <summary>
        ''' The stored Date keeps its Kind. The XmlSerializer writes a Utc value with a Z suffix, a
        ''' Local value with an offset and an Unspecified value with neither. Filling this from a
        ''' local clock therefore changes what the service receives, even though the property name
        ''' says UTC.
        ''' </summary>
        Private editTimestampUTCField As System.Nullable(Of Date)

        ''' <summary>
        ''' Element names on the wire come from property names, and elements follow declaration
        ''' order. Renaming or reordering GroupId or any other property here changes the XML the
        ''' service sees.
        ''' </summary>
        Public Property GroupId() As String
            Get
                Return Me.groupIdField
            End Get
            Set(value As String)
                Me.groupIdField = value
            End Set
        End Property

        Public Property SourceSiteId() As String
            Get
                Return Me.sourceSiteIdField
            End Get
            Set(value As String)
                Me.sourceSiteIdField = value
            End Set
        End Property

        Public Property EnqOptionId() As Integer
            Get
                Return Me.enqOptionIdField
            End Get
            Set(value As Integer)
                Me.enqOptionIdField = value
            End Set
        End Property

        Public Property EnqId() As Integer
            Get
                Return Me.enqIdField
            End Get
            Set(value As Integer)
                Me.enqIdField = value
            End Set
        End Property

        Public Property OptionNo() As Integer
            Get
                Return Me.optionNoField
            End Get
            Set(value As Integer)
                Me.optionNoField = value
            End Set
        End Property

        Public Property PickNo() As Integer
            Get
                Return Me.pickNoField
            End Get
            Set(value As Integer)
                Me.pickNoField = value
            End Set
        End Property

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set(value As String)
                Me.siteIdField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable True marks the element nillable. When the value is Nothing, the serializer
        ''' writes an Arrival element with xsi:nil set to true instead of leaving it out, and
        ''' reading such an element back gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Arrival() As System.Nullable(Of Date)
            Get
                Return Me.arrivalField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.arrivalField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable like Arrival. A Nights value that disagrees with the two dates is stored and
        ''' sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Nights() As System.Nullable(Of Integer)
            Get
                Return Me.nightsField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.nightsField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. A Departure earlier than Arrival is accepted without complaint, since no
        ''' member compares the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Departure() As System.Nullable(Of Date)
            Get
                Return Me.departureField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.departureField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable, so Nothing is sent as a nil element and can be told apart from an explicit 0
        ''' adults.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Adults() As System.Nullable(Of Integer)
            Get
                Return Me.adultsField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.adultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable with the same Nothing versus 0 distinction as Adults. No total across adults,
        ''' children and infants is kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Children() As System.Nullable(Of Integer)
            Get
                Return Me.childrenField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.childrenField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Infants are counted separately from Children, and nothing checks the sum
        ''' against a room capacity.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Infants() As System.Nullable(Of Integer)
            Get
                Return Me.infantsField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.infantsField = value
            End Set
        End Property

        Public Property MediaCode() As String
            Get
                Return Me.mediaCodeField
            End Get
            Set(value As String)
                Me.mediaCodeField = value
            End Set
        End Property

        Public Property RatePlanCode() As String
            Get
                Return Me.ratePlanCodeField
            End Get
            Set(value As String)
                Me.ratePlanCodeField = value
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
        ''' Nillable. Nothing is sent as nil, and no range is enforced on the count.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Quantity() As System.Nullable(Of Integer)
            Get
                Return Me.quantityField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable Decimal. Nothing means no price was supplied, which is not the same as a price
        ''' of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FirstNightNett() As System.Nullable(Of Decimal)
            Get
                Return Me.firstNightNettField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.firstNightNettField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Gross may be set without nett and the other way round, since no member ties
        ''' them together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FirstNightGross() As System.Nullable(Of Decimal)
            Get
                Return Me.firstNightGrossField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.firstNightGrossField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable total. It is not recomputed when Nights or the first-night price changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property TotalNett() As System.Nullable(Of Decimal)
            Get
                Return Me.totalNettField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.totalNettField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable total. It is independent of TotalNett and of FirstNightGross.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property TotalGross() As System.Nullable(Of Decimal)
            Get
                Return Me.totalGrossField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.totalGrossField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable mode code. When it is Nothing, a nil element is still written, so the service
        ''' can tell it was sent empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property OverrideMode() As System.Nullable(Of Integer)
            Get
                Return Me.overrideModeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.overrideModeField = value
            End Set
        End Property

        Public Property OverrideParam1() As String
            Get
                Return Me.overrideParam1Field
            End Get
            Set(value As String)
                Me.overrideParam1Field = value
            End Set
        End Property

        Public Property OverrideReason() As String
            Get
                Return Me.overrideReasonField
            End Get
            Set(value As String)
                Me.overrideReasonField = value
            End Set
        End Property

        ''' <summary>
        ''' Not Nullable and not nillable, so this element is written with whatever Boolean the
        ''' option holds.
        ''' </summary>
        Public Property Converted() As Boolean
            Get
                Return Me.convertedField
            End Get
            Set(value As Boolean)
                Me.convertedField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. When it is set, the Kind of the assigned Date decides which time-zone suffix
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property EditTimestampUTC() As System.Nullable(Of Date)
            Get
                Return Me.editTimestampUTCField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.editTimestampUTCField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class EnquiryOptionSummarys

        ''' <summary>
        ''' Backing array for Items. It is Nothing until assigned, which is distinct from an empty
        ''' array of options.
        ''' </summary>
        Private itemsField() As EnquiryOptionSummary

        ''' <summary>
        ''' Writes an Items wrapper with one child per option. Nothing omits the wrapper, and the
        ''' setter keeps the caller's array reference.
        ''' </summary>
        Public Property Items() As EnquiryOptionSummary()
            Get
                Return Me.itemsField
            End Get
            Set(value As EnquiryOptionSummary())
                Me.itemsField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class EnquirySummary

        ''' <summary>
        ''' Header record of one enquiry. Operator, reference and notes values are Strings that
        ''' default to Nothing. Timestamps, status, contact method, chase date and close code are
        ''' nillable. EnqId and ConvertedFromId are plain Integers.
        ''' </summary>
        Private groupIdField As String

        Private sourceSiteIdField As String

        ''' <summary>
        ''' Plain Integer key, so an instance that was never filled carries 0. Options relate to
        ''' this enquiry only by holding the same number in their own EnqId.
        ''' </summary>
        Private enqIdField As Integer

        ''' <summary>
        ''' Free-text reference with no format or uniqueness check here.
        ''' </summary>
        Private referenceField As String

        Private createdOperatorField As String

        ''' <summary>
        ''' The created, edited and finalised timestamps are separate fields with no ordering check,
        ''' so an EditTimestamp earlier than CreatedTimestamp is stored as given. Unlike
        ''' EditTimestampUTC on options, nothing in their names fixes a time zone, and the
        ''' serializer follows each value's Kind.
        ''' </summary>
        Private createdTimestampField As System.Nullable(Of Date)

        Private editOperatorField As String

        Private editTimestampField As System.Nullable(Of Date)

        ''' <summary>
        ''' Nullable Integer with no allowed values defined here. Nothing is sent as nil, which is
        ''' distinct from 0.
        ''' </summary>
        Private statusField As System.Nullable(Of Integer)

        Private profileRefField As String

        Private companyRefField As String

        ''' <summary>
        ''' Agent and AgentCommissionRule are independent strings, so setting one neither clears nor
        ''' checks the other. Source and SourceCommissionRule behave the same way.
        ''' </summary>
        Private agentField As String

        Private agentCommissionRuleField As String

        Private sourceField As String

        Private sourceCommissionRuleField As String

        Private assignedOperatorField As String

        ''' <summary>
        ''' Nullable; Nothing means no chase date. No member compares it with the created or
        ''' finalised times.
        ''' </summary>
        Private chaseDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Nullable Integer code with no allowed values defined here. Nothing is sent as nil.
        ''' </summary>
        Private contactMethodField As System.Nullable(Of Integer)

        ''' <summary>
        ''' PublicNotes, PrivateNotes, the three CustomNotes fields and EnquiryNotes are free text
        ''' with no length limit or trimming in this class.
        ''' </summary>
        Private publicNotesField As String

        Private privateNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

        Private enquiryNotesField As String

        ''' <summary>
        ''' FinalisedTimestamp, FinalisedOperator, CloseCodeId and CloseComments are each set on
        ''' their own. Nothing ties a close code to a finalised time or requires comments when a
        ''' code is present.
        ''' </summary>
        Private finalisedTimestampField As System.Nullable(Of Date)

        Private finalisedOperatorField As String

        Private closeCodeIdField As System.Nullable(Of Integer)

        Private closeCommentsField As String

        ''' <summary>
        ''' Free string; the XML element takes the property name CRSBookRef, not the field name.
        ''' </summary>
        Private cRSBookRefField As String

        ''' <summary>
        ''' Plain Integer, unlike the nullable codes above, so an enquiry that was not converted
        ''' from another one still sends 0.
        ''' </summary>
        Private convertedFromIdField As Integer

        Public Property GroupId() As String
            Get
                Return Me.groupIdField
            End Get
            Set(value As String)
                Me.groupIdField = value
            End Set
        End Property

        Public Property SourceSiteId() As String
            Get
                Return Me.sourceSiteIdField
            End Get
            Set(value As String)
                Me.sourceSiteIdField = value
            End Set
        End Property

        Public Property EnqId() As Integer
            Get
                Return Me.enqIdField
            End Get
            Set(value As Integer)
                Me.enqIdField = value
            End Set
        End Property

        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property

        Public Property CreatedOperator() As String
            Get
                Return Me.createdOperatorField
            End Get
            Set(value As String)
                Me.createdOperatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Nothing becomes an xsi:nil element, and a nil or missing element reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property CreatedTimestamp() As System.Nullable(Of Date)
            Get
                Return Me.createdTimestampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.createdTimestampField = value
            End Set
        End Property

        Public Property EditOperator() As String
            Get
                Return Me.editOperatorField
            End Get
            Set(value As String)
                Me.editOperatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable; it is not updated automatically when other properties change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property EditTimestamp() As System.Nullable(Of Date)
            Get
                Return Me.editTimestampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.editTimestampField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable status code. Nothing and 0 reach the service as different XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Status() As System.Nullable(Of Integer)
            Get
                Return Me.statusField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.statusField = value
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

        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        Public Property Agent() As String
            Get
                Return Me.agentField
            End Get
            Set(value As String)
                Me.agentField = value
            End Set
        End Property

        Public Property AgentCommissionRule() As String
            Get
                Return Me.agentCommissionRuleField
            End Get
            Set(value As String)
                Me.agentCommissionRuleField = value
            End Set
        End Property

        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set(value As String)
                Me.sourceField = value
            End Set
        End Property

        Public Property SourceCommissionRule() As String
            Get
                Return Me.sourceCommissionRuleField
            End Get
            Set(value As String)
                Me.sourceCommissionRuleField = value
            End Set
        End Property

        Public Property AssignedOperator() As String
            Get
                Return Me.assignedOperatorField
            End Get
            Set(value As String)
                Me.assignedOperatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. The time part is kept as assigned, so a chase date with a time of day sends
        ''' that time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ChaseDate() As System.Nullable(Of Date)
            Get
                Return Me.chaseDateField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.chaseDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable code with no mapping defined here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ContactMethod() As System.Nullable(Of Integer)
            Get
                Return Me.contactMethodField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.contactMethodField = value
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

        Public Property EnquiryNotes() As String
            Get
                Return Me.enquiryNotesField
            End Get
            Set(value As String)
                Me.enquiryNotesField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Setting it does not fill FinalisedOperator, and clearing it does not clear the
        ''' close code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FinalisedTimestamp() As System.Nullable(Of Date)
            Get
                Return Me.finalisedTimestampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.finalisedTimestampField = value
            End Set
        End Property

        Public Property FinalisedOperator() As String
            Get
                Return Me.finalisedOperatorField
            End Get
            Set(value As String)
                Me.finalisedOperatorField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable close code. It may be set while FinalisedTimestamp is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property CloseCodeId() As System.Nullable(Of Integer)
            Get
                Return Me.closeCodeIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.closeCodeIdField = value
            End Set
        End Property

        Public Property CloseComments() As String
            Get
                Return Me.closeCommentsField
            End Get
            Set(value As String)
                Me.closeCommentsField = value
            End Set
        End Property

        Public Property CRSBookRef() As String
            Get
                Return Me.cRSBookRefField
            End Get
            Set(value As String)
                Me.cRSBookRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable, so this element is written even for enquiries not converted from anything,
        ''' carrying 0.
        ''' </summary>
        Public Property ConvertedFromId() As Integer
            Get
                Return Me.convertedFromIdField
            End Get
            Set(value As Integer)
                Me.convertedFromIdField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class EnquirySummarys

        ''' <summary>
        ''' Backing array for Items. It is Nothing until assigned, and readers must check for that
        ''' before enumerating.
        ''' </summary>
        Private itemsField() As EnquirySummary

        ''' <summary>
        ''' Serialized as an Items wrapper with one child element per enquiry. The setter stores the
        ''' caller's array itself.
        ''' </summary>
        Public Property Items() As EnquirySummary()
            Get
                Return Me.itemsField
            End Get
            Set(value As EnquirySummary())
                Me.itemsField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class SiteItem

        ''' <summary>
        ''' Describes one site: identifier, name, postal address, contact details and two room
        ''' counts. All String members default to Nothing and are left out of the XML until they are
        ''' set.
        ''' </summary>
        Private siteIdField As String

        Private siteNameField As String

        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        ''' <summary>
        ''' PostCode here, and on ProfileSummaryV3, is cased differently from Postcode on
        ''' UpdateProfileSummaryV3. Because XML element names are case-sensitive, these do not share
        ''' one element name.
        ''' </summary>
        Private postCodeField As String

        Private telephoneNumberField As String

        ''' <summary>
        ''' EmailAddress and Website are stored as raw strings, and nothing in this class checks
        ''' their format.
        ''' </summary>
        Private faxNumberField As String

        Private emailAddressField As String

        Private websiteField As String

        ''' <summary>
        ''' Plain Integers, so a missing element reads back as 0. A count of 0 cannot tell "none"
        ''' from "not reported".
        ''' </summary>
        Private numberOfBedroomsField As Integer

        Private numberOfConferenceRoomsField As Integer

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set(value As String)
                Me.siteIdField = value
            End Set
        End Property

        Public Property SiteName() As String
            Get
                Return Me.siteNameField
            End Get
            Set(value As String)
                Me.siteNameField = value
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

        Public Property TelephoneNumber() As String
            Get
                Return Me.telephoneNumberField
            End Get
            Set(value As String)
                Me.telephoneNumberField = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set(value As String)
                Me.faxNumberField = value
            End Set
        End Property

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(value As String)
                Me.emailAddressField = value
            End Set
        End Property

        Public Property Website() As String
            Get
                Return Me.websiteField
            End Get
            Set(value As String)
                Me.websiteField = value
            End Set
        End Property

        Public Property NumberOfBedrooms() As Integer
            Get
                Return Me.numberOfBedroomsField
            End Get
            Set(value As Integer)
                Me.numberOfBedroomsField = value
            End Set
        End Property

        Public Property NumberOfConferenceRooms() As Integer
            Get
                Return Me.numberOfConferenceRoomsField
            End Get
            Set(value As Integer)
                Me.numberOfConferenceRoomsField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class SiteItems

        ''' <summary>
        ''' ActualSites and VirtualSites are two independent arrays of the same SiteItem type, each
        ''' written under its own wrapper element. Nothing stops one SiteItem object from appearing
        ''' in both.
        ''' </summary>
        Private actualSitesField() As SiteItem

        ''' <summary>
        ''' Either array may be Nothing while the other is set, so readers must check each one
        ''' separately.
        ''' </summary>
        Private virtualSitesField() As SiteItem

        ''' <summary>
        ''' The setter keeps the caller's array reference. Nothing means no ActualSites element is
        ''' written.
        ''' </summary>
        Public Property ActualSites() As SiteItem()
            Get
                Return Me.actualSitesField
            End Get
            Set(value As SiteItem())
                Me.actualSitesField = value
            End Set
        End Property

        ''' <summary>
        ''' Same behaviour as ActualSites for the second list.
        ''' </summary>
        Public Property VirtualSites() As SiteItem()
            Get
                Return Me.virtualSitesField
            End Get
            Set(value As SiteItem())
                Me.virtualSitesField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class UpdateProfileSummaryV3WebResponse

        ''' <summary>
        ''' The single payload of this reply. It is Nothing until assigned or deserialized, so
        ''' readers must test it before reading its members.
        ''' </summary>
        Private updateProfileSummaryResponseField As UpdateProfileSummaryResult

        ''' <summary>
        ''' The element is named UpdateProfileSummaryResponse after the property, although its type
        ''' is UpdateProfileSummaryResult.
        ''' </summary>
        Public Property UpdateProfileSummaryResponse() As UpdateProfileSummaryResult
            Get
                Return Me.updateProfileSummaryResponseField
            End Get
            Set(value As UpdateProfileSummaryResult)
                Me.updateProfileSummaryResponseField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class UpdateProfileSummaryV3

        ''' <summary>
        ''' Input shape for a profile update: address, contact, identity, flags and notes. Its flags
        ''' and codes are Nullable, so each one can be left unset. It has no ProfileRef and none of
        ''' the Suffix, MiddleName, AddressLine1, AddressLine2 or State members that
        ''' ProfileSummaryV3 carries.
        ''' </summary>
        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        ''' <summary>
        ''' Named Postcode here but PostCode on ProfileSummaryV3 and SiteItem. Element names follow
        ''' property names, so the XML names differ in case between these types.
        ''' </summary>
        Private postcodeField As String

        ''' <summary>
        ''' Copying to or from ProfileSummaryV3 must map names by hand: TelNumber to TelephoneNo,
        ''' FaxNumber to FaxNo and Email to EMailAddress.
        ''' </summary>
        Private telNumberField As String

        Private faxNumberField As String

        Private mobileNoField As String

        Private emailField As String

        ''' <summary>
        ''' Tri-state: True, False or Nothing, where Nothing is sent as nil. ProfileSummaryV3 holds
        ''' this flag as a plain Boolean, so copying into it needs a choice for Nothing; for
        ''' example, GetValueOrDefault gives False.
        ''' </summary>
        Private excludeFromMailingsField As System.Nullable(Of Boolean)

        Private passwordField As String

        Private companyRefField As String

        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        Private greetingField As String

        ''' <summary>
        ''' Vip, BlackListed, TypeOfPerson, ProfileType and Smoker are nullable Integers here.
        ''' ProfileSummaryV3 types TypeOfPerson and ProfileType as ProfileTypeOfPerson and
        ''' ProfileType and the rest as plain Integers, so values need conversion when moving
        ''' between the two classes.
        ''' </summary>
        Private vipField As System.Nullable(Of Integer)

        Private blackListedField As System.Nullable(Of Integer)

        Private typeOfPersonField As System.Nullable(Of Integer)

        Private nationalityField As String

        Private languageField As String

        ''' <summary>
        ''' Nullable here but a plain Date on ProfileSummaryV3, where an unknown birth date can only
        ''' be held as Date.MinValue.
        ''' </summary>
        Private dateOfBirthField As System.Nullable(Of Date)

        Private profileTypeField As System.Nullable(Of Integer)

        Private smokerField As System.Nullable(Of Integer)

        Private loyaltyIdField As String

        Private studentIdField As String

        Private genderField As String

        Private passportNumberField As String

        Private preferredRoomTypeField As String

        ''' <summary>
        ''' Tri-state like ExcludeFromMailings, and set independently of it.
        ''' </summary>
        Private excludeFromThirdPartyMailingsField As System.Nullable(Of Boolean)

        Private publicNotesField As String

        Private privateNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

        ''' <summary>
        ''' A String left as Nothing is omitted from the XML rather than sent empty. Which of the
        ''' two the service treats as "leave unchanged" is not decided in this class.
        ''' </summary>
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

        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set(value As String)
                Me.postcodeField = value
            End Set
        End Property

        Public Property TelNumber() As String
            Get
                Return Me.telNumberField
            End Get
            Set(value As String)
                Me.telNumberField = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set(value As String)
                Me.faxNumberField = value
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

        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Nothing is written as an xsi:nil element, and False is written as an explicit
        ''' false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ExcludeFromMailings() As System.Nullable(Of Boolean)
            Get
                Return Me.excludeFromMailingsField
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.excludeFromMailingsField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(value As String)
                Me.passwordField = value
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

        Public Property Greeting() As String
            Get
                Return Me.greetingField
            End Get
            Set(value As String)
                Me.greetingField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable. Nothing, 0 and other values all reach the service as distinct XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Vip() As System.Nullable(Of Integer)
            Get
                Return Me.vipField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.vipField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable Integer code with no allowed values defined here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property BlackListed() As System.Nullable(Of Integer)
            Get
                Return Me.blackListedField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.blackListedField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable Integer. The read-side counterpart is typed ProfileTypeOfPerson, so the two
        ''' cannot be assigned to each other directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property TypeOfPerson() As System.Nullable(Of Integer)
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.typeOfPersonField = value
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

        ''' <summary>
        ''' Nillable. When it is set, the time part and Kind of the Date are serialized along with
        ''' the day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DateOfBirth() As System.Nullable(Of Date)
            Get
                Return Me.dateOfBirthField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.dateOfBirthField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable Integer. On ProfileSummaryV3 the same name is typed ProfileType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ProfileType() As System.Nullable(Of Integer)
            Get
                Return Me.profileTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.profileTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Nillable Integer code with no allowed values defined here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Smoker() As System.Nullable(Of Integer)
            Get
                Return Me.smokerField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.smokerField = value
            End Set
        End Property

        Public Property LoyaltyId() As String
            Get
                Return Me.loyaltyIdField
            End Get
            Set(value As String)
                Me.loyaltyIdField = value
            End Set
        End Property

        Public Property StudentId() As String
            Get
                Return Me.studentIdField
            End Get
            Set(value As String)
                Me.studentIdField = value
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

        ''' <summary>
        ''' Nillable. It is independent of ExcludeFromMailings, so the two flags can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property ExcludeFromThirdPartyMailings() As System.Nullable(Of Boolean)
            Get
                Return Me.excludeFromThirdPartyMailingsField
            End Get
            Set(value As System.Nullable(Of Boolean))
                Me.excludeFromThirdPartyMailingsField = value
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

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class ProfileSummaryV3WebResponse

        ''' <summary>
        ''' Single payload of the profile reply. It is Nothing until assigned or deserialized.
        ''' </summary>
        Private profileSummaryField As ProfileSummaryV3

        Public Property ProfileSummary() As ProfileSummaryV3
            Get
                Return Me.profileSummaryField
            End Get
            Set(value As ProfileSummaryV3)
                Me.profileSummaryField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class ProfileSummaryV3

        ''' <summary>
        ''' Full read shape of a profile, keyed by ProfileRef. Its value-type members are plain
        ''' rather than Nullable and are not marked nillable, so each one is written with whatever
        ''' value it holds, and a missing element reads back as that type's default.
        ''' </summary>
        Private profileRefField As String

        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        ''' <summary>
        ''' Named EMailAddress here but Email on UpdateProfileSummaryV3, so the XML element names
        ''' differ.
        ''' </summary>
        Private eMailAddressField As String

        Private genderField As String

        ''' <summary>
        ''' Street and Area sit alongside AddressLine1 and AddressLine2, and County alongside State.
        ''' The class keeps both sets, and nothing copies values between them.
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

        Private companyRefField As String

        ''' <summary>
        ''' Plain Integer, so a reply without a Vip element gives 0.
        ''' </summary>
        Private vipField As Integer

        ''' <summary>
        ''' Plain Date, so an unset or missing birth date holds Date.MinValue, and that value is the
        ''' only sign that it is unknown.
        ''' </summary>
        Private dateOfBirthField As Date

        Private studentIdField As String

        ''' <summary>
        ''' Typed ProfileTypeOfPerson rather than the nullable Integer used on
        ''' UpdateProfileSummaryV3.
        ''' </summary>
        Private typeOfPersonField As ProfileTypeOfPerson

        Private passportNumberField As String

        Private preferredRoomTypeField As String

        ''' <summary>
        ''' Plain Boolean; False when never set or when absent from a reply.
        ''' </summary>
        Private excludeFromMailingsField As Boolean

        ''' <summary>
        ''' Smoker and BlackListed are plain Integers, defaulting to 0 when absent.
        ''' </summary>
        Private smokerField As Integer

        Private blackListedField As Integer

        Private loyaltyIdField As String

        ''' <summary>
        ''' Typed ProfileType, so it cannot hold "not supplied" the way the nullable Integer on
        ''' UpdateProfileSummaryV3 can.
        ''' </summary>
        Private profileTypeField As ProfileType

        Private excludeFromThirdPartyMailingsField As Boolean

        ''' <summary>
        ''' Suffix, MiddleName, AddressLine1, AddressLine2 and State appear only on this profile
        ''' class. An UpdateProfileSummaryV3 built from it has nowhere to put them.
        ''' </summary>
        Private suffixField As String

        Private middleNameField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private stateField As String

        Private publicNotesField As String

        Private privateNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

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

        ''' <summary>
        ''' Not nillable, so Date.MinValue is written as a real date when no birth date was set.
        ''' </summary>
        Public Property DateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set(value As Date)
                Me.dateOfBirthField = value
            End Set
        End Property

        Public Property StudentId() As String
            Get
                Return Me.studentIdField
            End Get
            Set(value As String)
                Me.studentIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The element content depends on how ProfileTypeOfPerson serializes. A value assigned here
        ''' is written as given, with no range check in this class.
        ''' </summary>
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

        ''' <summary>
        ''' Always carries True or False; there is no third "unknown" state as there is on
        ''' UpdateProfileSummaryV3.
        ''' </summary>
        Public Property ExcludeFromMailings() As Boolean
            Get
                Return Me.excludeFromMailingsField
            End Get
            Set(value As Boolean)
                Me.excludeFromMailingsField = value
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

        Public Property LoyaltyId() As String
            Get
                Return Me.loyaltyIdField
            End Get
            Set(value As String)
                Me.loyaltyIdField = value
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


    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class ProfileWithCustomAttributes

        ''' <summary>
        ''' Pairs one profile with its custom attribute entries. The two are independent, so
        ''' CustomAttributes may be Nothing or empty while Profile is set, and the other way round.
        ''' </summary>
        Private profileField As ProfileSummaryV3

        ''' <summary>
        ''' Backing array for CustomAttributes. It is Nothing until assigned, and readers must check
        ''' for that before enumerating.
        ''' </summary>
        Private customAttributesField() As ProfileCustomAttributes

        Public Property Profile() As ProfileSummaryV3
            Get
                Return Me.profileField
            End Get
            Set(value As ProfileSummaryV3)
                Me.profileField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a CustomAttributes wrapper with one child per entry. Nothing omits the
        ''' wrapper, and the setter keeps the caller's array.
        ''' </summary>
        Public Property CustomAttributes() As ProfileCustomAttributes()
            Get
                Return Me.customAttributesField
            End Get
            Set(value As ProfileCustomAttributes())
                Me.customAttributesField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(),
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
   System.Diagnostics.DebuggerStepThroughAttribute(),
   System.ComponentModel.DesignerCategoryAttribute("code"),
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Partial Public Class SetReservationBillingAddressWebResponse
        ''' <summary>
        ''' The reply carries its result as a single string. No parsing or success test is done
        ''' here, so callers read its text themselves, and Nothing leaves the element out.
        ''' </summary>
        Private successResponseField As String

        Public Property SuccessResponse() As String
            Get
                Return Me.successResponseField
            End Get
            Set(value As String)
                Me.successResponseField = value
            End Set
        End Property
    End Class


End Namespace
