' Carries an event enquiry sent to the service: optional start and end dates, contact details, a
' delegate count, an event name and notes. Unlike the other records here it has no reference or
' status of its own. The two dates are the only members that can be explicitly empty in the XML.
Imports System.Xml.Serialization

Namespace Rezlynx
<CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 SerializableAttribute(), _
 DebuggerStepThroughAttribute(), _
 ComponentModel.DesignerCategoryAttribute("code"), _
 XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")> _
Public Class EventEnquiryWeb

    ''' <summary>
    ''' Nullable with IsNullable:=True, so Nothing is written as an element marked xsi:nil rather
    ''' than left out, and a nil element reads back as Nothing. CNBEvent's plain DateTime dates
    ''' cannot express this.
    ''' </summary>
    Private startDateField As Nullable(Of DateTime)

    ''' <summary>
    ''' Optional like StartDate. Either date may be Nothing while the other is set.
    ''' </summary>
    Private endDateField As Nullable(Of DateTime)

    Private titleField As String

    Private forenameField As String

    Private surnameField As String

    Private telephoneField As String

    Private mobileField As String

    Private emailField As String

    ''' <summary>
    ''' Not nullable, so an unset count goes out as 0, indistinguishable from an explicit zero.
    ''' </summary>
    Private delegatesField As Integer

    Private eventNameField As String

    ''' <summary>
    ''' An unset value of Nothing omits the element, while an empty string writes an empty one.
    ''' </summary>
    Private enquiryNotesField As String

    '''<remarks/>
    <XmlElementAttribute(IsNullable:=True)> _
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.startDateField = value
        End Set
    End Property

    '''<remarks/>
    <XmlElementAttribute(IsNullable:=True)> _
    Public Property EndDate() As Nullable(Of DateTime)
        Get
            Return Me.endDateField
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.endDateField = value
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
    Public Property Delegates() As Integer
        Get
            Return Me.delegatesField
        End Get
        Set(ByVal value As Integer)
            Me.delegatesField = value
        End Set
    End Property

    '''<remarks/>
    Public Property EventName() As String
        Get
            Return Me.eventNameField
        End Get
        Set(ByVal value As String)
            Me.eventNameField = value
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
