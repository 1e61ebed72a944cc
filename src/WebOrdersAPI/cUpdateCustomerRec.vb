' Carries customer details sent to the web orders service as XML, shaped as a subset of
' cCustomerRec. It has no customer number, loyalty points, visit or sign-up dates, or subscription
' and validation flags. It splits date of birth into three Integers instead of one Date. Each
' private field sits behind a pass-through public property that XmlSerializer writes as an element
' in declaration order, and nothing here validates the values.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
    ''' <summary>
    ''' The attributes match the other records: XmlTypeAttribute sets the XML namespace the elements
    ''' must be in, and DebuggerStepThrough makes the debugger skip over the accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
    System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
    Public Class cUpdateCustomerRec

        ''' <summary>
        ''' Strings default to Nothing and are then omitted from the XML, so a caller that leaves a
        ''' field unset sends no element for it at all.
        ''' </summary>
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
        ''' Date of birth arrives as three Integers that default to 0 and are always written.
        ''' Nothing here checks them, so day 31 with month 2, or all three at 0, is stored and sent
        ''' as given.
        ''' </summary>
        Private m_iDOBDayField As Integer

        Private m_iDOBMonthField As Integer

        Private m_iDOBYearField As Integer

        Private m_szWebPasswordField As String

        Private m_szHomeLocationField As String

        ''' <summary>
        ''' The account ID and account status are independent values; nothing here requires a status
        ''' when an ID is given, or the reverse.
        ''' </summary>
        Private m_szAccountIDField As String

        ''' <summary>
        ''' The enum is written by member name, and text that names no member makes reading the
        ''' whole object fail.
        ''' </summary>
        Private m_eAccountStatusField As eAccountStatus

        ''' <summary>
        ''' Photo bytes are held by reference: the setter keeps the caller's array, so changes made
        ''' to it afterwards appear in this record.
        ''' </summary>
        Private m_arrPhotoBytesField() As Byte

        ''' <summary>
        ''' Each property below simply returns or stores its field with no null check, trimming or
        ''' range test.
        ''' </summary>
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

        ''' <summary>
        ''' Unlike cCustomerRec, which uses one Date, this takes day, month and year separately. A
        ''' partial date such as day 0, month 5, year 1990 can therefore be represented and is sent
        ''' unchanged.
        ''' </summary>
        Public Property m_iDOBDay() As Integer
            Get
                Return Me.m_iDOBDayField
            End Get
            Set
                Me.m_iDOBDayField = value
            End Set
        End Property

        Public Property m_iDOBMonth() As Integer
            Get
                Return Me.m_iDOBMonthField
            End Get
            Set
                Me.m_iDOBMonthField = value
            End Set
        End Property

        Public Property m_iDOBYear() As Integer
            Get
                Return Me.m_iDOBYearField
            End Get
            Set
                Me.m_iDOBYearField = value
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

        ''' <summary>
        ''' Held as a String, the same type as the account IDs in cAccountRec and cCustomerRec.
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

        ''' <summary>
        ''' base64Binary sends the bytes as base64 text, about four characters per three bytes; a
        ''' Nothing array is left out of the XML entirely.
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
