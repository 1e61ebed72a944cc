' Defines the line-item record that sits in a Document's Details wrapper, along with that wrapper.
' DocumentDetail repeats header keys on every line, such as DocumentHeaderId,
' DocumentSetSequenceNo, DocumentType and AccountRef. Its only link to the owning header is those
' values, copied in by whoever builds it. Money comes as per-unit and total pairs for gross and
' nett plus a tax total, all stored as given with no arithmetic between them. Optional dates, ids
' and the source type use Nullable types marked IsNullable, so an unknown value is sent as nil
' rather than dropped.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class DocumentDetails
        ''' <summary>
        ''' Nothing until set; an absent Items element in a message also leaves it Nothing, so a
        ''' header can arrive with a Details object holding no array.
        ''' </summary>
        Private itemsField() As DocumentDetail

        Public Property Items() As DocumentDetail()
            Get
                Return itemsField
            End Get
            Set(ByVal value As DocumentDetail())
                itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Members are declared alphabetically rather than grouped, so related fields such as the gross
    ''' and nett pairs are spread through the class.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class DocumentDetail
        ''' <summary>
        ''' Nullable with IsNullable, so a line with no accommodation start sends nil; the spelling
        ''' of the name is what appears as the element name.
        ''' </summary>
        Private accomodationFromDateField As DateTime?
        Private accountRefField As String
        Private createdByField As String
        Private createdTimestampField As DateTime
        Private cRSRefField As String
        Private descriptionField As String
        Private documentDetailIdField As Integer
        ''' <summary>
        ''' Must be set to the owning Document's DocumentHeaderId by the caller; no code here reads
        ''' the header to fill it.
        ''' </summary>
        Private documentHeaderIdField As Integer
        Private documentSetSequenceNoField As Integer
        Private documentTypeField As DocumentTypes
        Private dueDateField As DateTime?
        Private entryTypeField As Integer
        Private forDateField As DateTime?
        ''' <summary>
        ''' GrossPerUnit and GrossTotal are separate and nothing multiplies by Quantity. With
        ''' Quantity 3 and GrossPerUnit 10, GrossTotal is whatever was assigned, not necessarily 30.
        ''' </summary>
        Private grossPerUnitField As Decimal
        Private grossTotalField As Decimal
        Private itemTypeField As Integer
        Private linkModeField As Integer
        ''' <summary>
        ''' MarketSegmentId and PMSLinkId are nullable ids, so Nothing is kept distinct from 0 and
        ''' is sent as nil.
        ''' </summary>
        Private marketSegmentIdField As Integer?
        Private modifiedByField As String
        Private modifiedTimestampField As DateTime
        Private nettPerUnitField As Decimal
        Private nettTotalField As Decimal
        ''' <summary>
        ''' Nights is a plain Integer with no link to AccomodationFromDate. Unset, it is sent as 0,
        ''' and a negative value is not rejected.
        ''' </summary>
        Private nightsField As Integer
        Private originalDescriptionField As String
        Private pMSLinkIdField As Integer?
        Private pMSRefField As String
        Private productCodeField As String
        ''' <summary>
        ''' Quantity is a Double while every amount is Decimal. A fraction such as 0.5 is allowed,
        ''' but values like 0.1 are not exact in binary, and under Option Strict, multiplying by a
        ''' Decimal gives a Double that needs CDec before it can be stored back into an amount.
        ''' </summary>
        Private quantityField As Double
        Private ratePlanCodeField As String
        Private salesCodeField As String
        ''' <summary>
        ''' SequenceNo is separate from DocumentSetSequenceNo, and nothing checks that it is unique
        ''' among a header's lines or that lines are kept in its order.
        ''' </summary>
        Private sequenceNoField As Integer
        ''' <summary>
        ''' Nullable(Of ...) requires TransactionSourceTypes to be a value type. With IsNullable, a
        ''' line whose source is unknown carries nil instead of that type's default.
        ''' </summary>
        Private sourceTypeField As TransactionSourceTypes?
        Private statusField As Integer
        Private taxRuleCodeField As String
        ''' <summary>
        ''' TaxTotal is not derived from TaxRuleCode, and no check ties it to the other totals: a
        ''' line with NettTotal 100 and TaxTotal 20 may carry a GrossTotal of 120 or any other
        ''' figure.
        ''' </summary>
        Private taxTotalField As Decimal
        ''' <summary>
        ''' TransactionType is non-nullable, so it is always written, even on a line where it was
        ''' never set.
        ''' </summary>
        Private transactionTypeField As TransactionTypes
        Private userTextField As String

        <XmlElement(IsNullable:=True)>
        Public Property AccomodationFromDate() As DateTime?
            Get
                Return accomodationFromDateField
            End Get
            Set(ByVal value As DateTime?)
                accomodationFromDateField = value
            End Set
        End Property

        Public Property AccountRef() As String
            Get
                Return accountRefField
            End Get
            Set(ByVal value As String)
                accountRefField = value
            End Set
        End Property

        Public Property CreatedBy() As String
            Get
                Return createdByField
            End Get
            Set(ByVal value As String)
                createdByField = value
            End Set
        End Property

        Public Property CreatedTimestamp() As DateTime
            Get
                Return createdTimestampField
            End Get
            Set(ByVal value As DateTime)
                createdTimestampField = value
            End Set
        End Property

        Public Property CRSRef() As String
            Get
                Return cRSRefField
            End Get
            Set(ByVal value As String)
                cRSRefField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return descriptionField
            End Get
            Set(ByVal value As String)
                descriptionField = value
            End Set
        End Property

        Public Property DocumentDetailId() As Integer
            Get
                Return documentDetailIdField
            End Get
            Set(ByVal value As Integer)
                documentDetailIdField = value
            End Set
        End Property

        Public Property DocumentHeaderId() As Integer
            Get
                Return documentHeaderIdField
            End Get
            Set(ByVal value As Integer)
                documentHeaderIdField = value
            End Set
        End Property

        Public Property DocumentSetSequenceNo() As Integer
            Get
                Return documentSetSequenceNoField
            End Get
            Set(ByVal value As Integer)
                documentSetSequenceNoField = value
            End Set
        End Property

        Public Property DocumentType() As DocumentTypes
            Get
                Return documentTypeField
            End Get
            Set(ByVal value As DocumentTypes)
                documentTypeField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property DueDate() As DateTime?
            Get
                Return dueDateField
            End Get
            Set(ByVal value As DateTime?)
                dueDateField = value
            End Set
        End Property

        Public Property EntryType() As Integer
            Get
                Return entryTypeField
            End Get
            Set(ByVal value As Integer)
                entryTypeField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property ForDate() As DateTime?
            Get
                Return forDateField
            End Get
            Set(ByVal value As DateTime?)
                forDateField = value
            End Set
        End Property

        Public Property GrossPerUnit() As Decimal
            Get
                Return grossPerUnitField
            End Get
            Set(ByVal value As Decimal)
                grossPerUnitField = value
            End Set
        End Property

        Public Property GrossTotal() As Decimal
            Get
                Return grossTotalField
            End Get
            Set(ByVal value As Decimal)
                grossTotalField = value
            End Set
        End Property

        Public Property ItemType() As Integer
            Get
                Return itemTypeField
            End Get
            Set(ByVal value As Integer)
                itemTypeField = value
            End Set
        End Property

        Public Property LinkMode() As Integer
            Get
                Return linkModeField
            End Get
            Set(ByVal value As Integer)
                linkModeField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property MarketSegmentId() As Integer?
            Get
                Return marketSegmentIdField
            End Get
            Set(ByVal value As Integer?)
                marketSegmentIdField = value
            End Set
        End Property

        Public Property ModifiedBy() As String
            Get
                Return modifiedByField
            End Get
            Set(ByVal value As String)
                modifiedByField = value
            End Set
        End Property

        Public Property ModifiedTimestamp() As DateTime
            Get
                Return modifiedTimestampField
            End Get
            Set(ByVal value As DateTime)
                modifiedTimestampField = value
            End Set
        End Property

        Public Property NettPerUnit() As Decimal
            Get
                Return nettPerUnitField
            End Get
            Set(ByVal value As Decimal)
                nettPerUnitField = value
            End Set
        End Property

        Public Property NettTotal() As Decimal
            Get
                Return nettTotalField
            End Get
            Set(ByVal value As Decimal)
                nettTotalField = value
            End Set
        End Property

        Public Property Nights() As Integer
            Get
                Return nightsField
            End Get
            Set(ByVal value As Integer)
                nightsField = value
            End Set
        End Property

        Public Property OriginalDescription() As String
            Get
                Return originalDescriptionField
            End Get
            Set(ByVal value As String)
                originalDescriptionField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property PMSLinkId() As Integer?
            Get
                Return pMSLinkIdField
            End Get
            Set(ByVal value As Integer?)
                pMSLinkIdField = value
            End Set
        End Property

        Public Property PMSRef() As String
            Get
                Return pMSRefField
            End Get
            Set(ByVal value As String)
                pMSRefField = value
            End Set
        End Property

        Public Property ProductCode() As String
            Get
                Return productCodeField
            End Get
            Set(ByVal value As String)
                productCodeField = value
            End Set
        End Property

        Public Property Quantity() As Double
            Get
                Return quantityField
            End Get
            Set(ByVal value As Double)
                quantityField = value
            End Set
        End Property

        Public Property RatePlanCode() As String
            Get
                Return ratePlanCodeField
            End Get
            Set(ByVal value As String)
                ratePlanCodeField = value
            End Set
        End Property

        Public Property SalesCode() As String
            Get
                Return salesCodeField
            End Get
            Set(ByVal value As String)
                salesCodeField = value
            End Set
        End Property

        Public Property SequenceNo() As Integer
            Get
                Return sequenceNoField
            End Get
            Set(ByVal value As Integer)
                sequenceNoField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property SourceType() As TransactionSourceTypes?
            Get
                Return sourceTypeField
            End Get
            Set(ByVal value As TransactionSourceTypes?)
                sourceTypeField = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Return statusField
            End Get
            Set(ByVal value As Integer)
                statusField = value
            End Set
        End Property

        Public Property TaxRuleCode() As String
            Get
                Return taxRuleCodeField
            End Get
            Set(ByVal value As String)
                taxRuleCodeField = value
            End Set
        End Property

        Public Property TaxTotal() As Decimal
            Get
                Return taxTotalField
            End Get
            Set(ByVal value As Decimal)
                taxTotalField = value
            End Set
        End Property

        Public Property TransactionType() As TransactionTypes
            Get
                Return transactionTypeField
            End Get
            Set(ByVal value As TransactionTypes)
                transactionTypeField = value
            End Set
        End Property

        Public Property UserText() As String
            Get
                Return userTextField
            End Get
            Set(ByVal value As String)
                userTextField = value
            End Set
        End Property
    End Class

End Namespace
