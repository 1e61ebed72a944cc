' Describes one layout of a function room: its id, a text code, the owning room's id, a capacity
' range, setup and breakdown times, an optional picture id, a description and a default flag.
' CNBFunction carries an array of these. Each property maps to one element in declaration order.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class FunctionRoomLayoutsForFunRoomDTO

    Private functionRoomLayoutIdField As Integer

    Private layoutCodeField As String

    ''' <summary>
    ''' Links the layout to a room by integer id, while CNBFunction names its room as text. The two
    ''' are not matched inside this class.
    ''' </summary>
    Private functionRoomIdField As Integer

    ''' <summary>
    ''' MinCapacity and MaxCapacity are independent. Nothing here enforces min &lt;= max, so a pair
    ''' such as 50 and 10 is stored as given.
    ''' </summary>
    Private minCapacityField As Integer

    Private maxCapacityField As Integer

    ''' <summary>
    ''' SetupTime and BreakdownTime are plain integers, and this class fixes no unit for them.
    ''' </summary>
    Private setupTimeField As Integer

    Private breakdownTimeField As Integer

    ''' <summary>
    ''' Nullable with IsNullable:=True, so a layout without a picture writes an xsi:nil element and
    ''' reads back as Nothing.
    ''' </summary>
    Private pictureIdField As Nullable(Of Integer)

    Private layoutDescriptionField As String

    ''' <summary>
    ''' Each layout carries its own flag. Nothing here stops several layouts in one array from all
    ''' being True, or none.
    ''' </summary>
    Private defaultLayoutField As Boolean

    '''<remarks/>
    Public Property FunctionRoomLayoutId() As Integer
        Get
            Return Me.functionRoomLayoutIdField
        End Get
        Set(ByVal value As Integer)
            Me.functionRoomLayoutIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LayoutCode() As String
        Get
            Return Me.layoutCodeField
        End Get
        Set(ByVal value As String)
            Me.layoutCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property FunctionRoomId() As Integer
        Get
            Return Me.functionRoomIdField
        End Get
        Set(ByVal value As Integer)
            Me.functionRoomIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MinCapacity() As Integer
        Get
            Return Me.minCapacityField
        End Get
        Set(ByVal value As Integer)
            Me.minCapacityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MaxCapacity() As Integer
        Get
            Return Me.maxCapacityField
        End Get
        Set(ByVal value As Integer)
            Me.maxCapacityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SetupTime() As Integer
        Get
            Return Me.setupTimeField
        End Get
        Set(ByVal value As Integer)
            Me.setupTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BreakdownTime() As Integer
        Get
            Return Me.breakdownTimeField
        End Get
        Set(ByVal value As Integer)
            Me.breakdownTimeField = value
        End Set
    End Property

    '''<remarks/>
    <XmlElementAttribute(IsNullable:=True)>
    Public Property PictureId() As Nullable(Of Integer)
        Get
            Return Me.pictureIdField
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.pictureIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LayoutDescription() As String
        Get
            Return Me.layoutDescriptionField
        End Get
        Set(ByVal value As String)
            Me.layoutDescriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DefaultLayout() As Boolean
        Get
            Return Me.defaultLayoutField
        End Get
        Set(ByVal value As Boolean)
            Me.defaultLayoutField = value
        End Set
    End Property
End Class
End Namespace
