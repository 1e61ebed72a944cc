' Three room lookups are modelled as XML-serializable objects, each a container holding one array
' of rows. cpmsint_GetRooms has rows with only RoomID. cpmsint_GetRoomStatus has descriptive rows
' whose Status and HKStatus are enums. cpmsint_GetRoomsByStatusCode has wide rows whose names
' carry str, i and dt prefixes and whose numbers are Long. None of the classes has logic or a
' common base type. The same room identifier therefore appears under three element names, RoomID,
' RoomId and strRoomID, and code moving data between these classes must map each field by hand.
Imports System
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.Data.SqlClient

Namespace Rezlynx
   
    ''' <summary>
    ''' A single-string row: an empty RoomID element yields an empty string, and a missing one
    ''' leaves Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRooms_RoomItem

        Private roomIDField As String

        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set(value As String)
                Me.roomIDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRooms

        ''' <summary>
        ''' Nothing until it is deserialized or set. A Rooms element with no Room children gives an
        ''' empty array instead.
        ''' </summary>
        Private roomsField As cpmsint_GetRooms_RoomItem()

        ''' <summary>
        ''' Each room is read from a Room element inside the Rooms wrapper, not from an element
        ''' named after the row type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Room")> _
        Public Property Rooms() As cpmsint_GetRooms_RoomItem()
            Get
                Return Me.roomsField
            End Get
            Set(value As cpmsint_GetRooms_RoomItem())
                Me.roomsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The identifier is spelled RoomId with a lower-case d, so this row binds a RoomId element and
    ''' not the RoomID used by cpmsint_GetRooms_RoomItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRoomStatus_RoomStatusItem

        Private roomIdField As String

        Private roomDescriptionField As String

        Private subGroupCodeField As String

        ''' <summary>
        ''' The type code is spelled RoomtypeCode, with a lower-case t, so it does not bind a
        ''' RoomTypeCode element.
        ''' </summary>
        Private roomtypeCodeField As String

        ''' <summary>
        ''' Status and HKStatus hold enum values. Element text is matched to an enum member by name,
        ''' and text the enum does not define makes deserialization throw. An absent element leaves
        ''' the enum's zero value.
        ''' </summary>
        Private statusField As eGEN_RoomStatusItem_Status

        Private hKStatusField As eGEN_RoomStatusItem_HKStatus

        ''' <summary>
        ''' Smoke is Integer here but Long as iSmoke in the by-status-code row. Copying from that
        ''' row needs a narrowing conversion, which throws OverflowException for values above
        ''' Integer.MaxValue, 2147483647.
        ''' </summary>
        Private smokeField As Integer

        ''' <summary>
        ''' RoomStatusDescription and HKDescription are text stored next to the two enums. Nothing
        ''' here keeps them consistent with Status and HKStatus.
        ''' </summary>
        Private roomStatusDescriptionField As String

        Private hKDescriptionField As String

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                Me.roomIdField = value
            End Set
        End Property

        Public Property RoomDescription() As String
            Get
                Return Me.roomDescriptionField
            End Get
            Set(value As String)
                Me.roomDescriptionField = value
            End Set
        End Property

        Public Property SubGroupCode() As String
            Get
                Return Me.subGroupCodeField
            End Get
            Set(value As String)
                Me.subGroupCodeField = value
            End Set
        End Property

        Public Property RoomtypeCode() As String
            Get
                Return Me.roomtypeCodeField
            End Get
            Set(value As String)
                Me.roomtypeCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Changing this property's type to a number would change how the element text is read,
        ''' because enums are matched by member name rather than numeric value.
        ''' </summary>
        Public Property Status() As eGEN_RoomStatusItem_Status
            Get
                Return Me.statusField
            End Get
            Set(value As eGEN_RoomStatusItem_Status)
                Me.statusField = value
            End Set
        End Property

        Public Property HKStatus() As eGEN_RoomStatusItem_HKStatus
            Get
                Return Me.hKStatusField
            End Get
            Set(value As eGEN_RoomStatusItem_HKStatus)
                Me.hKStatusField = value
            End Set
        End Property

        Public Property Smoke() As Integer
            Get
                Return Me.smokeField
            End Get
            Set(value As Integer)
                Me.smokeField = value
            End Set
        End Property

        Public Property RoomStatusDescription() As String
            Get
                Return Me.roomStatusDescriptionField
            End Get
            Set(value As String)
                Me.roomStatusDescriptionField = value
            End Set
        End Property

        Public Property HKDescription() As String
            Get
                Return Me.hKDescriptionField
            End Get
            Set(value As String)
                Me.hKDescriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' No XmlArrayItem attribute is set, so each row is expected under an element named after
    ''' cpmsint_GetRoomStatus_RoomStatusItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRoomStatus

        Private roomStatusField As cpmsint_GetRoomStatus_RoomStatusItem()

        Public Property RoomStatus() As cpmsint_GetRoomStatus_RoomStatusItem()
            Get
                Return Me.roomStatusField
            End Get
            Set(value As cpmsint_GetRoomStatus_RoomStatusItem())
                Me.roomStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the widest room row. The str, i and dt prefixes are part of the element names, so
    ''' the XML must use strRoomID, iStatus and so on exactly. Numeric members are Long, read from
    ''' xs:long text, so values beyond the Integer range still fit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRoomsByStatusCode_Room

        Private strRoomIDField As String

        Private iRFlagField As Long

        Private strRoomDescriptionField As String

        Private strSubGroupCodeField As String

        Private strOwnerCodeField As String

        Private strRoomTypeCodeField As String

        ''' <summary>
        ''' dtAvailableFrom is DateTime.MinValue when absent and needs xs:dateTime text when
        ''' present.
        ''' </summary>
        Private dtAvailableFromField As DateTime

        ''' <summary>
        ''' iStatus and iHKStatus are raw Long codes, unlike the enum-typed Status and HKStatus of
        ''' the status row. A cast between them keeps the number, so its meaning depends on the
        ''' enums' underlying values.
        ''' </summary>
        Private iStatusField As Long

        Private iHKStatusField As Long

        Private strHKCodeField As String

        Private iAAPriorityField As Long

        Private strNextToRoomIDField As String

        ''' <summary>
        ''' The four telephone numbers are separate strings, each bound to its own element,
        ''' strTelNo1 through strTelNo4, rather than an array.
        ''' </summary>
        Private strTelNo1Field As String

        Private strTelNo2Field As String

        Private strTelNo3Field As String

        Private strTelNo4Field As String

        ''' <summary>
        ''' strTag1 and strTag2 are free text with no parsing or checks.
        ''' </summary>
        Private strTag1Field As String

        Private strTag2Field As String

        Private iSmokeField As Long

        Private iPAXField As Long

        Private iRoomIDClassField As Long

        Private iParam2Field As Long

        Private strNotesField As String

        Private iParam1Field As Long

        ''' <summary>
        ''' Property names repeat the fields' prefixes. Renaming them to drop the prefixes would
        ''' also rename the XML elements and stop incoming values from binding.
        ''' </summary>
        Public Property strRoomID() As String
            Get
                Return Me.strRoomIDField
            End Get
            Set(value As String)
                Me.strRoomIDField = value
            End Set
        End Property

        Public Property iRFlag() As Long
            Get
                Return Me.iRFlagField
            End Get
            Set(value As Long)
                Me.iRFlagField = value
            End Set
        End Property

        Public Property strRoomDescription() As String
            Get
                Return Me.strRoomDescriptionField
            End Get
            Set(value As String)
                Me.strRoomDescriptionField = value
            End Set
        End Property

        Public Property strSubGroupCode() As String
            Get
                Return Me.strSubGroupCodeField
            End Get
            Set(value As String)
                Me.strSubGroupCodeField = value
            End Set
        End Property

        Public Property strOwnerCode() As String
            Get
                Return Me.strOwnerCodeField
            End Get
            Set(value As String)
                Me.strOwnerCodeField = value
            End Set
        End Property

        Public Property strRoomTypeCode() As String
            Get
                Return Me.strRoomTypeCodeField
            End Get
            Set(value As String)
                Me.strRoomTypeCodeField = value
            End Set
        End Property

        Public Property dtAvailableFrom() As DateTime
            Get
                Return Me.dtAvailableFromField
            End Get
            Set(value As DateTime)
                Me.dtAvailableFromField = value
            End Set
        End Property

        Public Property iStatus() As Long
            Get
                Return Me.iStatusField
            End Get
            Set(value As Long)
                Me.iStatusField = value
            End Set
        End Property

        Public Property iHKStatus() As Long
            Get
                Return Me.iHKStatusField
            End Get
            Set(value As Long)
                Me.iHKStatusField = value
            End Set
        End Property

        Public Property strHKCode() As String
            Get
                Return Me.strHKCodeField
            End Get
            Set(value As String)
                Me.strHKCodeField = value
            End Set
        End Property

        Public Property iAAPriority() As Long
            Get
                Return Me.iAAPriorityField
            End Get
            Set(value As Long)
                Me.iAAPriorityField = value
            End Set
        End Property

        Public Property strNextToRoomID() As String
            Get
                Return Me.strNextToRoomIDField
            End Get
            Set(value As String)
                Me.strNextToRoomIDField = value
            End Set
        End Property

        Public Property strTelNo1() As String
            Get
                Return Me.strTelNo1Field
            End Get
            Set(value As String)
                Me.strTelNo1Field = value
            End Set
        End Property

        Public Property strTelNo2() As String
            Get
                Return Me.strTelNo2Field
            End Get
            Set(value As String)
                Me.strTelNo2Field = value
            End Set
        End Property

        Public Property strTelNo3() As String
            Get
                Return Me.strTelNo3Field
            End Get
            Set(value As String)
                Me.strTelNo3Field = value
            End Set
        End Property

        Public Property strTelNo4() As String
            Get
                Return Me.strTelNo4Field
            End Get
            Set(value As String)
                Me.strTelNo4Field = value
            End Set
        End Property

        Public Property strTag1() As String
            Get
                Return Me.strTag1Field
            End Get
            Set(value As String)
                Me.strTag1Field = value
            End Set
        End Property

        Public Property strTag2() As String
            Get
                Return Me.strTag2Field
            End Get
            Set(value As String)
                Me.strTag2Field = value
            End Set
        End Property

        Public Property iSmoke() As Long
            Get
                Return Me.iSmokeField
            End Get
            Set(value As Long)
                Me.iSmokeField = value
            End Set
        End Property

        ''' <summary>
        ''' iPAX is a Long count that defaults to 0 when the element is missing.
        ''' </summary>
        Public Property iPAX() As Long
            Get
                Return Me.iPAXField
            End Get
            Set(value As Long)
                Me.iPAXField = value
            End Set
        End Property

        Public Property iRoomIDClass() As Long
            Get
                Return Me.iRoomIDClassField
            End Get
            Set(value As Long)
                Me.iRoomIDClassField = value
            End Set
        End Property

        Public Property iParam2() As Long
            Get
                Return Me.iParam2Field
            End Get
            Set(value As Long)
                Me.iParam2Field = value
            End Set
        End Property

        Public Property strNotes() As String
            Get
                Return Me.strNotesField
            End Get
            Set(value As String)
                Me.strNotesField = value
            End Set
        End Property

        Public Property iParam1() As Long
            Get
                Return Me.iParam1Field
            End Get
            Set(value As Long)
                Me.iParam1Field = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsint_GetRoomsByStatusCode

        ''' <summary>
        ''' Without an XmlArrayItem attribute, each room is expected under the element name
        ''' cpmsint_GetRoomsByStatusCode_Room. A missing Rooms element leaves Nothing.
        ''' </summary>
        Private roomsField As cpmsint_GetRoomsByStatusCode_Room()

        ''' <summary>
        ''' The setter stores the given array reference itself, so the container and the caller
        ''' share the same array.
        ''' </summary>
        Public Property Rooms() As cpmsint_GetRoomsByStatusCode_Room()
            Get
                Return Me.roomsField
            End Get
            Set(value As cpmsint_GetRoomsByStatusCode_Room())
                Me.roomsField = value
            End Set
        End Property
    End Class

End Namespace
