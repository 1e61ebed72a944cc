' Defines a single web enquiry summary record for XML serialization, with no wrapper type
' alongside it. Almost every non-string member is nullable and marked IsNullable, including the
' timestamps and guest counts. That lets the message show a value as unknown rather than sending 0
' or DateTime.MinValue, and EnqWebId is the one member that is always sent as a real value.
' Properties store and return their fields with no validation, so nothing checks that DateDepart
' follows DateArrive or that counts are non-negative. Strings that are Nothing are left out of the
' XML.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class EnquiryWebSummary
        ''' <summary>
        ''' GroupId, SourceSiteId and SiteId are three free strings with no relationship enforced
        ''' between them.
        ''' </summary>
        Private groupIdField As String
        Private sourceSiteIdField As String
        ''' <summary>
        ''' The only non-nullable number in the class, so an unset EnqWebId is sent as 0 rather than
        ''' nil.
        ''' </summary>
        Private enqWebIdField As Integer
        Private enqReferenceField As String
        ''' <summary>
        ''' DateArrive and DateDepart are independent: no night count is derived from them and no
        ''' order between them is checked.
        ''' </summary>
        Private dateArriveField As DateTime?
        Private dateDepartField As DateTime?
        Private createdOperatorField As String
        ''' <summary>
        ''' Unlike the DateTime audit stamps on Account and Document, these timestamps may be
        ''' Nothing and are then written as nil.
        ''' </summary>
        Private createdTimestampField As DateTime?
        Private editOperatorField As String
        Private editTimestampField As DateTime?
        ''' <summary>
        ''' Status is nullable here but a plain Integer on Account and Document, so copying it
        ''' across needs a fallback when it is Nothing.
        ''' </summary>
        Private statusField As Integer?
        Private titleField As String
        Private forenameField As String
        Private surnameField As String
        Private telephoneField As String
        Private mobileField As String
        Private emailField As String
        ''' <summary>
        ''' Adults, Children and Infants are kept separately with no total. A Nothing count is sent
        ''' as nil, so a Children value left unset stays distinguishable from an explicit 0.
        ''' </summary>
        Private adultsField As Integer?
        Private childrenField As Integer?
        Private infantsField As Integer?
        Private siteIdField As String
        ''' <summary>
        ''' RoomType is a free string, and no link to SiteId is kept.
        ''' </summary>
        Private roomTypeField As String
        ''' <summary>
        ''' EnquiryNotes is stored unchanged with no length limit set here.
        ''' </summary>
        Private enquiryNotesField As String

        Public Property GroupId() As String
            Get
                Return groupIdField
            End Get
            Set(ByVal value As String)
                groupIdField = value
            End Set
        End Property

        Public Property SourceSiteId() As String
            Get
                Return sourceSiteIdField
            End Get
            Set(ByVal value As String)
                sourceSiteIdField = value
            End Set
        End Property

        Public Property EnqWebId() As Integer
            Get
                Return enqWebIdField
            End Get
            Set(ByVal value As Integer)
                enqWebIdField = value
            End Set
        End Property

        Public Property EnqReference() As String
            Get
                Return enqReferenceField
            End Get
            Set(ByVal value As String)
                enqReferenceField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property DateArrive() As DateTime?
            Get
                Return dateArriveField
            End Get
            Set(ByVal value As DateTime?)
                dateArriveField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property DateDepart() As DateTime?
            Get
                Return dateDepartField
            End Get
            Set(ByVal value As DateTime?)
                dateDepartField = value
            End Set
        End Property

        Public Property CreatedOperator() As String
            Get
                Return createdOperatorField
            End Get
            Set(ByVal value As String)
                createdOperatorField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property CreatedTimestamp() As DateTime?
            Get
                Return createdTimestampField
            End Get
            Set(ByVal value As DateTime?)
                createdTimestampField = value
            End Set
        End Property

        Public Property EditOperator() As String
            Get
                Return editOperatorField
            End Get
            Set(ByVal value As String)
                editOperatorField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property EditTimestamp() As DateTime?
            Get
                Return editTimestampField
            End Get
            Set(ByVal value As DateTime?)
                editTimestampField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property Status() As Integer?
            Get
                Return statusField
            End Get
            Set(ByVal value As Integer?)
                statusField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return titleField
            End Get
            Set(ByVal value As String)
                titleField = value
            End Set
        End Property

        Public Property Forename() As String
            Get
                Return forenameField
            End Get
            Set(ByVal value As String)
                forenameField = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return surnameField
            End Get
            Set(ByVal value As String)
                surnameField = value
            End Set
        End Property

        Public Property Telephone() As String
            Get
                Return telephoneField
            End Get
            Set(ByVal value As String)
                telephoneField = value
            End Set
        End Property

        Public Property Mobile() As String
            Get
                Return mobileField
            End Get
            Set(ByVal value As String)
                mobileField = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return emailField
            End Get
            Set(ByVal value As String)
                emailField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property Adults() As Integer?
            Get
                Return adultsField
            End Get
            Set(ByVal value As Integer?)
                adultsField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property Children() As Integer?
            Get
                Return childrenField
            End Get
            Set(ByVal value As Integer?)
                childrenField = value
            End Set
        End Property

        <XmlElement(IsNullable:=True)>
        Public Property Infants() As Integer?
            Get
                Return infantsField
            End Get
            Set(ByVal value As Integer?)
                infantsField = value
            End Set
        End Property

        Public Property SiteId() As String
            Get
                Return siteIdField
            End Get
            Set(ByVal value As String)
                siteIdField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return roomTypeField
            End Get
            Set(ByVal value As String)
                roomTypeField = value
            End Set
        End Property

        Public Property EnquiryNotes() As String
            Get
                Return enquiryNotesField
            End Get
            Set(ByVal value As String)
                enquiryNotesField = value
            End Set
        End Property
    End Class

End Namespace
