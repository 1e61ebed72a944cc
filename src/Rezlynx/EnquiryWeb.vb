' Holds one web enquiry: a numeric ID and a text reference, who created and last edited it and
' when, a status enum, contact details, party counts, a site, a room type and notes. The
' XmlSerializer maps each public property to an element in declaration order. Value-type members
' are always written, while unset strings are left out.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class EnquiryWeb

    ''' <summary>
    ''' Unset, the ID serializes as 0, which the service receives the same as a real zero.
    ''' </summary>
    Private idField As Integer

    Private webEnqRefField As String

    Private createdOperatorField As String

    ''' <summary>
    ''' Declared before ArrivalDate, so its element comes first. The class itself does not check
    ''' that departure follows arrival.
    ''' </summary>
    Private departDateField As DateTime

    Private arrivalDateField As DateTime

    ''' <summary>
    ''' XmlSerializer writes a DateTime according to its Kind: Utc gets a trailing Z, Local gets an
    ''' offset, and Unspecified gets neither. Timestamps should therefore be given a consistent Kind
    ''' before sending.
    ''' </summary>
    Private createdTimeStampField As DateTime

    Private editOperatorField As String

    Private editTimeStampField As DateTime

    ''' <summary>
    ''' Serialized by member name. An unknown name on the way in makes deserialization throw.
    ''' </summary>
    Private statusField As enm_WebEnqStatus

    Private titleField As String

    Private forenameField As String

    Private surnameField As String

    Private telephoneField As String

    Private mobileField As String

    Private emailField As String

    ''' <summary>
    ''' Adults, Children and Infants are separate counts, and no total is stored. For example, 2
    ''' adults, 1 child and 1 infant must be summed by the caller to get 4.
    ''' </summary>
    Private adultsField As Integer

    Private childrenField As Integer

    Private infantsField As Integer

    ''' <summary>
    ''' Text, the same type as the SiteID carried in the availability result items.
    ''' </summary>
    Private siteIDField As String

    Private roomTypeField As String

    ''' <summary>
    ''' Free text. Nothing omits the element, and an empty string writes an empty one.
    ''' </summary>
    Private enquiryNotesField As String

    '''<remarks/>
    Public Property ID() As Integer
        Get
            Return Me.idField
        End Get
        Set(ByVal value As Integer)
            Me.idField = value
        End Set
    End Property

    '''<remarks/>
    Public Property WebEnqRef() As String
        Get
            Return Me.webEnqRefField
        End Get
        Set(ByVal value As String)
            Me.webEnqRefField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CreatedOperator() As String
        Get
            Return Me.createdOperatorField
        End Get
        Set(ByVal value As String)
            Me.createdOperatorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DepartDate() As DateTime
        Get
            Return Me.departDateField
        End Get
        Set(ByVal value As DateTime)
            Me.departDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ArrivalDate() As DateTime
        Get
            Return Me.arrivalDateField
        End Get
        Set(ByVal value As DateTime)
            Me.arrivalDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property CreatedTimeStamp() As DateTime
        Get
            Return Me.createdTimeStampField
        End Get
        Set(ByVal value As DateTime)
            Me.createdTimeStampField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EditOperator() As String
        Get
            Return Me.editOperatorField
        End Get
        Set(ByVal value As String)
            Me.editOperatorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EditTimeStamp() As DateTime
        Get
            Return Me.editTimeStampField
        End Get
        Set(ByVal value As DateTime)
            Me.editTimeStampField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Status() As enm_WebEnqStatus
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As enm_WebEnqStatus)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            Me.titleField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Forename() As String
        Get
            Return Me.forenameField
        End Get
        Set(ByVal value As String)
            Me.forenameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Surname() As String
        Get
            Return Me.surnameField
        End Get
        Set(ByVal value As String)
            Me.surnameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Telephone() As String
        Get
            Return Me.telephoneField
        End Get
        Set(ByVal value As String)
            Me.telephoneField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Mobile() As String
        Get
            Return Me.mobileField
        End Get
        Set(ByVal value As String)
            Me.mobileField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set(ByVal value As String)
            Me.emailField = value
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

    '''<remarks/>
    Public Property Infants() As Integer
        Get
            Return Me.infantsField
        End Get
        Set(ByVal value As Integer)
            Me.infantsField = value
        End Set
    End Property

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
    Public Property RoomType() As String
        Get
            Return Me.roomTypeField
        End Get
        Set(ByVal value As String)
            Me.roomTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EnquiryNotes() As String
        Get
            Return Me.enquiryNotesField
        End Get
        Set(ByVal value As String)
            Me.enquiryNotesField = value
        End Set
    End Property
End Class
End Namespace
