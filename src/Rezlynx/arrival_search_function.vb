' The arrivals result is shaped as XML-serializable objects: cpmsint_GetArrivals holds an Arrivals
' array of cpmsint_GetArrivals_ArrivalItem rows. Each row carries booking references, guest names,
' party counts, notes and several money amounts. Both classes only store values, so deposit and
' charge figures are taken as they arrive and never derived from one another here.
Imports System
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.Data.SqlClient

Namespace Rezlynx
    ''' <summary>
    ''' This row shares many member names with cpmsint_GetDepartures_DepartureItem but is a distinct
    ''' type with no common base, so a departure row cannot be passed where an arrival row is
    ''' expected. It adds ProfileReference, DepositOutstanding, TotalNights and two precalculated
    ''' charge totals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetArrivals_ArrivalItem

        Private depositPaidField As Decimal

        ''' <summary>
        ''' DepositDue, DepositPaid and DepositOutstanding are three stored Decimals. With 200 due
        ''' and 50 paid, the row shows 150 outstanding only if 150 arrives in that element, because
        ''' nothing here subtracts.
        ''' </summary>
        Private depositDueField As Decimal

        ''' <summary>
        ''' Party counts are Integer and default to 0 when missing, so a row with no count elements
        ''' reports an empty party rather than failing.
        ''' </summary>
        Private infantsField As Integer

        Private childrenField As Integer

        Private adultsField As Integer

        Private roomTypeField As String

        Private packageField As String

        Private companyField As String

        Private notesField As String

        Private bookRefField As String

        Private bookRefRoomRefField As String

        ''' <summary>
        ''' A missing ETA leaves DateTime.MinValue. Present text must be in xs:dateTime form, or the
        ''' whole Arrivals array fails to deserialize.
        ''' </summary>
        Private eTAField As DateTime

        Private salutationField As String

        Private surnameField As String

        ''' <summary>
        ''' Forename with a lower-case n, matching the departure row but not
        ''' ReservationDepartureItemExtended's ForeName.
        ''' </summary>
        Private forenameField As String

        Private roomIDField As String

        Private profileReferenceField As String

        Private depositOutstandingField As Decimal

        ''' <summary>
        ''' TotalNights is stored as sent. This row has no arrival or departure date to check it
        ''' against.
        ''' </summary>
        Private totalNightsField As Integer

        Private privateNotesField As String

        Private publicNotesField As String

        Private customNotes1Field As String

        Private customNotes2Field As String

        Private customNotes3Field As String

        Private externalNotesField As String

        ''' <summary>
        ''' Gross and net charge totals are kept separately, and no tax or difference between them
        ''' is computed here. Both are read as xs:decimal with a period separator.
        ''' </summary>
        Private preCalcChargesTotalGrossField As Decimal

        Private preCalcChargesTotalNettField As Decimal

        ''' <summary>
        ''' Master reads true, false, 1 or 0 and stays False when the element is absent.
        ''' </summary>
        Private masterField As Boolean

        ''' <summary>
        ''' As in the other rows, setters store values unchecked, and renaming a property renames
        ''' the XML element it binds to.
        ''' </summary>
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

        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set(value As Integer)
                Me.infantsField = value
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

        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set(value As Integer)
                Me.adultsField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set(value As String)
                Me.roomTypeField = value
            End Set
        End Property

        Public Property Package() As String
            Get
                Return Me.packageField
            End Get
            Set(value As String)
                Me.packageField = value
            End Set
        End Property

        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set(value As String)
                Me.companyField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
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

        Public Property ETA() As DateTime
            Get
                Return Me.eTAField
            End Get
            Set(value As DateTime)
                Me.eTAField = value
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

        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property

        Public Property ProfileReference() As String
            Get
                Return Me.profileReferenceField
            End Get
            Set(value As String)
                Me.profileReferenceField = value
            End Set
        End Property

        Public Property DepositOutstanding() As Decimal
            Get
                Return Me.depositOutstandingField
            End Get
            Set(value As Decimal)
                Me.depositOutstandingField = value
            End Set
        End Property

        Public Property TotalNights() As Integer
            Get
                Return Me.totalNightsField
            End Get
            Set(value As Integer)
                Me.totalNightsField = value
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

        Public Property PublicNotes() As String
            Get
                Return Me.publicNotesField
            End Get
            Set(value As String)
                Me.publicNotesField = value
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

        Public Property ExternalNotes() As String
            Get
                Return Me.externalNotesField
            End Get
            Set(value As String)
                Me.externalNotesField = value
            End Set
        End Property

        Public Property PreCalcChargesTotalGross() As Decimal
            Get
                Return Me.preCalcChargesTotalGrossField
            End Get
            Set(value As Decimal)
                Me.preCalcChargesTotalGrossField = value
            End Set
        End Property

        Public Property PreCalcChargesTotalNett() As Decimal
            Get
                Return Me.preCalcChargesTotalNettField
            End Get
            Set(value As Decimal)
                Me.preCalcChargesTotalNettField = value
            End Set
        End Property

        Public Property Master() As Boolean
            Get
                Return Me.masterField
            End Get
            Set(value As Boolean)
                Me.masterField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetArrivals

        ''' <summary>
        ''' Without an XmlArrayItem attribute, each child is expected under the element name
        ''' cpmsint_GetArrivals_ArrivalItem. A missing Arrivals element leaves Nothing, and an empty
        ''' one gives a zero-length array.
        ''' </summary>
        Private arrivalsField As cpmsint_GetArrivals_ArrivalItem()

        ''' <summary>
        ''' The setter keeps the caller's array reference, so edits to that array after assignment
        ''' are seen through this property.
        ''' </summary>
        Public Property Arrivals() As cpmsint_GetArrivals_ArrivalItem()
            Get
                Return Me.arrivalsField
            End Get
            Set(value As cpmsint_GetArrivals_ArrivalItem())
                Me.arrivalsField = value
            End Set
        End Property
    End Class

End Namespace
