' Defines plain data classes exchanged as XML: a reservation request authenticator, billing
' address records for a profile, its company and its alternates, and a request and reply for
' creating an alternate address. It also defines attribute lists, a room hierarchy of main groups,
' sub-groups and rooms, and lists of room types and media codes. Each class is only private fields
' behind read/write properties, which XmlSerializer uses to write and read elements in the
' namespace set by XmlType. Container classes hold arrays of item classes, so data runs from an
' outer list through nested arrays down to leaf records. Nothing here checks values, links parents
' to children or copies what it is given.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationRequestAuthenticator

        ''' <summary>
        ''' All six members are independent, and the class applies no rule linking them, so any mix
        ''' of set and unset values serializes as given. String members left as Nothing are dropped
        ''' from the output.
        ''' </summary>
        Private bookrefField As String

        ''' <summary>
        ''' An Integer, so it is always written. Left unset it goes out as 0, which a receiver
        ''' cannot tell apart from an explicit 0.
        ''' </summary>
        Private roomPickIdField As Integer

        ''' <summary>
        ''' Stored as text with no format, length or case check here.
        ''' </summary>
        Private contactProfileUniqueIdAuthenticatorValueField As String

        ''' <summary>
        ''' AuthenticationMethod, AuthenticationCode and AuthenticationValue are separate strings.
        ''' Setting one neither clears nor requires the others.
        ''' </summary>
        Private authenticationMethodField As String

        Private authenticationCodeField As String

        Private authenticationValueField As String

        '''<remarks/>
        Public Property Bookref() As String
            Get
                Return Me.bookrefField
            End Get
            Set(value As String)
                ' Stores the string as given. An empty string is written as an empty element,
                ' while Nothing leaves the element out.
                Me.bookrefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomPickId() As Integer
            Get
                Return Me.roomPickIdField
            End Get
            Set(value As Integer)
                ' No range check: zero and negative values are stored and sent unchanged.
                Me.roomPickIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ContactProfileUniqueIdAuthenticatorValue() As String
            Get
                Return Me.contactProfileUniqueIdAuthenticatorValueField
            End Get
            Set(value As String)
                Me.contactProfileUniqueIdAuthenticatorValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AuthenticationMethod() As String
            Get
                Return Me.authenticationMethodField
            End Get
            Set(value As String)
                Me.authenticationMethodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AuthenticationCode() As String
            Get
                Return Me.authenticationCodeField
            End Get
            Set(value As String)
                Me.authenticationCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AuthenticationValue() As String
            Get
                Return Me.authenticationValueField
            End Get
            Set(value As String)
                ' Last member of the authenticator. Like the others, it has no side effect beyond
                ' replacing the stored reference.
                Me.authenticationValueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileAlternateBillingAddress

        ''' <summary>
        ''' Holds one alternate billing address. It repeats the address and tax members of
        ''' CompanyBillingAddress and CreateProfileAlternateAddress and adds ProfileRef, Id and
        ''' ParentType. No code here maps between these classes, so adding a member to one leaves
        ''' the others unchanged.
        ''' </summary>
        Private profileRefField As String

        ''' <summary>
        ''' Defaults to 0 and is always written, so a record built in code without an Id goes out
        ''' with 0.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' A bare Integer with no enum or range, so any value, including a negative one,
        ''' round-trips unchanged.
        ''' </summary>
        Private parentTypeField As Integer

        Private descriptionField As String

        ''' <summary>
        ''' Named CompanyName here and in CreateProfileAlternateAddress, but the company name is
        ''' Name in CompanyBillingAddress, so the element names differ between those shapes.
        ''' </summary>
        Private companyNameField As String

        ''' <summary>
        ''' Street, AddressLine1 and AddressLine2 are separate elements. Nothing here joins them or
        ''' decides which one should be filled.
        ''' </summary>
        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        ''' <summary>
        ''' Free text; no postal format check is made for any country.
        ''' </summary>
        Private postCodeField As String

        ''' <summary>
        ''' TaxId, TaxAuthority and TypeOfBusiness appear as plain Strings in all three billing
        ''' address classes in this file and in the create request.
        ''' </summary>
        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        '''<remarks/>
        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                ' Stores the value directly; uniqueness of Id across a list of alternates is not
                ' checked here.
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ParentType() As Integer
            Get
                Return Me.parentTypeField
            End Get
            Set(value As Integer)
                Me.parentTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(value As String)
                Me.companyNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set(value As String)
                Me.taxIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set(value As String)
                Me.taxAuthorityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set(value As String)
                ' Assigning Nothing removes the element from the next serialization instead of
                ' sending an empty value.
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CompanyBillingAddress

        ''' <summary>
        ''' Holds CompanyRef plus the shared address and tax members. It has no Id, Description or
        ''' ParentType, and its name member is Name rather than CompanyName, so XML written from one
        ''' address class will not fill the matching member of another.
        ''' </summary>
        Private companyRefField As String

        ''' <summary>
        ''' Serialized as Name; this is the only address class here that uses that element name.
        ''' </summary>
        Private nameField As String

        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        ''' <summary>
        ''' A String rather than a code type, so no country values are validated.
        ''' </summary>
        Private countryField As String

        Private postCodeField As String

        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        '''<remarks/>
        Public Property CompanyRef() As String
            Get
                Return Me.companyRefField
            End Get
            Set(value As String)
                ' Stored exactly as passed; surrounding whitespace is not trimmed.
                Me.companyRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set(value As String)
                Me.taxIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set(value As String)
                Me.taxAuthorityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set(value As String)
                ' Last member of the company address. Setting it has no effect on the profile
                ' address that may sit beside it in ProfileBillingAddressesWebResponse.
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileBillingAddress

        ''' <summary>
        ''' Unlike the other address classes, it carries two Boolean flags, UseCompanyAddress and
        ''' IsCompanyContact, and has no company name or description.
        ''' </summary>
        Private profileRefField As String

        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        ''' <summary>
        ''' Booleans are always written, so False is sent both when set to False and when never set.
        ''' Nothing here reads this flag or switches to a CompanyBillingAddress when it is True.
        ''' </summary>
        Private useCompanyAddressField As Boolean

        ''' <summary>
        ''' Independent of UseCompanyAddress: both can be True, both False, or mixed, with no rule
        ''' tying them together.
        ''' </summary>
        Private isCompanyContactField As Boolean

        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        '''<remarks/>
        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UseCompanyAddress() As Boolean
            Get
                Return Me.useCompanyAddressField
            End Get
            Set(value As Boolean)
                ' A plain store; changing the flag leaves the address members of this object as
                ' they were.
                Me.useCompanyAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property IsCompanyContact() As Boolean
            Get
                Return Me.isCompanyContactField
            End Get
            Set(value As Boolean)
                Me.isCompanyContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set(value As String)
                Me.taxIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set(value As String)
                Me.taxAuthorityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set(value As String)
                ' Last member of the profile address; like the rest, it is a direct field
                ' assignment.
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ProfileBillingAddressesWebResponse

        ''' <summary>
        ''' Bundles three address sources for one profile: a single profile address, a single
        ''' company address and an array of alternates. Unlike the reservation replies that derive
        ''' from GeneralResponse, this class has no base class beyond Object.
        ''' </summary>
        Private profileBillingAddressField As ProfileBillingAddress

        ''' <summary>
        ''' Nothing when the reply has no company address element, so callers must test for it
        ''' before reading its members.
        ''' </summary>
        Private companyBillingAddressField As CompanyBillingAddress

        ''' <summary>
        ''' The property name is singular though it holds an array. By XmlSerializer default, the
        ''' wrapper element takes that name and each entry is written as a
        ''' ProfileAlternateBillingAddress child.
        ''' </summary>
        Private profileAlternateBillingAddressField() As ProfileAlternateBillingAddress

        '''<remarks/>
        Public Property ProfileBillingAddress() As ProfileBillingAddress
            Get
                Return Me.profileBillingAddressField
            End Get
            Set(value As ProfileBillingAddress)
                Me.profileBillingAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyBillingAddress() As CompanyBillingAddress
            Get
                Return Me.companyBillingAddressField
            End Get
            Set(value As CompanyBillingAddress)
                Me.companyBillingAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProfileAlternateBillingAddress() As ProfileAlternateBillingAddress()
            Get
                Return Me.profileAlternateBillingAddressField
            End Get
            Set(value As ProfileAlternateBillingAddress())
                ' Keeps the caller's array reference, so the three members may share objects with
                ' other code without any copying.
                Me.profileAlternateBillingAddressField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CreateProfileAlternateAddressWebResponse

        ''' <summary>
        ''' Its only member is a String, which is neither parsed nor converted here.
        ''' </summary>
        Private successfulResponseField As String

        '''<remarks/>
        Public Property SuccessfulResponse() As String
            Get
                Return Me.successfulResponseField
            End Get
            Set(value As String)
                Me.successfulResponseField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CreateProfileAlternateAddress

        ''' <summary>
        ''' Input for creating an alternate address. It has the same description, company name,
        ''' address and tax members as ProfileAlternateBillingAddress, but no ProfileRef, Id or
        ''' ParentType, so nothing in this object names a profile.
        ''' </summary>
        Private descriptionField As String

        Private companyNameField As String

        Private streetField As String

        Private addressLine1Field As String

        Private addressLine2Field As String

        Private areaField As String

        Private townField As String

        Private countyField As String

        Private countryField As String

        Private postCodeField As String

        Private taxIdField As String

        Private taxAuthorityField As String

        Private typeOfBusinessField As String

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                ' No length limit or required-value check applies; Nothing omits the element.
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(value As String)
                Me.companyNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set(value As String)
                Me.addressLine1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set(value As String)
                Me.addressLine2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        '''<remarks/>
        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set(value As String)
                Me.postCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxId() As String
            Get
                Return Me.taxIdField
            End Get
            Set(value As String)
                Me.taxIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TaxAuthority() As String
            Get
                Return Me.taxAuthorityField
            End Get
            Set(value As String)
                Me.taxAuthorityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TypeOfBusiness() As String
            Get
                Return Me.typeOfBusinessField
            End Get
            Set(value As String)
                ' Last member of the create request. Its members serialize from the public
                ' properties, so renaming a property changes the element name sent.
                Me.typeOfBusinessField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Attribute

        ''' <summary>
        ''' Holds one attribute entry: two Integers, Id and Area, which are always serialized and
        ''' default to 0, and three Strings.
        ''' </summary>
        Private idField As Integer

        ''' <summary>
        ''' An Integer here, but a String in the address classes, so an element named Area carries
        ''' different types depending on the containing class.
        ''' </summary>
        Private areaField As Integer

        Private referenceField As String

        ''' <summary>
        ''' AttributeCode and AttributeValue are free-form strings. No lookup is made, and duplicate
        ''' codes in one list are kept.
        ''' </summary>
        Private attributeCodeField As String

        Private attributeValueField As String

        '''<remarks/>
        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Area() As Integer
            Get
                Return Me.areaField
            End Get
            Set(value As Integer)
                Me.areaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AttributeCode() As String
            Get
                Return Me.attributeCodeField
            End Get
            Set(value As String)
                Me.attributeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AttributeValue() As String
            Get
                Return Me.attributeValueField
            End Get
            Set(value As String)
                Me.attributeValueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Attributes

        ''' <summary>
        ''' The brackets escape the identifier. Inside namespace Rezlynx, the name binds to the
        ''' Attribute class declared above rather than System.Attribute brought in by Imports
        ''' System.
        ''' </summary>
        Private itemsField() As [Attribute]

        '''<remarks/>
        Public Property Items() As [Attribute]()
            Get
                ' Returns the stored array itself, with entries in the order they were read or
                ' assigned and duplicates kept.
                Return Me.itemsField
            End Get
            Set(value As [Attribute]())
                Me.itemsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomSummaryItem

        ''' <summary>
        ''' The leaf of the room hierarchy: one room with codes, an availability date, status enums,
        ''' flags and phone numbers. Its codes are plain strings, not references to group or type
        ''' objects.
        ''' </summary>
        Private roomIdField As String

        Private roomDescriptionField As String

        Private roomSubGroupCodeField As String

        Private ownerCodeField As String

        Private roomTypeCodeField As String

        ''' <summary>
        ''' Always serialized. If never set, it holds Date.MinValue, which is sent as an ordinary
        ''' date value.
        ''' </summary>
        Private availableFromField As Date

        ''' <summary>
        ''' XmlSerializer writes an enum by its member name. An unset field holds the enum's zero
        ''' value, and a value matching no member makes serialization fail.
        ''' </summary>
        Private roomStatusField As RoomStatus

        ''' <summary>
        ''' Same enum handling as RoomStatus, and unrelated to it: no rule ties the two statuses
        ''' together here.
        ''' </summary>
        Private houseKeepingStatusField As HouseKeepingStatus

        ''' <summary>
        ''' No range or ordering rule is applied, and 0 is both the default and a normal-looking
        ''' value.
        ''' </summary>
        Private autoAllocatePriorityField As Integer

        ''' <summary>
        ''' Holds a room id as text. Nothing checks that it matches the RoomId of another
        ''' RoomSummaryItem or differs from this room's own RoomId.
        ''' </summary>
        Private nextToRoomIDField As String

        Private notesField As String

        Private telNo1Field As String

        Private telNo2Field As String

        ''' <summary>
        ''' Always written, so False is sent when the flag was never set.
        ''' </summary>
        Private smokingRoomField As Boolean

        ''' <summary>
        ''' Differs from RoomTypeItem.Pax only in case. XmlSerializer element names are
        ''' case-sensitive, so these serialize as PAX and Pax respectively.
        ''' </summary>
        Private pAXField As Integer

        Private roomClassField As RoomClass

        ''' <summary>
        ''' A bare Integer, also present on RoomTypeItem and MediaCodeItem. No code here gives its
        ''' values meaning or combines them.
        ''' </summary>
        Private rFlagField As Integer

        '''<remarks/>
        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                ' The room id is not checked against other rooms, so two items may share one.
                Me.roomIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomDescription() As String
            Get
                Return Me.roomDescriptionField
            End Get
            Set(value As String)
                Me.roomDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomSubGroupCode() As String
            Get
                Return Me.roomSubGroupCodeField
            End Get
            Set(value As String)
                Me.roomSubGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OwnerCode() As String
            Get
                Return Me.ownerCodeField
            End Get
            Set(value As String)
                Me.ownerCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AvailableFrom() As Date
            Get
                Return Me.availableFromField
            End Get
            Set(value As Date)
                Me.availableFromField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomStatus() As RoomStatus
            Get
                Return Me.roomStatusField
            End Get
            Set(value As RoomStatus)
                Me.roomStatusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HouseKeepingStatus() As HouseKeepingStatus
            Get
                Return Me.houseKeepingStatusField
            End Get
            Set(value As HouseKeepingStatus)
                Me.houseKeepingStatusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AutoAllocatePriority() As Integer
            Get
                Return Me.autoAllocatePriorityField
            End Get
            Set(value As Integer)
                Me.autoAllocatePriorityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NextToRoomID() As String
            Get
                Return Me.nextToRoomIDField
            End Get
            Set(value As String)
                Me.nextToRoomIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TelNo1() As String
            Get
                Return Me.telNo1Field
            End Get
            Set(value As String)
                Me.telNo1Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property TelNo2() As String
            Get
                Return Me.telNo2Field
            End Get
            Set(value As String)
                Me.telNo2Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property SmokingRoom() As Boolean
            Get
                Return Me.smokingRoomField
            End Get
            Set(value As Boolean)
                Me.smokingRoomField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PAX() As Integer
            Get
                Return Me.pAXField
            End Get
            Set(value As Integer)
                Me.pAXField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomClass() As RoomClass
            Get
                Return Me.roomClassField
            End Get
            Set(value As RoomClass)
                Me.roomClassField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RFlag() As Integer
            Get
                Return Me.rFlagField
            End Get
            Set(value As Integer)
                Me.rFlagField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomSubGroupItem

        ''' <summary>
        ''' The middle level of the room hierarchy: a code and description over an array of rooms.
        ''' Each child RoomSummaryItem also carries a RoomSubGroupCode, and nothing here keeps the
        ''' two equal.
        ''' </summary>
        Private roomsField() As RoomSummaryItem

        Private roomSubGroupCodeField As String

        Private descriptionField As String

        '''<remarks/>
        Public Property Rooms() As RoomSummaryItem()
            Get
                Return Me.roomsField
            End Get
            Set(value As RoomSummaryItem())
                ' Assigning a new array replaces the whole room list, with no merge with the rooms
                ' held before.
                Me.roomsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomSubGroupCode() As String
            Get
                Return Me.roomSubGroupCodeField
            End Get
            Set(value As String)
                Me.roomSubGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomGroupItem

        ''' <summary>
        ''' The top item of the hierarchy. A room is reached as RoomGroups(i).SubGroups(j).Rooms(k),
        ''' and any level may be Nothing after deserialization when its element was absent.
        ''' </summary>
        Private subGroupsField() As RoomSubGroupItem

        Private roomMainGroupCodeField As String

        Private descriptionField As String

        '''<remarks/>
        Public Property SubGroups() As RoomSubGroupItem()
            Get
                Return Me.subGroupsField
            End Get
            Set(value As RoomSubGroupItem())
                Me.subGroupsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomMainGroupCode() As String
            Get
                Return Me.roomMainGroupCodeField
            End Get
            Set(value As String)
                ' Stored as given; the codes of child sub-groups are not updated to match.
                Me.roomMainGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomGroupItems

        ''' <summary>
        ''' The root wrapper for the room hierarchy. Array order is the only ordering, with no sort
        ''' by code.
        ''' </summary>
        Private roomGroupsField() As RoomGroupItem

        '''<remarks/>
        Public Property RoomGroups() As RoomGroupItem()
            Get
                Return Me.roomGroupsField
            End Get
            Set(value As RoomGroupItem())
                Me.roomGroupsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomTypeItem

        ''' <summary>
        ''' Describes one room type: codes, description, class, capacity and source system.
        ''' RoomTypeClass uses the same RoomClass enum as RoomSummaryItem.RoomClass, but no code
        ''' compares a room's class with its type's class.
        ''' </summary>
        Private roomTypeCodeField As String

        Private roomTypeGroupCodeField As String

        Private descriptionField As String

        Private roomTypeClassField As RoomClass

        ''' <summary>
        ''' An Integer with no lower bound here, so zero or negative capacity is stored and sent as
        ''' given.
        ''' </summary>
        Private paxField As Integer

        ''' <summary>
        ''' Written by enum member name; unset, it holds the enum's zero value, with the same
        ''' failure on an unmatched value as the room status enums.
        ''' </summary>
        Private systemSourceField As SystemType

        Private rFlagField As Integer

        '''<remarks/>
        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomTypeGroupCode() As String
            Get
                Return Me.roomTypeGroupCodeField
            End Get
            Set(value As String)
                Me.roomTypeGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RoomTypeClass() As RoomClass
            Get
                Return Me.roomTypeClassField
            End Get
            Set(value As RoomClass)
                Me.roomTypeClassField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Pax() As Integer
            Get
                Return Me.paxField
            End Get
            Set(value As Integer)
                Me.paxField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SystemSource() As SystemType
            Get
                Return Me.systemSourceField
            End Get
            Set(value As SystemType)
                Me.systemSourceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RFlag() As Integer
            Get
                Return Me.rFlagField
            End Get
            Set(value As Integer)
                Me.rFlagField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class RoomTypeItems

        ''' <summary>
        ''' The list wrapper for room types; Nothing when the element is absent from the XML.
        ''' </summary>
        Private roomTypesField() As RoomTypeItem

        '''<remarks/>
        Public Property RoomTypes() As RoomTypeItem()
            Get
                Return Me.roomTypesField
            End Get
            Set(value As RoomTypeItem())
                Me.roomTypesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class MediaCodeItem

        ''' <summary>
        ''' Holds one media source code with a group code, a start and end date, a description and
        ''' RFlag.
        ''' </summary>
        Private mediaSourceCodeField As String

        Private mediaSourceGroupCodeField As String

        ''' <summary>
        ''' StartDate and EndDate are independent Date values. Nothing requires StartDate to be on
        ''' or before EndDate, and an unset one holds Date.MinValue and is still written.
        ''' </summary>
        Private startDateField As Date

        Private endDateField As Date

        Private descriptionField As String

        Private rFlagField As Integer

        '''<remarks/>
        Public Property MediaSourceCode() As String
            Get
                Return Me.mediaSourceCodeField
            End Get
            Set(value As String)
                Me.mediaSourceCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property MediaSourceGroupCode() As String
            Get
                Return Me.mediaSourceGroupCodeField
            End Get
            Set(value As String)
                Me.mediaSourceGroupCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set(value As Date)
                Me.startDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set(value As Date)
                ' Stores the date unchanged, with no comparison against StartDate.
                Me.endDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RFlag() As Integer
            Get
                Return Me.rFlagField
            End Get
            Set(value As Integer)
                Me.rFlagField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     DebuggerStepThrough(),
     DesignerCategory("code"),
     XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class MediaCodeItems

        ''' <summary>
        ''' The list wrapper for media codes; Nothing when the element is absent from the XML, and
        ''' entries keep their document order.
        ''' </summary>
        Private mediaCodesField() As MediaCodeItem

        '''<remarks/>
        Public Property MediaCodes() As MediaCodeItem()
            Get
                Return Me.mediaCodesField
            End Get
            Set(value As MediaCodeItem())
                ' Keeps the assigned array reference; it is not copied or sorted.
                Me.mediaCodesField = value
            End Set
        End Property
    End Class

End Namespace
