' Defines plain data records that carry ledger-transaction, financial-transaction, company-profile
' and person-profile summaries, plus a code/value pair type, through XML serialization in a single
' XML namespace. There is no logic: every public property reads or writes exactly one private
' backing field. Data therefore moves only when a caller or the XmlSerializer sets properties and
' later reads them back. The company and person profile records both use the pair type through
' their AttributeValues arrays, and that is the only link between the classes. Every Nullable
' property carries IsNullable:=True, so an unset value is written as an xsi:nil element, while an
' unset String is left out of the output.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfin_LedgerTransSummary
        Inherits Object

        ''' <summary>
        ''' Summary of one ledger transaction as exchanged in XML. Nothing is validated or
        ''' defaulted, so each field keeps exactly what the caller or the deserializer put there.
        ''' The serializer writes the public properties as child elements in the order they are
        ''' declared, so moving a property changes the element order that readers of the XML see.
        ''' </summary>
        Private groupIdField As String

        ''' <summary>
        ''' Site identifier kept as free text with no format or length check. An unset value is
        ''' omitted from the XML entirely rather than sent empty, so a reader gets Nothing, not an
        ''' empty string.
        ''' </summary>
        Private sourceSiteIdField As String

        ''' <summary>
        ''' The ledger record keys its transaction by a String, whereas cpmsfin_FinTransSummary uses
        ''' a non-nullable Integer TransId. No conversion between the two exists here, so code that
        ''' matches one against the other must convert explicitly and handle non-numeric text.
        ''' </summary>
        Private ledgTransIDField As String

        Private companyRefField As String

        Private operatorCodeField As String

        ''' <summary>
        ''' The element name comes from the property TimeStamp, with a capital S, while the
        ''' financial summary spells its property Timestamp. XML names are case-sensitive, so
        ''' changing the casing of either property changes the element name and breaks readers that
        ''' expect the current spelling.
        ''' </summary>
        Private timeStampField As System.Nullable(Of Date)

        ''' <summary>
        ''' Entry type travels as a raw nullable Integer code. This class maps no names to the
        ''' numbers and accepts any Integer, including negatives, so meaning must be checked where
        ''' the value is used.
        ''' </summary>
        Private entryTypeField As System.Nullable(Of Integer)

        Private analCodeField As String

        Private paymentCodeField As String

        Private descriptionField As String

        ''' <summary>
        ''' Money amounts use Decimal, which holds base-ten values such as 19.99 exactly. GrossValue
        ''' and Balance are stored independently, and nothing here keeps the balance in step with
        ''' the gross value.
        ''' </summary>
        Private grossValueField As System.Nullable(Of Decimal)

        Private balanceField As System.Nullable(Of Decimal)

        Private modifiedField As System.Nullable(Of Date)

        ''' <summary>
        ''' Booking reference as text. With RoomPickId, FolioId and FolioSplitId below, it ties the
        ''' ledger line to a stay, but no field requires another, so any subset may be set or left
        ''' Nothing.
        ''' </summary>
        Private bookRefField As String

        Private roomPickIdField As System.Nullable(Of Integer)

        Private folioIdField As System.Nullable(Of Integer)

        Private folioSplitIdField As System.Nullable(Of Integer)

        '''<remarks/>
        Public Property GroupId() As String
            Get
                ' Returns the stored reference unchanged. An element missing from incoming XML
                ' leaves this Nothing, so callers must not assume a value after deserialization.
                Return Me.groupIdField
            End Get
            Set(value As String)
                Me.groupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SourceSiteId() As String
            Get
                Return Me.sourceSiteIdField
            End Get
            Set(value As String)
                Me.sourceSiteIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LedgTransID() As String
            Get
                Return Me.ledgTransIDField
            End Get
            Set(value As String)
                Me.ledgTransIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OperatorCode() As String
            Get
                Return Me.operatorCodeField
            End Get
            Set(value As String)
                Me.operatorCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property TimeStamp() As System.Nullable(Of Date)
            Get
                ' Reading TimeStamp.Value when no time was sent throws InvalidOperationException.
                ' Check HasValue first, or use GetValueOrDefault, which returns DateTime.MinValue
                ' for a nil element.
                Return Me.timeStampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.timeStampField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property EntryType() As System.Nullable(Of Integer)
            Get
                Return Me.entryTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.entryTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set(value As String)
                Me.analCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentCode() As String
            Get
                Return Me.paymentCodeField
            End Get
            Set(value As String)
                Me.paymentCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property GrossValue() As System.Nullable(Of Decimal)
            Get
                ' Nullable arithmetic in VB propagates Nothing: if GrossValue is Nothing,
                ' GrossValue + 10D is Nothing rather than 10. Comparisons against it also yield
                ' Nothing, which an If statement treats as False.
                Return Me.grossValueField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.grossValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Balance() As System.Nullable(Of Decimal)
            Get
                Return Me.balanceField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.balanceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Modified() As System.Nullable(Of Date)
            Get
                Return Me.modifiedField
            End Get
            Set(value As System.Nullable(Of Date))
                ' Stores the Date with whatever Kind it carries. The serializer writes a Utc value
                ' with a Z suffix, a Local value with the machine's offset, and an Unspecified
                ' value with no zone, so the Kind set here decides how the modification time is
                ' read elsewhere.
                Me.modifiedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                ' Plain assignment: nothing trims the reference, changes its case, or checks it
                ' against RoomPickId, so inconsistent pairs pass through unchanged.
                Me.bookRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property RoomPickId() As System.Nullable(Of Integer)
            Get
                Return Me.roomPickIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.roomPickIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FolioId() As System.Nullable(Of Integer)
            Get
                Return Me.folioIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                ' FolioId and FolioSplitId are set independently. A split id may arrive with no
                ' folio id, and this class does not reject that combination.
                Me.folioIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FolioSplitId() As System.Nullable(Of Integer)
            Get
                Return Me.folioSplitIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.folioSplitIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfin_FinTransSummary
        Inherits Object

        ''' <summary>
        ''' Summary of one financial transaction line, wider than the ledger summary. It adds
        ''' package, room, invoice, tax, per-unit and total figures, as well as status, revenue type
        ''' and source links. Like the other records it only holds values, and setting one field
        ''' never computes another.
        ''' </summary>
        Private groupIdField As String

        Private sourceSiteIdField As String

        ''' <summary>
        ''' TransId is the one non-nullable value in this record, so it is always written, as 0 when
        ''' never set. A missing TransId element on reading also leaves 0, so 0 cannot distinguish
        ''' an absent id from an id of zero.
        ''' </summary>
        Private transIdField As Integer

        ''' <summary>
        ''' Spelled Timestamp with a lower-case s, unlike the ledger summary's TimeStamp. Keep the
        ''' casing, since the property name becomes the element name in the XML.
        ''' </summary>
        Private timestampField As System.Nullable(Of Date)

        Private operatorCodeField As String

        ''' <summary>
        ''' EntryType and ItemType are separate nullable Integer codes with no enumeration or range
        ''' check here. Either may be nil while the other is set.
        ''' </summary>
        Private entryTypeField As System.Nullable(Of Integer)

        Private itemTypeField As System.Nullable(Of Integer)

        Private analCodeField As String

        Private paymentCodeField As String

        ''' <summary>
        ''' Package code and PackageTag travel independently, so a tag without a code, or a code
        ''' without a tag, is accepted as is.
        ''' </summary>
        Private packageCodeField As String

        Private packageTagField As System.Nullable(Of Integer)

        Private bookRefField As String

        Private roomPickIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Room and company references, invoice id and description are free text. An unset one is
        ''' dropped from the XML, while an empty string is written as an empty element and reads
        ''' back as an empty string, so Nothing and empty stay distinct across a round trip.
        ''' </summary>
        Private roomIDField As String

        Private companyRefField As String

        Private invoiceIDField As String

        Private descriptionField As String

        ''' <summary>
        ''' Identifier of a currency conversion, held as a nullable Integer. This record carries no
        ''' rate or currency code, so the amounts below are stored exactly as given with no
        ''' conversion applied.
        ''' </summary>
        Private currencyConvIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Tax rule kept as a text code. This class never works out TaxTotal from it or from the
        ''' nett figures.
        ''' </summary>
        Private taxRuleField As String

        ''' <summary>
        ''' Per-unit amounts are Decimal while Quantity is Double. VB widens Decimal times Double to
        ''' Double, so NettPerUnit * Quantity gives a binary floating-point result. Converting
        ''' Quantity with CDec first keeps the product in Decimal.
        ''' </summary>
        Private nettPerUnitField As System.Nullable(Of Decimal)

        Private grossPerUnitField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Quantity is a Double, so it may be fractional, such as 2.5 units. A value such as 0.1 is
        ''' held only approximately in binary, which matters if it is later compared for equality.
        ''' </summary>
        Private quantityField As System.Nullable(Of Double)

        ''' <summary>
        ''' NettTotal, TaxTotal and GrossTotal are three independent fields, and nothing checks that
        ''' NettTotal plus TaxTotal equals GrossTotal. For example, 100, 20 and 125 would be stored
        ''' and sent unchanged.
        ''' </summary>
        Private nettTotalField As System.Nullable(Of Decimal)

        Private taxTotalField As System.Nullable(Of Decimal)

        Private grossTotalField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Status is a raw nullable Integer, and no allowed set of values is enforced here.
        ''' </summary>
        Private statusField As System.Nullable(Of Integer)

        Private marketSourceCodeField As String

        Private commentsField As String

        ''' <summary>
        ''' ModifiedTimestamp, ForDate and Timestamp are three unrelated dates. None is derived from
        ''' another, and no order between them is checked.
        ''' </summary>
        Private modifiedTimestampField As System.Nullable(Of Date)

        Private forDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' RevenueType is another bare Integer code with no mapping in this file.
        ''' </summary>
        Private revenueTypeField As System.Nullable(Of Integer)

        ''' <summary>
        ''' The Source fields sit beside BookRef, RoomPickId and FolioId but are not linked to them.
        ''' Setting a source reference neither clears nor copies the current ones.
        ''' </summary>
        Private sourceBookRefField As String

        Private sourceRoomPickIdField As System.Nullable(Of Integer)

        Private sourceFolioIdField As System.Nullable(Of Integer)

        Private folioIdField As System.Nullable(Of Integer)

        Private folioSplitIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Owner is a nullable Integer with no meaning defined in this class; a nil element reads
        ''' back as Nothing.
        ''' </summary>
        Private ownerField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Param2 is passed through as free text, and nothing here parses it.
        ''' </summary>
        Private param2Field As String

        '''<remarks/>
        Public Property GroupId() As String
            Get
                Return Me.groupIdField
            End Get
            Set(value As String)
                Me.groupIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SourceSiteId() As String
            Get
                Return Me.sourceSiteIdField
            End Get
            Set(value As String)
                Me.sourceSiteIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransId() As Integer
            Get
                Return Me.transIdField
            End Get
            Set(value As Integer)
                Me.transIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Timestamp() As System.Nullable(Of Date)
            Get
                Return Me.timestampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.timestampField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OperatorCode() As String
            Get
                Return Me.operatorCodeField
            End Get
            Set(value As String)
                Me.operatorCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property EntryType() As System.Nullable(Of Integer)
            Get
                Return Me.entryTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.entryTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ItemType() As System.Nullable(Of Integer)
            Get
                Return Me.itemTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.itemTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set(value As String)
                Me.analCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentCode() As String
            Get
                Return Me.paymentCodeField
            End Get
            Set(value As String)
                Me.paymentCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PackageTag() As System.Nullable(Of Integer)
            Get
                Return Me.packageTagField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.packageTagField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RoomPickId() As System.Nullable(Of Integer)
            Get
                Return Me.roomPickIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.roomPickIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InvoiceID() As String
            Get
                Return Me.invoiceIDField
            End Get
            Set(value As String)
                Me.invoiceIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CurrencyConvId() As System.Nullable(Of Integer)
            Get
                Return Me.currencyConvIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.currencyConvIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxRule() As String
            Get
                Return Me.taxRuleField
            End Get
            Set(value As String)
                Me.taxRuleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NettPerUnit() As System.Nullable(Of Decimal)
            Get
                Return Me.nettPerUnitField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.nettPerUnitField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property GrossPerUnit() As System.Nullable(Of Decimal)
            Get
                Return Me.grossPerUnitField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.grossPerUnitField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Quantity() As System.Nullable(Of Double)
            Get
                ' Returns Nothing when the element was nil. Callers multiplying by Quantity should
                ' handle that, since Nothing times any price is Nothing.
                Return Me.quantityField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.quantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NettTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.nettTotalField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.nettTotalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TaxTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.taxTotalField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.taxTotalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property GrossTotal() As System.Nullable(Of Decimal)
            Get
                Return Me.grossTotalField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.grossTotalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Status() As System.Nullable(Of Integer)
            Get
                Return Me.statusField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property MarketSourceCode() As String
            Get
                Return Me.marketSourceCodeField
            End Get
            Set(value As String)
                Me.marketSourceCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set(value As String)
                Me.commentsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ModifiedTimestamp() As System.Nullable(Of Date)
            Get
                Return Me.modifiedTimestampField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.modifiedTimestampField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ForDate() As System.Nullable(Of Date)
            Get
                Return Me.forDateField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.forDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RevenueType() As System.Nullable(Of Integer)
            Get
                Return Me.revenueTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.revenueTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SourceBookRef() As String
            Get
                Return Me.sourceBookRefField
            End Get
            Set(value As String)
                Me.sourceBookRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property SourceRoomPickId() As System.Nullable(Of Integer)
            Get
                Return Me.sourceRoomPickIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.sourceRoomPickIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property SourceFolioId() As System.Nullable(Of Integer)
            Get
                Return Me.sourceFolioIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.sourceFolioIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FolioId() As System.Nullable(Of Integer)
            Get
                Return Me.folioIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.folioIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FolioSplitId() As System.Nullable(Of Integer)
            Get
                Return Me.folioSplitIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.folioSplitIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Owner() As System.Nullable(Of Integer)
            Get
                Return Me.ownerField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.ownerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Param2() As String
            Get
                Return Me.param2Field
            End Get
            Set(value As String)
                Me.param2Field = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsprf_CompanyProfileSummary
        Inherits Object

        ''' <summary>
        ''' Summary of one company profile: address and contact details, credit settings, revenue
        ''' and booking statistics, a modification time and an open list of attribute code/value
        ''' pairs. Statistics are held as supplied, and nothing in this class recalculates them.
        ''' </summary>
        Private companyRefField As String

        Private companyTypeField As System.Nullable(Of Integer)

        Private nameField As String

        ''' <summary>
        ''' Address lines are separate free-text fields and none is required. Unset lines are
        ''' omitted from the XML rather than sent blank.
        ''' </summary>
        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postcodeField As String

        Private telNoField As String

        Private faxNoField As String

        ''' <summary>
        ''' The second fax number is independent of FaxNo, so either may be set alone.
        ''' </summary>
        Private faxNo2Field As String

        Private eMailField As String

        ''' <summary>
        ''' Reference to a contact profile, held as text. This record neither embeds nor loads that
        ''' profile.
        ''' </summary>
        Private contactProfileRefField As String

        ''' <summary>
        ''' CreditFacility is a nullable Integer code and CreditLimit a nullable Decimal. No check
        ''' ties them together, so a limit may arrive while the facility is nil or zero.
        ''' </summary>
        Private creditFacilityField As System.Nullable(Of Integer)

        Private creditLimitField As System.Nullable(Of Decimal)

        Private notesField As String

        ''' <summary>
        ''' Revenue figures for month to date, year to date and last year are Decimal and stored
        ''' independently. No rule here keeps month to date at or below year to date.
        ''' </summary>
        Private revenueMtdField As System.Nullable(Of Decimal)

        Private revenueYtdField As System.Nullable(Of Decimal)

        Private revenueLastYearField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Booking counts are Double rather than Integer, so fractional counts such as 3.5
        ''' round-trip. Code that needs whole numbers must round them itself.
        ''' </summary>
        Private bookingsMtdField As System.Nullable(Of Double)

        Private bookingsYtdField As System.Nullable(Of Double)

        Private bookingsLastYearField As System.Nullable(Of Double)

        ''' <summary>
        ''' Hold is a nullable Integer flag with no range check, so any integer value round-trips.
        ''' </summary>
        Private holdField As System.Nullable(Of Integer)

        Private companyRegNumField As String

        ''' <summary>
        ''' ModifyTimeStamp is a plain Date, not Nullable, so it is always written. An unset value
        ''' goes out as DateTime.MinValue, 0001-01-01T00:00:00, and a missing element on reading
        ''' also leaves that value.
        ''' </summary>
        Private modifyTimeStampField As Date

        ''' <summary>
        ''' Holds the profile's attribute pairs. The serializer writes them inside an
        ''' AttributeValues element, one SyncAttributes child per array item, in array order. When
        ''' the array is Nothing the element is left out, and an empty array gives an empty wrapper
        ''' element.
        ''' </summary>
        Private attributeValuesField() As SyncAttributes

        ''' <summary>
        ''' RFlag is a nullable Integer with no meaning defined in this file, and it is passed
        ''' through unchanged.
        ''' </summary>
        Private rFlagField As System.Nullable(Of Integer)

        Private iATAField As String

        '''<remarks/>
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CompanyType() As System.Nullable(Of Integer)
            Get
                Return Me.companyTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.companyTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As String
            Get
                ' Name is optional like every String member here; an unset name is left out of the
                ' XML rather than sent empty.
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set(value As String)
                Me.postcodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TelNo() As String
            Get
                Return Me.telNoField
            End Get
            Set(value As String)
                Me.telNoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FaxNo() As String
            Get
                Return Me.faxNoField
            End Get
            Set(value As String)
                Me.faxNoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FaxNo2() As String
            Get
                Return Me.faxNo2Field
            End Get
            Set(value As String)
                Me.faxNo2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMail() As String
            Get
                Return Me.eMailField
            End Get
            Set(value As String)
                Me.eMailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ContactProfileRef() As String
            Get
                Return Me.contactProfileRefField
            End Get
            Set(value As String)
                Me.contactProfileRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CreditFacility() As System.Nullable(Of Integer)
            Get
                Return Me.creditFacilityField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.creditFacilityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CreditLimit() As System.Nullable(Of Decimal)
            Get
                Return Me.creditLimitField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.creditLimitField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RevenueMtd() As System.Nullable(Of Decimal)
            Get
                Return Me.revenueMtdField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.revenueMtdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RevenueYtd() As System.Nullable(Of Decimal)
            Get
                Return Me.revenueYtdField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.revenueYtdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RevenueLastYear() As System.Nullable(Of Decimal)
            Get
                Return Me.revenueLastYearField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.revenueLastYearField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BookingsMtd() As System.Nullable(Of Double)
            Get
                Return Me.bookingsMtdField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.bookingsMtdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BookingsYtd() As System.Nullable(Of Double)
            Get
                Return Me.bookingsYtdField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.bookingsYtdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BookingsLastYear() As System.Nullable(Of Double)
            Get
                Return Me.bookingsLastYearField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.bookingsLastYearField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Hold() As System.Nullable(Of Integer)
            Get
                Return Me.holdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.holdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyRegNum() As String
            Get
                Return Me.companyRegNumField
            End Get
            Set(value As String)
                Me.companyRegNumField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ModifyTimeStamp() As Date
            Get
                ' Because the type cannot hold Nothing, this returns DateTime.MinValue rather than
                ' Nothing when no time was ever set.
                Return Me.modifyTimeStampField
            End Get
            Set(value As Date)
                Me.modifyTimeStampField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AttributeValues() As SyncAttributes()
            Get
                ' Returns the stored array itself, not a copy, so changing an item through the
                ' result changes this profile's data.
                Return Me.attributeValuesField
            End Get
            Set(value() As SyncAttributes)
                ' Keeps the caller's array reference, so later changes the caller makes to that
                ' array show up here. No duplicate or Nothing entries are removed.
                Me.attributeValuesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RFlag() As System.Nullable(Of Integer)
            Get
                Return Me.rFlagField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.rFlagField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IATA() As String
            Get
                ' IATA code kept as free text, with no length or format check.
                Return Me.iATAField
            End Get
            Set(value As String)
                Me.iATAField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class SyncAttributes
        Inherits Object

        ''' <summary>
        ''' One attribute code paired with its text value, used by both profile summaries. The code
        ''' need not be unique within an array, so two items with the same code are both kept and
        ''' sent in array order, and readers decide which one applies.
        ''' </summary>
        Private attributeCodeField As String

        ''' <summary>
        ''' Every attribute value is a String regardless of what it represents, so numbers or dates
        ''' must be formatted by the sender and parsed by the reader.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        Public Property AttributeCode() As String
            Get
                ' Returns Nothing for a pair whose code element was missing, so callers matching
                ' on the code should allow for that.
                Return Me.attributeCodeField
            End Get
            Set(value As String)
                Me.attributeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                ' VB names are case-insensitive, so value here is the setter parameter, which
                ' hides the property Value inside the setter; Me.valueField is the backing field.
                Me.valueField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsprf_PersonProfileSummary
        Inherits Object

        ''' <summary>
        ''' Summary of one person profile: identity and contact details, mailing and status flags,
        ''' spend and stay statistics, details of the last stay, a company link and attribute
        ''' code/value pairs. IsCompanyContact, ModifyTimeStamp and ExcludeFromThirdPartyMailings
        ''' are plain value types. Unlike the nullable and String members, these three are always
        ''' written and cannot be absent.
        ''' </summary>
        Private profileRefField As String

        ''' <summary>
        ''' ProfileType and TypeOfPerson are two separate nullable Integer codes. This class neither
        ''' maps them to names nor checks that they agree.
        ''' </summary>
        Private profileTypeField As System.Nullable(Of Integer)

        Private typeOfPersonField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Nationality and Language are free text with no code-list check.
        ''' </summary>
        Private nationalityField As String

        Private languageField As String

        ''' <summary>
        ''' DOB is a nullable Date, so an unknown birth date travels as nil. GetValueOrDefault would
        ''' give DateTime.MinValue, which should not be mistaken for a real date.
        ''' </summary>
        Private dOBField As System.Nullable(Of Date)

        ''' <summary>
        ''' Salutation, forename and surname are stored separately, and no full name is built here.
        ''' </summary>
        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        ''' <summary>
        ''' CompanyRef links the person to a company profile by reference only; the company is not
        ''' loaded or checked to exist.
        ''' </summary>
        Private companyRefField As String

        Private streetField As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        ''' <summary>
        ''' Spelled PostCode here but Postcode in the company summary. The spelling is the XML
        ''' element name, so the two records do not share one element name.
        ''' </summary>
        Private postCodeField As String

        Private telNoField As String

        Private faxNoField As String

        Private mobileNoField As String

        Private eMailField As String

        Private notesField As String

        ''' <summary>
        ''' ExcludeFromMailings is a nullable Integer and can be unknown.
        ''' ExcludeFromThirdPartyMailings further down is a plain Boolean that is always sent and
        ''' defaults to False.
        ''' </summary>
        Private excludeFromMailingsField As System.Nullable(Of Integer)

        ''' <summary>
        ''' VIP, Smoker and BlackListed are nullable Integer flags with no range check, so values
        ''' other than 0 and 1 round-trip unchanged.
        ''' </summary>
        Private vIPField As System.Nullable(Of Integer)

        Private smokerField As System.Nullable(Of Integer)

        Private blackListedField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Average spends are Decimal and stored as given. This class does not work out AvgAllSpend
        ''' from AvgSpend1 and AvgSpend2.
        ''' </summary>
        Private avgSpend1Field As System.Nullable(Of Decimal)

        Private avgSpend2Field As System.Nullable(Of Decimal)

        Private avgAllSpendField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' AvgStayLength is an Integer, so an average such as 2.5 nights cannot be carried, and the
        ''' sender must round before setting it.
        ''' </summary>
        Private avgStayLengthField As System.Nullable(Of Integer)

        Private avgLedgerSpendField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' NoOfStays is held separately from the averages. Nothing here checks that the averages
        ''' are nil when the count is zero.
        ''' </summary>
        Private noOfStaysField As System.Nullable(Of Integer)

        ''' <summary>
        ''' LastArrival and LastDepart are independent nullable Dates, and no check keeps departure
        ''' on or after arrival.
        ''' </summary>
        Private lastArrivalField As System.Nullable(Of Date)

        Private lastDepartField As System.Nullable(Of Date)

        ''' <summary>
        ''' Last room type, room id and site id describe the most recent stay as text and are not
        ''' checked against each other.
        ''' </summary>
        Private lastRoomTypeField As String

        Private lastRoomIDField As String

        Private lastSiteIDField As String

        ''' <summary>
        ''' The last-stay spends mirror the average spends: Decimal values stored as supplied, with
        ''' LastAllSpend not derived from the other two.
        ''' </summary>
        Private lastSpend1Field As System.Nullable(Of Decimal)

        Private lastSpend2Field As System.Nullable(Of Decimal)

        Private lastAllSpendField As System.Nullable(Of Decimal)

        Private lastSourceField As String

        ''' <summary>
        ''' UseCompanyAddress is a nullable Integer flag. Setting it does not copy the company's
        ''' address into the address fields above.
        ''' </summary>
        Private useCompanyAddressField As System.Nullable(Of Integer)

        ''' <summary>
        ''' IsCompanyContact is a plain Boolean that is always serialized, so a record that never
        ''' sets it sends False.
        ''' </summary>
        Private isCompanyContactField As Boolean

        ''' <summary>
        ''' Greeting and LoyaltyId are free text, stored without checks.
        ''' </summary>
        Private greetingField As String

        Private loyaltyIdField As String

        ''' <summary>
        ''' A non-nullable Date, as on the company summary: it goes out as DateTime.MinValue when
        ''' never set, so receivers cannot tell an unset time from that date.
        ''' </summary>
        Private modifyTimeStampField As Date

        ''' <summary>
        ''' Same SyncAttributes array shape as on the company summary. The two profiles share array
        ''' instances only if a caller assigns the same array to both.
        ''' </summary>
        Private attributeValuesField() As SyncAttributes

        Private rFlagField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Gender is a nullable Integer code with no mapping or range check here.
        ''' </summary>
        Private genderField As System.Nullable(Of Integer)

        Private studentIdField As String

        ''' <summary>
        ''' A plain Boolean, so there is no unknown state. Unlike ExcludeFromMailings, it is written
        ''' even when never set, as False.
        ''' </summary>
        Private excludeFromThirdPartyMailingsField As Boolean

        '''<remarks/>
        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ProfileType() As System.Nullable(Of Integer)
            Get
                Return Me.profileTypeField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.profileTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TypeOfPerson() As System.Nullable(Of Integer)
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.typeOfPersonField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set(value As String)
                Me.nationalityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Language() As String
            Get
                Return Me.languageField
            End Get
            Set(value As String)
                Me.languageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property DOB() As System.Nullable(Of Date)
            Get
                Return Me.dOBField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.dOBField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                Me.companyRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TelNo() As String
            Get
                Return Me.telNoField
            End Get
            Set(value As String)
                Me.telNoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FaxNo() As String
            Get
                Return Me.faxNoField
            End Get
            Set(value As String)
                Me.faxNoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set(value As String)
                Me.mobileNoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMail() As String
            Get
                Return Me.eMailField
            End Get
            Set(value As String)
                Me.eMailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ExcludeFromMailings() As System.Nullable(Of Integer)
            Get
                Return Me.excludeFromMailingsField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.excludeFromMailingsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VIP() As System.Nullable(Of Integer)
            Get
                Return Me.vIPField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.vIPField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Smoker() As System.Nullable(Of Integer)
            Get
                Return Me.smokerField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.smokerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BlackListed() As System.Nullable(Of Integer)
            Get
                Return Me.blackListedField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.blackListedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AvgSpend1() As System.Nullable(Of Decimal)
            Get
                Return Me.avgSpend1Field
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.avgSpend1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AvgSpend2() As System.Nullable(Of Decimal)
            Get
                Return Me.avgSpend2Field
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.avgSpend2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AvgAllSpend() As System.Nullable(Of Decimal)
            Get
                Return Me.avgAllSpendField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.avgAllSpendField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AvgStayLength() As System.Nullable(Of Integer)
            Get
                Return Me.avgStayLengthField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.avgStayLengthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AvgLedgerSpend() As System.Nullable(Of Decimal)
            Get
                Return Me.avgLedgerSpendField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.avgLedgerSpendField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NoOfStays() As System.Nullable(Of Integer)
            Get
                Return Me.noOfStaysField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.noOfStaysField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property LastArrival() As System.Nullable(Of Date)
            Get
                Return Me.lastArrivalField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.lastArrivalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property LastDepart() As System.Nullable(Of Date)
            Get
                Return Me.lastDepartField
            End Get
            Set(value As System.Nullable(Of Date))
                Me.lastDepartField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LastRoomType() As String
            Get
                Return Me.lastRoomTypeField
            End Get
            Set(value As String)
                Me.lastRoomTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LastRoomID() As String
            Get
                Return Me.lastRoomIDField
            End Get
            Set(value As String)
                Me.lastRoomIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LastSiteID() As String
            Get
                Return Me.lastSiteIDField
            End Get
            Set(value As String)
                Me.lastSiteIDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property LastSpend1() As System.Nullable(Of Decimal)
            Get
                Return Me.lastSpend1Field
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.lastSpend1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property LastSpend2() As System.Nullable(Of Decimal)
            Get
                Return Me.lastSpend2Field
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.lastSpend2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property LastAllSpend() As System.Nullable(Of Decimal)
            Get
                Return Me.lastAllSpendField
            End Get
            Set(value As System.Nullable(Of Decimal))
                Me.lastAllSpendField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LastSource() As String
            Get
                Return Me.lastSourceField
            End Get
            Set(value As String)
                Me.lastSourceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property UseCompanyAddress() As System.Nullable(Of Integer)
            Get
                Return Me.useCompanyAddressField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.useCompanyAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IsCompanyContact() As Boolean
            Get
                Return Me.isCompanyContactField
            End Get
            Set(value As Boolean)
                Me.isCompanyContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Greeting() As String
            Get
                Return Me.greetingField
            End Get
            Set(value As String)
                Me.greetingField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LoyaltyId() As String
            Get
                Return Me.loyaltyIdField
            End Get
            Set(value As String)
                Me.loyaltyIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ModifyTimeStamp() As Date
            Get
                Return Me.modifyTimeStampField
            End Get
            Set(value As Date)
                Me.modifyTimeStampField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AttributeValues() As SyncAttributes()
            Get
                Return Me.attributeValuesField
            End Get
            Set(value() As SyncAttributes)
                Me.attributeValuesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RFlag() As System.Nullable(Of Integer)
            Get
                Return Me.rFlagField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.rFlagField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Gender() As System.Nullable(Of Integer)
            Get
                Return Me.genderField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.genderField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StudentId() As String
            Get
                Return Me.studentIdField
            End Get
            Set(value As String)
                Me.studentIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExcludeFromThirdPartyMailings() As Boolean
            Get
                Return Me.excludeFromThirdPartyMailingsField
            End Get
            Set(value As Boolean)
                ' Assignment only: setting this does not change ExcludeFromMailings.
                Me.excludeFromThirdPartyMailingsField = value
            End Set
        End Property

    End Class

End Namespace
