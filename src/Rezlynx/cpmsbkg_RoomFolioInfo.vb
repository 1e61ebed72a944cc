' Holds one room booking's folio data for XML serialization: a booking reference, room type and
' package codes, a stay date range, and two arrays of nested item objects, all exposed through
' plain pass-through properties with no validation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsbkg_RoomFolioInfo
        
        ''' <summary>
        ''' Defaults to 0 when never set, and as a value type it is always written by XmlSerializer.
        ''' </summary>
        Private interfaceIDField As Integer
        
        Private roomBookRefField As String
        
        Private roomTypeCodeField As String
        
        Private packageCodeField As String
        
        ''' <summary>
        ''' Arrival and departure are stored independently, so nothing here checks that departure
        ''' follows arrival, and an unset Date holds Date.MinValue.
        ''' </summary>
        Private arrivalField As Date
        
        Private departureField As Date
        
        ''' <summary>
        ''' A Nothing array makes the serializer omit the element, while an empty array is written
        ''' as an empty wrapper element.
        ''' </summary>
        Private roomFolioItemsField() As cpmsbkg_RoomFolioInfo_FolioItem
        
        Private roomShiftAllowanceItemsField() As cpmsbkg_RoomFolioInfo_ShiftAllowItem
        
        Public Property InterfaceID() As Integer
            Get
                Return Me.interfaceIDField
            End Get
            Set
                Me.interfaceIDField = value
            End Set
        End Property
        
        Public Property RoomBookRef() As String
            Get
                Return Me.roomBookRefField
            End Get
            Set
                Me.roomBookRefField = value
            End Set
        End Property
        
        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set
                Me.roomTypeCodeField = value
            End Set
        End Property
        
        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set
                Me.packageCodeField = value
            End Set
        End Property
        
        Public Property Arrival() As Date
            Get
                Return Me.arrivalField
            End Get
            Set
                Me.arrivalField = value
            End Set
        End Property
        
        Public Property Departure() As Date
            Get
                Return Me.departureField
            End Get
            Set
                Me.departureField = value
            End Set
        End Property
        
        Public Property RoomFolioItems() As cpmsbkg_RoomFolioInfo_FolioItem()
            Get
                Return Me.roomFolioItemsField
            End Get
            Set
                ' The setter keeps the caller's array reference, not a copy, so later changes to
                ' that array show through this property.
                Me.roomFolioItemsField = value
            End Set
        End Property
        
        Public Property RoomShiftAllowanceItems() As cpmsbkg_RoomFolioInfo_ShiftAllowItem()
            Get
                Return Me.roomShiftAllowanceItemsField
            End Get
            Set
                ' As with RoomFolioItems, the array is stored by reference, so filling it after
                ' assignment still changes what gets serialized.
                Me.roomShiftAllowanceItemsField = value
            End Set
        End Property
    End Class
End Namespace
