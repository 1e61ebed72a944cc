' Holds one party configuration: a room count, a room type group, and adult and child counts. It
' serves as the base class for the detailed rate configuration, which adds rates to these four
' members.
Imports System.Xml.Serialization

Namespace Rezlynx
''' <summary>
''' XmlInclude registers the derived PaxConfiguration class. This lets the serializer read and write
''' it, tagged with xsi:type, wherever this base type is declared.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19"), _
 XmlIncludeAttribute(GetType(cpmsavl_GetDetailedCheapestRateAvailability_PaxConfiguration))> _
Public Class cPAXConfiguration

    ''' <summary>
    ''' Rooms, Adults and Children are stored as separate numbers. For example, 2, 4 and 1 stay
    ''' exactly as set, with nothing dividing or multiplying them.
    ''' </summary>
    Private roomsField As Integer

    Private roomTypeGroupField As String

    Private adultsField As Integer

    Private childrenField As Integer

    '''<remarks/>
    Public Property Rooms() As Integer
        Get
            Return Me.roomsField
        End Get
        Set(ByVal value As Integer)
            Me.roomsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RoomTypeGroup() As String
        Get
            Return Me.roomTypeGroupField
        End Get
        Set(ByVal value As String)
            Me.roomTypeGroupField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Adults() As Integer
        Get
            Return Me.adultsField
        End Get
        Set(ByVal value As Integer)
            Me.adultsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Children() As Integer
        Get
            Return Me.childrenField
        End Get
        Set(ByVal value As Integer)
            Me.childrenField = value
        End Set
    End Property
End Class
End Namespace
