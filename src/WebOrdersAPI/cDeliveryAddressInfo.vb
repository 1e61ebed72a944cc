' Carries one delivery address, with recipient name, contact numbers, instructions and map
' coordinates, between this program and the web orders service as XML. Each private field is
' exposed by a public read/write property of the same name minus Field, and XmlSerializer writes
' those properties as elements in declaration order. Nothing here validates or formats the
' address. Arrays of this type appear in cGetCustomerResult and cUpdateCustomerResult.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cDeliveryAddressInfo

    ''' <summary>
    ''' Location is a free String with no link checked to any other record; a Nothing value is
    ''' simply omitted from the XML.
    ''' </summary>
    Private m_szLocationField As String

    Private m_szForeNameField As String

    Private m_szSurnameField As String

    Private m_szCompanyNameField As String

    Private m_szBuildingNameField As String

    ''' <summary>
    ''' The four address fields are spelled Adddress. Because XmlSerializer names elements after the
    ''' properties, renaming them would change the element names exchanged with the service.
    ''' </summary>
    Private m_szAdddress1Field As String

    Private m_szAdddress2Field As String

    Private m_szAdddress3Field As String

    Private m_szAdddress4Field As String

    Private m_szPostCodeField As String

    Private m_szPhoneField As String

    Private m_szMobileField As String

    Private m_szEmailField As String

    Private m_szDeliveryInstructionsField As String

    ''' <summary>
    ''' Longitude and latitude are Doubles that default to 0 and are always written, so an address
    ''' with no coordinates goes out as 0, 0 rather than being left out. No range check limits them
    ''' to -180..180 or -90..90.
    ''' </summary>
    Private m_dLongitudeField As Double

    Private m_dLatitudeField As Double

    ''' <summary>
    ''' Each property below only returns or stores its field, so whatever text or number the caller
    ''' supplies is passed on unchanged.
    ''' </summary>
    Public Property m_szLocation() As String
        Get
            Return Me.m_szLocationField
        End Get
        Set
            Me.m_szLocationField = value
        End Set
    End Property

    Public Property m_szForeName() As String
        Get
            Return Me.m_szForeNameField
        End Get
        Set
            Me.m_szForeNameField = value
        End Set
    End Property

    Public Property m_szSurname() As String
        Get
            Return Me.m_szSurnameField
        End Get
        Set
            Me.m_szSurnameField = value
        End Set
    End Property

    Public Property m_szCompanyName() As String
        Get
            Return Me.m_szCompanyNameField
        End Get
        Set
            Me.m_szCompanyNameField = value
        End Set
    End Property

    Public Property m_szBuildingName() As String
        Get
            Return Me.m_szBuildingNameField
        End Get
        Set
            Me.m_szBuildingNameField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands back the stored string as is, so an address line never set reaches callers
    ''' as Nothing.
    ''' </summary>
    Public Property m_szAdddress1() As String
        Get
            Return Me.m_szAdddress1Field
        End Get
        Set
            Me.m_szAdddress1Field = value
        End Set
    End Property

    Public Property m_szAdddress2() As String
        Get
            Return Me.m_szAdddress2Field
        End Get
        Set
            Me.m_szAdddress2Field = value
        End Set
    End Property

    Public Property m_szAdddress3() As String
        Get
            Return Me.m_szAdddress3Field
        End Get
        Set
            Me.m_szAdddress3Field = value
        End Set
    End Property

    Public Property m_szAdddress4() As String
        Get
            Return Me.m_szAdddress4Field
        End Get
        Set
            Me.m_szAdddress4Field = value
        End Set
    End Property

    Public Property m_szPostCode() As String
        Get
            Return Me.m_szPostCodeField
        End Get
        Set
            Me.m_szPostCodeField = value
        End Set
    End Property

    Public Property m_szPhone() As String
        Get
            Return Me.m_szPhoneField
        End Get
        Set
            Me.m_szPhoneField = value
        End Set
    End Property

    Public Property m_szMobile() As String
        Get
            Return Me.m_szMobileField
        End Get
        Set
            Me.m_szMobileField = value
        End Set
    End Property

    Public Property m_szEmail() As String
        Get
            Return Me.m_szEmailField
        End Get
        Set
            Me.m_szEmailField = value
        End Set
    End Property

    Public Property m_szDeliveryInstructions() As String
        Get
            Return Me.m_szDeliveryInstructionsField
        End Get
        Set
            Me.m_szDeliveryInstructionsField = value
        End Set
    End Property

    ''' <summary>
    ''' Longitude and latitude are separate properties, so a caller can set one and leave the other
    ''' at 0; nothing keeps them set as a pair.
    ''' </summary>
    Public Property m_dLongitude() As Double
        Get
            Return Me.m_dLongitudeField
        End Get
        Set
            Me.m_dLongitudeField = value
        End Set
    End Property

    Public Property m_dLatitude() As Double
        Get
            Return Me.m_dLatitudeField
        End Get
        Set
            Me.m_dLatitudeField = value
        End Set
    End Property
End Class
End Namespace
