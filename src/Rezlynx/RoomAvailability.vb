' An availability grid is described as XML-serializable objects with no logic. The outer
' cpmsfoh_GetAvailability can carry two shapes side by side. Availability pairs an array of
' Headers with Data rows that each hold an Integer array. AvailabilityList holds items that pair
' one header item with a list of per-day strings. Values arrive through XmlSerializer or setters
' and are read back unchanged, so matching header entries to value entries is left to the caller.
Imports System
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.Data.SqlClient


Namespace Rezlynx

    ''' <summary>
    ''' This row is identified by RoomTypeCode and RoomTypeGroup. The length of its Availability
    ''' array is not tied to the parent's Headers array, so reading a value by header index should
    ''' check both lengths first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_AvailabilityItem

        Private roomTypeCodeField As String

        Private roomTypeGroupField As String

        ''' <summary>
        ''' Each entry is parsed as Integer text. A non-numeric or out-of-range entry makes
        ''' deserialization throw rather than store a partial row.
        ''' </summary>
        Private availabilityField() As Integer

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property RoomTypeGroup() As String
            Get
                Return Me.roomTypeGroupField
            End Get
            Set(value As String)
                Me.roomTypeGroupField = value
            End Set
        End Property

        ''' <summary>
        ''' Each count is read from its own Item element, so five Item children give an array of
        ''' length 5. IsNullable:=False means no xsi:nil form is written for an entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=False)> _
        Public Property Availability() As Integer()
            Get
                Return Me.availabilityField
            End Get
            Set(value As Integer())
                Me.availabilityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Day and DisplayDate stay as strings, so no date parsing or culture conversion happens here,
    ''' and sorting them compares text rather than dates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_AvailabilityHeader

        Private dayField As String

        Private displayDateField As String

        Public Property Day() As String
            Get
                Return Me.dayField
            End Get
            Set(value As String)
                Me.dayField = value
            End Set
        End Property

        Public Property DisplayDate() As String
            Get
                Return Me.displayDateField
            End Get
            Set(value As String)
                Me.displayDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Headers and Data are independent arrays. Either one is Nothing when its wrapper element is
    ''' absent, so check each before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_Availability

        Private headersField() As cpmsfoh_GetAvailability_AvailabilityHeader

        Private dataField() As cpmsfoh_GetAvailability_AvailabilityItem

        ''' <summary>
        ''' Each header is read from a Header element. Without this attribute, the element would be
        ''' expected under the type's own name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Header")> _
        Public Property Headers() As cpmsfoh_GetAvailability_AvailabilityHeader()
            Get
                Return Me.headersField
            End Get
            Set(value As cpmsfoh_GetAvailability_AvailabilityHeader())
                Me.headersField = value
            End Set
        End Property

        ''' <summary>
        ''' Rows are read from Item elements inside the Data wrapper. That is the same element name
        ''' each row uses inside its own Availability array, one level deeper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item")> _
        Public Property Data() As cpmsfoh_GetAvailability_AvailabilityItem()
            Get
                Return Me.dataField
            End Get
            Set(value As cpmsfoh_GetAvailability_AvailabilityItem())
                Me.dataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one day's value in the list shape as text, not Integer, so numeric use needs a parse
    ''' by the caller, which must handle text that is not a number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_AvailabilityDataItem

        Private availabilityDataField As String

        Public Property AvailabilityData() As String
            Get
                Return Me.availabilityDataField
            End Get
            Set(value As String)
                Me.availabilityDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This mirrors AvailabilityHeader but with different property names, so its XML uses
    ''' AvailabilityHeaderDayItem and AvailabilityHeaderDateItem elements, and the two header
    ''' classes cannot stand in for each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_AvailabilityHeaderItem

        Private availabilityHeaderDayItemField As String

        Private availabilityHeaderDateItemField As String

        Public Property AvailabilityHeaderDayItem() As String
            Get
                Return Me.availabilityHeaderDayItemField
            End Get
            Set(value As String)
                Me.availabilityHeaderDayItemField = value
            End Set
        End Property

        Public Property AvailabilityHeaderDateItem() As String
            Get
                Return Me.availabilityHeaderDateItemField
            End Get
            Set(value As String)
                Me.availabilityHeaderDateItemField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability_AvailabilityListItem

        ''' <summary>
        ''' Availability here is a single header item, not a grid, even though a property of the
        ''' same name on the outer class holds the whole grid.
        ''' </summary>
        Private availabilityField As cpmsfoh_GetAvailability_AvailabilityHeaderItem

        Private dailyAvailabilityListField() As cpmsfoh_GetAvailability_AvailabilityDataItem

        Public Property Availability() As cpmsfoh_GetAvailability_AvailabilityHeaderItem
            Get
                Return Me.availabilityField
            End Get
            Set(value As cpmsfoh_GetAvailability_AvailabilityHeaderItem)
                Me.availabilityField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is read from a DailyAvailability element inside the DailyAvailabilityList
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("DailyAvailability")> _
        Public Property DailyAvailabilityList() As cpmsfoh_GetAvailability_AvailabilityDataItem()
            Get
                Return Me.dailyAvailabilityListField
            End Get
            Set(value As cpmsfoh_GetAvailability_AvailabilityDataItem())
                Me.dailyAvailabilityListField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
    Public Class cpmsfoh_GetAvailability

        Private availabilityListField() As cpmsfoh_GetAvailability_AvailabilityListItem

        Private availabilityField As cpmsfoh_GetAvailability_Availability

        ''' <summary>
        ''' Each list entry is read from an AvailabilityListItem element. Either this list or the
        ''' Availability grid may be absent and left Nothing, independently of the other.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AvailabilityListItem")> _
        Public Property AvailabilityList() As cpmsfoh_GetAvailability_AvailabilityListItem()
            Get
                Return Me.availabilityListField
            End Get
            Set(value As cpmsfoh_GetAvailability_AvailabilityListItem())
                Me.availabilityListField = value
            End Set
        End Property

        Public Property Availability() As cpmsfoh_GetAvailability_Availability
            Get
                Return Me.availabilityField
            End Get
            Set(value As cpmsfoh_GetAvailability_Availability)
                Me.availabilityField = value
            End Set
        End Property
    End Class

End Namespace
