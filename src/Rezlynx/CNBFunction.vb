' Describes one function within an event: a reference, the owning EventRef, a type, a name, a
' status enum, a date range and a delegate count. It also holds room, layout and rate codes, notes
' and an array of layout records. The serializer writes these as elements in property order, with
' the array nested inside its own wrapper element.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class CNBFunction

    Private functionRefField As String

    Private eventRefField As String

    Private functionTypeField As String

    Private functionNameField As String

    ''' <summary>
    ''' Serialized by enum member name. A status name from the service that the enum lacks makes
    ''' XmlSerializer throw while reading.
    ''' </summary>
    Private functionStatusField As enm_ResRoom_BkStatus

    Private startDateField As DateTime

    Private endDateField As DateTime

    Private delegatesField As Integer

    ''' <summary>
    ''' The room, layout and rate are held as text codes. The layout array below carries integer
    ''' ids, and nothing in this class links those ids to these codes.
    ''' </summary>
    Private functionRoomField As String

    Private functionLayoutField As String

    ''' <summary>
    ''' Stored as String rather than Decimal, so no numeric parsing or validation happens here.
    ''' </summary>
    Private functionRateField As String

    Private functionNotesField As String

    ''' <summary>
    ''' With no XmlArrayItem attribute, each entry is written as an element named
    ''' FunctionRoomLayoutsForFunRoomDTO inside a wrapper named after the property. Nothing omits
    ''' the wrapper entirely, while an empty array writes an empty wrapper.
    ''' </summary>
    Private funRoomLayoutsForFunRoomIDField() As FunctionRoomLayoutsForFunRoomDTO

    '''<remarks/>
    Public Property FunctionRef() As String
        Get
            Return Me.functionRefField
        End Get
        Set(ByVal value As String)
            Me.functionRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventRef() As String
        Get
            Return Me.eventRefField
        End Get
        Set(ByVal value As String)
            Me.eventRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionType() As String
        Get
            Return Me.functionTypeField
        End Get
        Set(ByVal value As String)
            Me.functionTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionName() As String
        Get
            Return Me.functionNameField
        End Get
        Set(ByVal value As String)
            Me.functionNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionStatus() As enm_ResRoom_BkStatus
        Get
            Return Me.functionStatusField
        End Get
        Set(ByVal value As enm_ResRoom_BkStatus)
            Me.functionStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property StartDate() As DateTime
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As DateTime)
            Me.startDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EndDate() As DateTime
        Get
            Return Me.endDateField
        End Get
        Set(ByVal value As DateTime)
            Me.endDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Delegates() As Integer
        Get
            Return Me.delegatesField
        End Get
        Set(ByVal value As Integer)
            Me.delegatesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionRoom() As String
        Get
            Return Me.functionRoomField
        End Get
        Set(ByVal value As String)
            Me.functionRoomField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionLayout() As String
        Get
            Return Me.functionLayoutField
        End Get
        Set(ByVal value As String)
            Me.functionLayoutField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionRate() As String
        Get
            Return Me.functionRateField
        End Get
        Set(ByVal value As String)
            Me.functionRateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionNotes() As String
        Get
            Return Me.functionNotesField
        End Get
        Set(ByVal value As String)
            Me.functionNotesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunRoomLayoutsForFunRoomID() As FunctionRoomLayoutsForFunRoomDTO()
        Get
            Return Me.funRoomLayoutsForFunRoomIDField
        End Get
        Set(ByVal value As FunctionRoomLayoutsForFunRoomDTO())
            ' Stores the caller's array reference itself. Later changes to that array are visible
            ' through this property.
            Me.funRoomLayoutsForFunRoomIDField = value
        End Set
    End Property
End Class
End Namespace
