' Defines the data shapes that XmlSerializer turns into SOAP message elements and back, for
' accounts and for their addresses. Accounts and AccountAddresses are wrappers whose only member
' is an array, so a call that sends or returns many records passes one wrapper and the single
' records sit inside its Items element. Account and AccountAddress each hold one record as private
' fields behind get/set pairs. Those pairs store and return values untouched, with no checks,
' defaults or rules between fields. All four types share one XML namespace, keep no shared state
' and need no call order.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Rezlynx

    ''' <summary>
    ''' The attribute block marks the type as serializable by the runtime formatters and tags it as
    ''' generated code. It also makes the debugger step over its members, keeps the designer from
    ''' opening it, and fixes the XML namespace its elements are written and read in. Every class in
    ''' these files carries the same block, so dropping or editing the XmlType namespace on one
    ''' class would move only that type's elements into a different namespace from the rest.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Accounts
        ''' <summary>
        ''' Starts as Nothing. XmlSerializer then writes no Items element, and reading a message
        ''' without one leaves the field Nothing, so callers must test for Nothing before looping
        ''' instead of expecting an empty array.
        ''' </summary>
        Private itemsField() As Account

        ''' <summary>
        ''' Serialized as an Items element with one child element per array entry. The getter hands
        ''' back the array the field holds, not a copy, so changing an entry through the returned
        ''' array changes this wrapper's contents too.
        ''' </summary>
        Public Property Items() As Account()
            Get
                Return itemsField
            End Get
            Set(ByVal value As Account())
                ' Keeps the caller's array reference as given, so later changes the caller makes
                ' to that array show up here. Assigning Nothing clears the list.
                itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one account record with audit stamps, credit settings and several reference strings.
    ''' Each public property becomes a child element named after the property, and no member depends
    ''' on another.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class Account
        ''' <summary>
        ''' Value-type fields such as this start at 0 and are always written, so an Account built in
        ''' code without an Id being set sends 0 rather than leaving the element out.
        ''' </summary>
        Private idField As Integer
        ''' <summary>
        ''' String fields start as Nothing. Without IsNullable, a Nothing string is left out of the
        ''' XML, while an empty string produces an empty element, so the receiver can tell those two
        ''' cases apart.
        ''' </summary>
        Private organisationCodeField As String
        Private accountRefField As String
        Private rFlagField As Integer
        ''' <summary>
        ''' A DateTime that is never set keeps DateTime.MinValue. Because the type is not nullable,
        ''' XmlSerializer still writes it, as 0001-01-01T00:00:00.
        ''' </summary>
        Private createdTimestampField As DateTime
        Private createdByField As String
        Private modifiedTimestampField As DateTime
        Private modifiedByField As String
        Private accountTypeField As Integer
        Private descriptionField As String
        Private statusField As Integer
        ''' <summary>
        ''' CompanyRef and ProfileRef are free strings; nothing in this class checks them against
        ''' any other record.
        ''' </summary>
        Private companyRefField As String
        Private profileRefField As String
        Private defaultAddressTypeField As Integer
        ''' <summary>
        ''' The only nullable member of Account, so here Nothing stays distinct from an id of 0,
        ''' which the plain Integer fields cannot express.
        ''' </summary>
        Private customDefaultAddressIdField As Integer?
        Private notesField As String
        ''' <summary>
        ''' Booleans default to False and are always written, so an unset flag cannot be told apart
        ''' from an explicit False once serialized.
        ''' </summary>
        Private isCreditAccountField As Boolean
        Private isOnHoldField As Boolean
        ''' <summary>
        ''' Decimal keeps the amount exact in base ten, so a value such as 1500.10 round-trips
        ''' through its xsd:decimal element without the binary rounding a Double would add. When
        ''' unset, 0 is sent.
        ''' </summary>
        Private creditLimitField As Decimal
        Private accountsPayableTemplateField As Integer
        ''' <summary>
        ''' Any Integer is accepted here, negative values included; this class sets no range.
        ''' </summary>
        Private paymentTermDaysField As Integer
        Private registrationNumberField As String
        Private studentIdField As String

        Public Property Id() As Integer
            Get
                Return idField
            End Get
            Set(ByVal value As Integer)
                idField = value
            End Set
        End Property

        Public Property OrganisationCode() As String
            Get
                Return organisationCodeField
            End Get
            Set(ByVal value As String)
                organisationCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' AccountRef also appears on Document and DocumentDetail, but none of these classes keeps
        ''' a link between them, so any matching is done by the code that fills them.
        ''' </summary>
        Public Property AccountRef() As String
            Get
                Return accountRefField
            End Get
            Set(ByVal value As String)
                accountRefField = value
            End Set
        End Property

        Public Property RFlag() As Integer
            Get
                Return rFlagField
            End Get
            Set(ByVal value As Integer)
                rFlagField = value
            End Set
        End Property

        Public Property CreatedTimestamp() As DateTime
            Get
                Return createdTimestampField
            End Get
            Set(ByVal value As DateTime)
                createdTimestampField = value
            End Set
        End Property

        Public Property CreatedBy() As String
            Get
                Return createdByField
            End Get
            Set(ByVal value As String)
                createdByField = value
            End Set
        End Property

        Public Property ModifiedTimestamp() As DateTime
            Get
                Return modifiedTimestampField
            End Get
            Set(ByVal value As DateTime)
                modifiedTimestampField = value
            End Set
        End Property

        Public Property ModifiedBy() As String
            Get
                Return modifiedByField
            End Get
            Set(ByVal value As String)
                modifiedByField = value
            End Set
        End Property

        Public Property AccountType() As Integer
            Get
                Return accountTypeField
            End Get
            Set(ByVal value As Integer)
                accountTypeField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return descriptionField
            End Get
            Set(ByVal value As String)
                descriptionField = value
            End Set
        End Property

        Public Property Status() As Integer
            Get
                Return statusField
            End Get
            Set(ByVal value As Integer)
                statusField = value
            End Set
        End Property

        Public Property CompanyRef() As String
            Get
                Return companyRefField
            End Get
            Set(ByVal value As String)
                companyRefField = value
            End Set
        End Property

        Public Property ProfileRef() As String
            Get
                Return profileRefField
            End Get
            Set(ByVal value As String)
                profileRefField = value
            End Set
        End Property

        Public Property DefaultAddressType() As Integer
            Get
                Return defaultAddressTypeField
            End Get
            Set(ByVal value As Integer)
                defaultAddressTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True makes a Nothing value go out as an element marked xsi:nil="true"
        ''' instead of being dropped, and such an element reads back as Nothing. A set value such as
        ''' 42 goes out as the plain text 42.
        ''' </summary>
        <XmlElement(IsNullable:=True)>
        Public Property CustomDefaultAddressId() As Integer?
            Get
                Return customDefaultAddressIdField
            End Get
            Set(ByVal value As Integer?)
                customDefaultAddressIdField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return notesField
            End Get
            Set(ByVal value As String)
                notesField = value
            End Set
        End Property

        Public Property IsCreditAccount() As Boolean
            Get
                Return isCreditAccountField
            End Get
            Set(ByVal value As Boolean)
                isCreditAccountField = value
            End Set
        End Property

        Public Property IsOnHold() As Boolean
            Get
                Return isOnHoldField
            End Get
            Set(ByVal value As Boolean)
                isOnHoldField = value
            End Set
        End Property

        Public Property CreditLimit() As Decimal
            Get
                Return creditLimitField
            End Get
            Set(ByVal value As Decimal)
                creditLimitField = value
            End Set
        End Property

        Public Property AccountsPayableTemplate() As Integer
            Get
                Return accountsPayableTemplateField
            End Get
            Set(ByVal value As Integer)
                accountsPayableTemplateField = value
            End Set
        End Property

        Public Property PaymentTermDays() As Integer
            Get
                Return paymentTermDaysField
            End Get
            Set(ByVal value As Integer)
                paymentTermDaysField = value
            End Set
        End Property

        Public Property RegistrationNumber() As String
            Get
                Return registrationNumberField
            End Get
            Set(ByVal value As String)
                registrationNumberField = value
            End Set
        End Property

        Public Property StudentId() As String
            Get
                Return studentIdField
            End Get
            Set(ByVal value As String)
                studentIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same wrapper shape as Accounts, carrying AccountAddress records in its Items array.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AccountAddresses
        ''' <summary>
        ''' Nothing by default, with the same rules as Accounts: no Items element is written, and a
        ''' message without one leaves it Nothing.
        ''' </summary>
        Private itemsField() As AccountAddress

        Public Property Items() As AccountAddress()
            Get
                Return itemsField
            End Get
            Set(ByVal value As AccountAddress())
                itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one address and contact record. EntityKey and EntityKeyType are a free string and
    ''' integer pair, and nothing in this class ties them to an Account or checks that both are set
    ''' together.
    ''' </summary>
    <Serializable()>
    <GeneratedCode("System.Xml", "4.8.9032.0")>
    <DebuggerStepThrough()>
    <DesignerCategory("code")>
    <XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AccountAddress
        Private idField As Integer
        Private organisationCodeField As String
        ''' <summary>
        ''' Typed as AddressItemTypes rather than the plain Integer used for Account's numeric
        ''' codes, so what is written follows that type's own XML form.
        ''' </summary>
        Private itemTypeField As AddressItemTypes
        Private rFlagField As Integer
        Private createdTimestampField As DateTime
        Private createdByField As String
        Private modifiedTimestampField As DateTime
        Private modifiedByField As String
        ''' <summary>
        ''' A Nothing EntityKey is omitted from the XML, while EntityKeyType, being an Integer, is
        ''' always written, with 0 if unset.
        ''' </summary>
        Private entityKeyField As String
        Private entityKeyTypeField As Integer
        Private streetField As String
        Private addressLine1Field As String
        Private addressLine2Field As String
        Private areaField As String
        Private townField As String
        Private countyField As String
        Private countryField As String
        Private postcodeField As String
        Private telNoField As String
        ''' <summary>
        ''' FaxNo and FaxNo2 are independent strings; setting one never fills or clears the other.
        ''' </summary>
        Private faxNoField As String
        Private faxNo2Field As String
        ''' <summary>
        ''' Typed as AddressStatusTypes, whereas Account.Status is a plain Integer, so the two
        ''' status members cannot be assigned to each other without a conversion.
        ''' </summary>
        Private statusField As AddressStatusTypes
        Private emailField As String

        Public Property Id() As Integer
            Get
                Return idField
            End Get
            Set(ByVal value As Integer)
                idField = value
            End Set
        End Property

        Public Property OrganisationCode() As String
            Get
                Return organisationCodeField
            End Get
            Set(ByVal value As String)
                organisationCodeField = value
            End Set
        End Property

        Public Property ItemType() As AddressItemTypes
            Get
                Return itemTypeField
            End Get
            Set(ByVal value As AddressItemTypes)
                itemTypeField = value
            End Set
        End Property

        Public Property RFlag() As Integer
            Get
                Return rFlagField
            End Get
            Set(ByVal value As Integer)
                rFlagField = value
            End Set
        End Property

        Public Property CreatedTimestamp() As DateTime
            Get
                Return createdTimestampField
            End Get
            Set(ByVal value As DateTime)
                createdTimestampField = value
            End Set
        End Property

        Public Property CreatedBy() As String
            Get
                Return createdByField
            End Get
            Set(ByVal value As String)
                createdByField = value
            End Set
        End Property

        Public Property ModifiedTimestamp() As DateTime
            Get
                Return modifiedTimestampField
            End Get
            Set(ByVal value As DateTime)
                modifiedTimestampField = value
            End Set
        End Property

        Public Property ModifiedBy() As String
            Get
                Return modifiedByField
            End Get
            Set(ByVal value As String)
                modifiedByField = value
            End Set
        End Property

        Public Property EntityKey() As String
            Get
                Return entityKeyField
            End Get
            Set(ByVal value As String)
                entityKeyField = value
            End Set
        End Property

        Public Property EntityKeyType() As Integer
            Get
                Return entityKeyTypeField
            End Get
            Set(ByVal value As Integer)
                entityKeyTypeField = value
            End Set
        End Property

        Public Property Street() As String
            Get
                Return streetField
            End Get
            Set(ByVal value As String)
                streetField = value
            End Set
        End Property

        Public Property AddressLine1() As String
            Get
                Return addressLine1Field
            End Get
            Set(ByVal value As String)
                addressLine1Field = value
            End Set
        End Property

        Public Property AddressLine2() As String
            Get
                Return addressLine2Field
            End Get
            Set(ByVal value As String)
                addressLine2Field = value
            End Set
        End Property

        Public Property Area() As String
            Get
                Return areaField
            End Get
            Set(ByVal value As String)
                areaField = value
            End Set
        End Property

        Public Property Town() As String
            Get
                Return townField
            End Get
            Set(ByVal value As String)
                townField = value
            End Set
        End Property

        Public Property County() As String
            Get
                Return countyField
            End Get
            Set(ByVal value As String)
                countyField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return countryField
            End Get
            Set(ByVal value As String)
                countryField = value
            End Set
        End Property

        Public Property Postcode() As String
            Get
                Return postcodeField
            End Get
            Set(ByVal value As String)
                postcodeField = value
            End Set
        End Property

        Public Property TelNo() As String
            Get
                Return telNoField
            End Get
            Set(ByVal value As String)
                telNoField = value
            End Set
        End Property

        Public Property FaxNo() As String
            Get
                Return faxNoField
            End Get
            Set(ByVal value As String)
                faxNoField = value
            End Set
        End Property

        Public Property FaxNo2() As String
            Get
                Return faxNo2Field
            End Get
            Set(ByVal value As String)
                faxNo2Field = value
            End Set
        End Property

        Public Property Status() As AddressStatusTypes
            Get
                Return statusField
            End Get
            Set(ByVal value As AddressStatusTypes)
                statusField = value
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
    End Class

End Namespace
