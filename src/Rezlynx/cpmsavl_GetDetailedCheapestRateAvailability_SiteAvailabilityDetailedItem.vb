' One detailed availability row: a site id, a room type code and description, the available count
' for that type, a package code and the cheapest rate. The serializer writes them as elements in
' property order. The two numeric members are written even when unset.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class cpmsavl_GetDetailedCheapestRateAvailability_SiteAvailabilityDetailedItem

    Private siteIDField As String

    Private roomTypeCodeField As String

    Private roomTypeDescriptionField As String

    ''' <summary>
    ''' An Integer count. Zero means no rooms of that type, and it is also what an unset instance
    ''' sends.
    ''' </summary>
    Private roomTypeAvailabilityField As Integer

    ''' <summary>
    ''' Text, kept alongside CheapestRate so the rate is tied to this package.
    ''' </summary>
    Private packageCodeField As String

    ''' <summary>
    ''' Decimal, so exact amounts are preserved. No ordering or minimum across rows is enforced in
    ''' this class.
    ''' </summary>
    Private cheapestRateField As Decimal

    '''<remarks/>
    Public Property SiteID() As String
        Get
            Return Me.siteIDField
        End Get
        Set(ByVal value As String)
            Me.siteIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RoomTypeCode() As String
        Get
            Return Me.roomTypeCodeField
        End Get
        Set(ByVal value As String)
            Me.roomTypeCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RoomTypeDescription() As String
        Get
            Return Me.roomTypeDescriptionField
        End Get
        Set(ByVal value As String)
            Me.roomTypeDescriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RoomTypeAvailability() As Integer
        Get
            Return Me.roomTypeAvailabilityField
        End Get
        Set(ByVal value As Integer)
            Me.roomTypeAvailabilityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PackageCode() As String
        Get
            Return Me.packageCodeField
        End Get
        Set(ByVal value As String)
            Me.packageCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CheapestRate() As Decimal
        Get
            Return Me.cheapestRateField
        End Get
        Set(ByVal value As Decimal)
            Me.cheapestRateField = value
        End Set
    End Property
End Class
End Namespace
