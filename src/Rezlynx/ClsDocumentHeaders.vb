' Defines the XML-serialized shapes for financial document headers. Documents wraps an array of
' Document records, and each Document carries its own line items through Details, which holds a
' DocumentDetails wrapper. Data therefore nests as wrapper, then header, then line-item wrapper,
' and a header whose Details was never set sends no line items at all. Each property only stores
' and returns its backing field, so totals, balance and sequence numbers are taken as given and
' never derived from the lines. Optional dates and ids use Nullable types marked IsNullable, so a
' missing value travels as an explicit nil element.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Documents
        ''' <summary>
        ''' Nothing until assigned, in which case no Items element is written and callers reading a
        ''' response must check for Nothing before looping.
        ''' </summary>
        Private itemsField() As Document

        Public Property Items() As Document()
            Get
                Return itemsField
            End Get
            Set(ByVal value As Document())
                itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One document header. Its scalar members describe the document as a whole, and its lines live
    ''' in Details.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Document
        ''' <summary>
        ''' The same name appears on DocumentDetail; nothing here keeps a line's value equal to its
        ''' header's, so whoever builds the objects must set both.
        ''' </summary>
        Private documentHeaderIdField As Integer
        Private accountRefField As String
        ''' <summary>
        ''' DocumentSetId and DocumentSetSequenceNo are separate integers with no check that the
        ''' pair is unique across a Documents array.
        ''' </summary>
        Private documentSetIdField As Integer
        Private createdTimestampField As DateTime
        Private createdByField As String
        Private modifiedTimestampField As DateTime
        Private modifiedByField As String
        Private documentTypeField As DocumentTypes
        Private linkModeField As Integer
        ''' <summary>
        ''' GrossTotal, NettTotal and BalanceRemaining are independent Decimals that are never
        ''' summed from Details. A header whose lines add up to 100 still carries a GrossTotal of 0
        ''' if the code filling it never set one.
        ''' </summary>
        Private grossTotalField As Decimal
        Private nettTotalField As Decimal
        Private balanceRemainingField As Decimal
        ''' <summary>
        ''' Holds a reference to a DocumentDetails object, and the getter returns that same object,
        ''' so edits to its Items made through one holder are seen by every other holder of that
        ''' object. If left Nothing, the element is omitted.
        ''' </summary>
        Private detailsField As DocumentDetails
        Private documentSetSequenceNoField As Integer
        Private statusField As Integer
        Private descriptionField As String
        ''' <summary>
        ''' OriginalDescription is stored apart from Description; changing Description leaves it as
        ''' it was.
        ''' </summary>
        Private originalDescriptionField As String
        Private userTextField As String
        Private documentRefField As String
        ''' <summary>
        ''' DueDate and ForDate are nullable here, while FinancialExportTransaction uses plain
        ''' DateTime for the same names, so mapping between them needs a fallback when a value is
        ''' Nothing.
        ''' </summary>
        Private dueDateField As DateTime?
        Private forDateField As DateTime?
        ''' <summary>
        ''' The CRS and PMS groups mix string references with nullable integer ids. A Nothing string
        ''' is omitted, while a Nothing id is written as a nil element, so absence looks different
        ''' in the XML for the two kinds.
        ''' </summary>
        Private cRSBookRefField As String
        Private cRSRoomPickIdField As Integer?
        Private cRSSegmentNoField As Integer?
        Private pMSBookRefField As String
        Private pMSFolioIdField As Integer?
        Private pMSFolioSplitIdField As Integer?
        Private pMSRoomPickIdField As Integer?
        Private pMSSiteIdField As String

        Public Property DocumentHeaderId() As Integer
            Get
                Return documentHeaderIdField
            End Get
            Set(ByVal value As Integer)
                documentHeaderIdField = value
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

        Public Property DocumentSetId() As Integer
            Get
                Return documentSetIdField
            End Get
            Set(ByVal value As Integer)
                documentSetIdField = value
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

        Public Property CreatedBy() As String
            Get
                Return createdByField
            End Get
            Set(ByVal value As String)
                createdByField = value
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

        Public Property ModifiedBy() As String
            Get
                Return modifiedByField
            End Get
            Set(ByVal value As String)
                modifiedByField = value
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

        Public Property LinkMode() As Integer
            Get
                Return linkModeField
            End Get
            Set(ByVal value As Integer)
                linkModeField = value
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

        Public Property NettTotal() As Decimal
            Get
                Return nettTotalField
            End Get
            Set(ByVal value As Decimal)
                nettTotalField = value
            End Set
        End Property

        Public Property BalanceRemaining() As Decimal
            Get
                Return balanceRemainingField
            End Get
            Set(ByVal value As Decimal)
                balanceRemainingField = value
            End Set
        End Property

        Public Property Details() As DocumentDetails
            Get
                Return detailsField
            End Get
            Set(ByVal value As DocumentDetails)
                detailsField = value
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

        Public Property Status() As Integer
            Get
                Return statusField
            End Get
            Set(ByVal value As Integer)
                statusField = value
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

        Public Property OriginalDescription() As String
            Get
                Return originalDescriptionField
            End Get
            Set(ByVal value As String)
                originalDescriptionField = value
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

        Public Property DocumentRef() As String
            Get
                Return documentRefField
            End Get
            Set(ByVal value As String)
                documentRefField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable, Nothing is written as xsi:nil="true" and read back as Nothing; a set
        ''' value is written in xsd:dateTime form.
        ''' </summary>
        <XmlElement(IsNullable:=True)>
        Public Property DueDate() As DateTime?
            Get
                Return dueDateField
            End Get
            Set(ByVal value As DateTime?)
                dueDateField = value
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

        Public Property CRSBookRef() As String
            Get
                Return cRSBookRefField
            End Get
            Set(ByVal value As String)
                cRSBookRefField = value
            End Set
        End Property

        ''' <summary>
        ''' CRSRoomPickId and CRSSegmentNo may be set independently; nothing requires both or
        ''' neither.
        ''' </summary>
        <XmlElement(IsNullable:=True)>
        Public Property CRSRoomPickId() As Integer?
            Get
                Return cRSRoomPickIdField
            End Get
            Set(ByVal value As Integer?)
                cRSRoomPickIdField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property CRSSegmentNo() As Integer?
            Get
                Return cRSSegmentNoField
            End Get
            Set(ByVal value As Integer?)
                cRSSegmentNoField = value
            End Set
        End Property

        Public Property PMSBookRef() As String
            Get
                Return pMSBookRefField
            End Get
            Set(ByVal value As String)
                pMSBookRefField = value
            End Set
        End Property

        ''' <summary>
        ''' PMSFolioId and PMSFolioSplitId are separate nullable ids with no rule tying the split to
        ''' its folio.
        ''' </summary>
        <XmlElement(IsNullable:=True)>
        Public Property PMSFolioId() As Integer?
            Get
                Return pMSFolioIdField
            End Get
            Set(ByVal value As Integer?)
                pMSFolioIdField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property PMSFolioSplitId() As Integer?
            Get
                Return pMSFolioSplitIdField
            End Get
            Set(ByVal value As Integer?)
                pMSFolioSplitIdField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property PMSRoomPickId() As Integer?
            Get
                Return pMSRoomPickIdField
            End Get
            Set(ByVal value As Integer?)
                pMSRoomPickIdField = value
            End Set
        End Property

        Public Property PMSSiteId() As String
            Get
                Return pMSSiteIdField
            End Get
            Set(ByVal value As String)
                pMSSiteIdField = value
            End Set
        End Property
    End Class

End Namespace
