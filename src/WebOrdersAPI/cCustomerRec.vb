' Carries one customer's profile, contact details, account link, visit dates and photo between
' this program and the web orders service as XML. Each private field is exposed through a public
' read/write property of the same name minus Field, and XmlSerializer writes those properties as
' elements in declaration order. No accessor validates or transforms anything. No property keeps
' two values consistent, such as the sign-up and first-visit dates.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
''' <summary>
''' The trailing underscores are explicit line continuations; the attribute list means the same as
''' in the sibling files written without them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>  _
Public Class cCustomerRec

    ''' <summary>
    ''' Long maps to xs:long. An unset ID stays 0 and is still written, so an unset ID and an ID of
    ''' 0 produce the same XML.
    ''' </summary>
    Private m_lCustomerIDField As Long

    Private m_szTitleField As String

    Private m_szFirstNameField As String

    Private m_szLastNameField As String

    Private m_szBuildingNameField As String

    Private m_szCompanyNameField As String

    Private m_szAddress1Field As String

    Private m_szAddress2Field As String

    Private m_szAddress3Field As String

    Private m_szAddress4Field As String

    Private m_szPostCodeField As String

    Private m_szPhoneField As String

    Private m_szFaxField As String

    Private m_szMobileField As String

    Private m_szContactField As String

    Private m_szEmailField As String

    ''' <summary>
    ''' Date of birth is a full Date here, while cUpdateCustomerRec takes it as three separate
    ''' Integers. An unset value is Date.MinValue and still goes out in the XML.
    ''' </summary>
    Private m_dtDOBField As Date

    ''' <summary>
    ''' Long with no range check, so a negative points balance is stored and sent as given.
    ''' </summary>
    Private m_lLoyaltyPointsField As Long

    Private m_szWebPasswordField As String

    Private m_szHomeLocationField As String

    ''' <summary>
    ''' Each Boolean flag defaults to False and is always written, so a missing value in incoming
    ''' XML and an explicit false give the same result.
    ''' </summary>
    Private m_bEmailValidatedField As Boolean

    ''' <summary>
    ''' SignUpDate, LastVisitDate and DateFirstVisited are separate Dates with no ordering enforced
    ''' between them; each defaults to Date.MinValue when not set.
    ''' </summary>
    Private m_dtSignUpDateField As Date

    Private m_dtLastVisitDateField As Date

    Private m_bSubscribedField As Boolean

    Private m_szAccountIDField As String

    ''' <summary>
    ''' The enum goes out as its member name, and incoming text that names no member makes
    ''' deserialisation of the whole result fail.
    ''' </summary>
    Private m_eAccountStatusField As eAccountStatus

    Private m_bSignUpEmailSentField As Boolean

    Private m_dtDateFirstVisitedField As Date

    ''' <summary>
    ''' Holds the photo as raw bytes. The property stores the caller's array reference rather than a
    ''' copy, so later changes to that array show up in this record.
    ''' </summary>
    Private m_arrPhotoBytesField() As Byte

    ''' <summary>
    ''' Property names double as XML element names, so renaming one changes what the service sends
    ''' and expects.
    ''' </summary>
    Public Property m_lCustomerID() As Long
        Get
            Return Me.m_lCustomerIDField
        End Get
        Set
            Me.m_lCustomerIDField = value
        End Set
    End Property

    Public Property m_szTitle() As String
        Get
            Return Me.m_szTitleField
        End Get
        Set
            Me.m_szTitleField = value
        End Set
    End Property

    Public Property m_szFirstName() As String
        Get
            Return Me.m_szFirstNameField
        End Get
        Set
            Me.m_szFirstNameField = value
        End Set
    End Property

    Public Property m_szLastName() As String
        Get
            Return Me.m_szLastNameField
        End Get
        Set
            Me.m_szLastNameField = value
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

    Public Property m_szCompanyName() As String
        Get
            Return Me.m_szCompanyNameField
        End Get
        Set
            Me.m_szCompanyNameField = value
        End Set
    End Property

    Public Property m_szAddress1() As String
        Get
            Return Me.m_szAddress1Field
        End Get
        Set
            Me.m_szAddress1Field = value
        End Set
    End Property

    Public Property m_szAddress2() As String
        Get
            Return Me.m_szAddress2Field
        End Get
        Set
            Me.m_szAddress2Field = value
        End Set
    End Property

    Public Property m_szAddress3() As String
        Get
            Return Me.m_szAddress3Field
        End Get
        Set
            Me.m_szAddress3Field = value
        End Set
    End Property

    Public Property m_szAddress4() As String
        Get
            Return Me.m_szAddress4Field
        End Get
        Set
            Me.m_szAddress4Field = value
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

    Public Property m_szFax() As String
        Get
            Return Me.m_szFaxField
        End Get
        Set
            Me.m_szFaxField = value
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

    Public Property m_szContact() As String
        Get
            Return Me.m_szContactField
        End Get
        Set
            Me.m_szContactField = value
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

    Public Property m_dtDOB() As Date
        Get
            Return Me.m_dtDOBField
        End Get
        Set
            Me.m_dtDOBField = value
        End Set
    End Property

    Public Property m_lLoyaltyPoints() As Long
        Get
            Return Me.m_lLoyaltyPointsField
        End Get
        Set
            Me.m_lLoyaltyPointsField = value
        End Set
    End Property

    Public Property m_szWebPassword() As String
        Get
            Return Me.m_szWebPasswordField
        End Get
        Set
            Me.m_szWebPasswordField = value
        End Set
    End Property

    Public Property m_szHomeLocation() As String
        Get
            Return Me.m_szHomeLocationField
        End Get
        Set
            Me.m_szHomeLocationField = value
        End Set
    End Property

    Public Property m_bEmailValidated() As Boolean
        Get
            Return Me.m_bEmailValidatedField
        End Get
        Set
            Me.m_bEmailValidatedField = value
        End Set
    End Property

    Public Property m_dtSignUpDate() As Date
        Get
            Return Me.m_dtSignUpDateField
        End Get
        Set
            Me.m_dtSignUpDateField = value
        End Set
    End Property

    Public Property m_dtLastVisitDate() As Date
        Get
            Return Me.m_dtLastVisitDateField
        End Get
        Set
            Me.m_dtLastVisitDateField = value
        End Set
    End Property

    Public Property m_bSubscribed() As Boolean
        Get
            Return Me.m_bSubscribedField
        End Get
        Set
            Me.m_bSubscribedField = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a String, the same type as the account ID in cAccountRec; nothing here checks that
    ''' it names an existing account.
    ''' </summary>
    Public Property m_szAccountID() As String
        Get
            Return Me.m_szAccountIDField
        End Get
        Set
            Me.m_szAccountIDField = value
        End Set
    End Property

    Public Property m_eAccountStatus() As eAccountStatus
        Get
            Return Me.m_eAccountStatusField
        End Get
        Set
            Me.m_eAccountStatusField = value
        End Set
    End Property

    Public Property m_bSignUpEmailSent() As Boolean
        Get
            Return Me.m_bSignUpEmailSentField
        End Get
        Set
            Me.m_bSignUpEmailSentField = value
        End Set
    End Property

    Public Property m_dtDateFirstVisited() As Date
        Get
            Return Me.m_dtDateFirstVisitedField
        End Get
        Set
            Me.m_dtDateFirstVisitedField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType base64Binary makes the bytes travel as base64 text, four characters for every three
    ''' bytes, so a 3000-byte photo becomes 4000 characters. A Nothing array is left out of the XML,
    ''' while an empty array gives an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
    Public Property m_arrPhotoBytes() As Byte()
        Get
            Return Me.m_arrPhotoBytesField
        End Get
        Set
            Me.m_arrPhotoBytesField = value
        End Set
    End Property
End Class
End Namespace
