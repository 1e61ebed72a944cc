' Defines plain data classes that System.Xml.Serialization.XmlSerializer reads from and writes to
' elements in the service's XML namespace. They cover account transactions and accounts, room-type
' availability rows, shift allowances and reservation search results. Each class is a set of
' private backing fields exposed through get/set properties that store exactly what they are
' given, with no validation, conversion or cross-field check. Wrapper classes hold arrays of item
' classes, and ReservationBookingSearchItem nests profile, company and allowance objects, so the
' deserializer builds a result tree from the outer wrapper downward. The types share no state and
' need no call order; an instance is usable once constructed, with every field at its default.
Namespace Rezlynx

    ''' <summary>
    ''' Represents a CIM Transaction
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CIMTransaction
        ''' <summary>
        ''' XmlSerializer ignores these private fields and works only through the public properties
        ''' below. Renaming a field changes nothing in the XML, but renaming a property renames its
        ''' element, and reordering the property declarations can change the order in which elements
        ''' are written.
        ''' </summary>
        Private accountRefField As String
        ''' <summary>
        ''' Enum-typed and not nullable, so an object that was never given a status still writes the
        ''' enum's zero value rather than leaving the element out.
        ''' </summary>
        Private statusField As DocumentStatusTypes
        ''' <summary>
        ''' If never set, this holds DateTime.MinValue and that date is written out. The property
        ''' does no time-zone conversion, so the Kind of the assigned value is what the serializer
        ''' sees.
        ''' </summary>
        Private timeStampField As DateTime
        Private documentRefField As String
        Private descriptionField As String
        ''' <summary>
        ''' GrossValue and Balance are stored independently; nothing here derives one from the
        ''' other. A transaction with gross 250.00 and balance 100.00 keeps both exactly as
        ''' assigned, and Decimal holds those amounts without binary rounding.
        ''' </summary>
        Private grossValueField As Decimal
        Private balanceField As Decimal
        Private siteIDField As String
        Private bookRefField As String
        ''' <summary>
        ''' Kept separately from TimeStamp, and no order between the two dates is checked. A due
        ''' date earlier than the time stamp is stored as given.
        ''' </summary>
        Private paymentDueField As DateTime
        ''' <summary>
        ''' SequenceNo and Id default to 0 when not assigned, and no uniqueness or sign is enforced.
        ''' From this class alone, a 0 cannot be told apart from a value that was never sent.
        ''' </summary>
        Private sequenceNoField As Integer
        Private idField As Integer

        ''' <summary>
        ''' A string property like this one is left out of the XML when it is Nothing, while an
        ''' empty string is written as an empty element, so the two cases reach the service
        ''' differently.
        ''' </summary>
        Public Property AccountRef() As String
            Get
                Return Me.accountRefField
            End Get
            Set(value As String)
                Me.accountRefField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the value unchecked, and the serializer writes it as the enum member's
        ''' name rather than its number.
        ''' </summary>
        Public Property Status() As DocumentStatusTypes
            Get
                Return Me.statusField
            End Get
            Set(value As DocumentStatusTypes)
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes a DateTime as an xs:dateTime string. Because the property does not
        ''' convert, any Z or offset in that string follows the Kind of the assigned value.
        ''' </summary>
        Public Property TimeStamp() As System.DateTime
            Get
                Return Me.timeStampField
            End Get
            Set(value As System.DateTime)
                Me.timeStampField = value
            End Set
        End Property

        ''' <summary>
        ''' DocumentRef and AccountRef are independent strings; no link between a transaction's
        ''' document and its account is checked here.
        ''' </summary>
        Public Property DocumentRef() As String
            Get
                Return Me.documentRefField
            End Get
            Set(value As String)
                Me.documentRefField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Value-type properties such as this Decimal are always written, so an unset gross value
        ''' appears in the XML as 0 rather than being absent.
        ''' </summary>
        Public Property GrossValue() As Decimal
            Get
                Return Me.grossValueField
            End Get
            Set(value As Decimal)
                Me.grossValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Balance is a stored figure, not computed from GrossValue or from other transactions.
        ''' Changing GrossValue leaves Balance as it was.
        ''' </summary>
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set(value As Decimal)
                Me.balanceField = value
            End Set
        End Property

        Public Property SiteID() As String
            Get
                Return Me.siteIDField
            End Get
            Set(value As String)
                Me.siteIDField = value
            End Set
        End Property

        ''' <summary>
        ''' BookRef is stored as given, and nothing here relates it to SiteID or AccountRef.
        ''' </summary>
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        Public Property PaymentDue() As System.DateTime
            Get
                Return Me.paymentDueField
            End Get
            Set(value As System.DateTime)
                Me.paymentDueField = value
            End Set
        End Property

        ''' <summary>
        ''' This only stores a number. The order of transactions in CIMTransactions.Items is
        ''' whatever order the array has; the array is not sorted by this value.
        ''' </summary>
        Public Property SequenceNo() As Integer
            Get
                Return Me.sequenceNoField
            End Get
            Set(value As Integer)
                Me.sequenceNoField = value
            End Set
        End Property

        Public Property Id() As Integer
            Get
                Return Me.idField
            End Get
            Set(value As Integer)
                Me.idField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps an array of CIMTransaction. Because no XmlArray attribute is present, the array is
    ''' written as an Items element whose children are named CIMTransaction, after the item type.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CIMTransactions
        ''' <summary>
        ''' Holds the array reference itself. When it is Nothing, no Items element is written; a
        ''' zero-length array produces an empty Items element, so readers must allow for both.
        ''' </summary>
        Private itemsField As CIMTransaction()

        ''' <summary>
        ''' The getter returns the stored array and the setter keeps the caller's array without
        ''' copying it. Changing an element through either reference changes this object too.
        ''' </summary>
        Public Property Items() As CIMTransaction()
            Get
                Return Me.itemsField
            End Get
            Set(value As CIMTransaction())
                Me.itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one account's identity, address, contact and credit settings as independent values; no
    ''' field constrains another.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CIMAccount
        ''' <summary>
        ''' Reference is this account's own key. LinkedToProfileRef and LinkedToCompanyRef are
        ''' separate strings stored without any lookup or existence check.
        ''' </summary>
        Private referenceField As String
        Private nameField As String
        Private linkedToProfileRefField As String
        Private linkedToCompanyRefField As String
        ''' <summary>
        ''' Enum-typed and not nullable, so an account with no chosen address type still writes the
        ''' enum's zero value. The address fields below hold one address, not one set per address
        ''' type.
        ''' </summary>
        Private defaultAddressTypeField As CIMAddressType
        ''' <summary>
        ''' Street through Postcode are separate strings. None is required, and any left as Nothing
        ''' is simply omitted from the XML.
        ''' </summary>
        Private streetField As String
        Private areaField As String
        Private townField As String
        Private countyField As String
        Private countryField As String
        Private postcodeField As String
        Private accountRegistrationNumberField As String
        Private telNoField As String
        Private faxNo1Field As String
        Private faxNo2Field As String
        Private emailField As String
        ''' <summary>
        ''' Integer with no range check, so 0 or a negative number is stored as given. An account
        ''' that was never assigned payment days also carries 0.
        ''' </summary>
        Private paymentDaysField As Integer
        Private notesField As String
        ''' <summary>
        ''' IsCreditAccount, IsOnHold and CreditLimit are not linked. A non-credit account can still
        ''' hold a non-zero CreditLimit, and an on-hold account keeps its limit, because no setter
        ''' consults the others.
        ''' </summary>
        Private isCreditAccountField As Boolean
        Private isOnHoldField As Boolean
        ''' <summary>
        ''' If unset, the credit limit is 0, which the XML cannot distinguish from an explicit limit
        ''' of 0.
        ''' </summary>
        Private creditLimitField As Decimal
        Private studentIDField As String

        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property LinkedToProfileRef() As String
            Get
                Return Me.linkedToProfileRefField
            End Get
            Set(value As String)
                Me.linkedToProfileRefField = value
            End Set
        End Property

        Public Property LinkedToCompanyRef() As String
            Get
                Return Me.linkedToCompanyRefField
            End Get
            Set(value As String)
                Me.linkedToCompanyRefField = value
            End Set
        End Property

        Public Property DefaultAddressType() As CIMAddressType
            Get
                Return Me.defaultAddressTypeField
            End Get
            Set(value As CIMAddressType)
                Me.defaultAddressTypeField = value
            End Set
        End Property

        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set(value As String)
                Me.streetField = value
            End Set
        End Property

        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set(value As String)
                Me.areaField = value
            End Set
        End Property

        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set(value As String)
                Me.townField = value
            End Set
        End Property

        Public Property County() As String
            Get
                Return Me.countyField
            End Get
            Set(value As String)
                Me.countyField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(value As String)
                Me.countryField = value
            End Set
        End Property

        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set(value As String)
                Me.postcodeField = value
            End Set
        End Property

        Public Property AccountRegistrationNumber() As String
            Get
                Return Me.accountRegistrationNumberField
            End Get
            Set(value As String)
                Me.accountRegistrationNumberField = value
            End Set
        End Property

        Public Property TelNo() As String
            Get
                Return Me.telNoField
            End Get
            Set(value As String)
                Me.telNoField = value
            End Set
        End Property

        Public Property FaxNo1() As String
            Get
                Return Me.faxNo1Field
            End Get
            Set(value As String)
                Me.faxNo1Field = value
            End Set
        End Property

        Public Property FaxNo2() As String
            Get
                Return Me.faxNo2Field
            End Get
            Set(value As String)
                Me.faxNo2Field = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set(value As String)
                Me.emailField = value
            End Set
        End Property

        ''' <summary>
        ''' PaymentDays is stored as a count of days. Nothing here turns it into a date, unlike
        ''' CIMTransaction.PaymentDue, which is itself a stored date.
        ''' </summary>
        Public Property PaymentDays() As Integer
            Get
                Return Me.paymentDaysField
            End Get
            Set(value As Integer)
                Me.paymentDaysField = value
            End Set
        End Property

        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set(value As String)
                Me.notesField = value
            End Set
        End Property

        ''' <summary>
        ''' Booleans are always serialized as true or false, so an unset flag is sent as false
        ''' rather than left out.
        ''' </summary>
        Public Property IsCreditAccount() As Boolean
            Get
                Return Me.isCreditAccountField
            End Get
            Set(value As Boolean)
                Me.isCreditAccountField = value
            End Set
        End Property

        Public Property IsOnHold() As Boolean
            Get
                Return Me.isOnHoldField
            End Get
            Set(value As Boolean)
                Me.isOnHoldField = value
            End Set
        End Property

        Public Property CreditLimit() As Decimal
            Get
                Return Me.creditLimitField
            End Get
            Set(value As Decimal)
                Me.creditLimitField = value
            End Set
        End Property

        Public Property StudentID() As String
            Get
                Return Me.studentIDField
            End Get
            Set(value As String)
                Me.studentIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps an array of CIMAccount in the same way CIMTransactions wraps transactions: an Items
    ''' element containing one CIMAccount element per array entry. The DebuggerStepThrough attribute
    ''' makes step-into from calling code pass over these accessors.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class CIMAccounts
        Private itemsField As CIMAccount()

        ''' <summary>
        ''' The array is shared by reference with the caller rather than copied, so later edits to
        ''' its entries show up here.
        ''' </summary>
        Public Property Items() As CIMAccount()
            Get
                Return Me.itemsField
            End Get
            Set(value As CIMAccount())
                Me.itemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one room type at one site for one ResourceDateTime. It carries twelve AvailStatus
    ''' counters, five GAStatus counters and named counters such as Cancelled and NoShow as separate
    ''' Integer fields rather than arrays, so each one serializes as its own element.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AvlRoomTypeItem
        ''' <summary>
        ''' SiteId, RoomTypeCode and ResourceDateTime together say what a row is about, but no
        ''' uniqueness across rows is enforced here. UniqueId is a separate stored number.
        ''' </summary>
        Private siteIdField As String
        Private roomTypeCodeField As String
        ''' <summary>
        ''' Not nullable, so a row without an assigned date carries DateTime.MinValue.
        ''' </summary>
        Private resourceDateTimeField As DateTime
        ''' <summary>
        ''' The numbered counters are distinct fields, and nothing indexes them. Adding another
        ''' status means a new field, a new property and a new XML element.
        ''' </summary>
        Private availStatus01Field As Integer
        Private availStatus02Field As Integer
        Private availStatus03Field As Integer
        Private availStatus04Field As Integer
        Private availStatus05Field As Integer
        Private availStatus06Field As Integer
        Private availStatus07Field As Integer
        Private availStatus08Field As Integer
        Private availStatus09Field As Integer
        Private availStatus10Field As Integer
        Private availStatus11Field As Integer
        Private availStatus12Field As Integer
        ''' <summary>
        ''' GAStatus01 to GAStatus05 follow the same pattern as the AvailStatus fields but form a
        ''' separate group of five. No total is computed across either group.
        ''' </summary>
        Private gAStatus01Field As Integer
        Private gAStatus02Field As Integer
        Private gAStatus03Field As Integer
        Private gAStatus04Field As Integer
        Private gAStatus05Field As Integer
        ''' <summary>
        ''' Cancelled through DeductFromStock are plain Integers that default to 0. None is checked
        ''' for sign, so a negative value is stored as given.
        ''' </summary>
        Private cancelledField As Integer
        Private waitListField As Integer
        Private residentField As Integer
        Private checkedOutField As Integer
        Private noShowField As Integer
        Private outOfServiceField As Integer
        Private deductFromStockField As Integer
        ''' <summary>
        ''' UniqueId defaults to 0 and is not generated here, so whoever fills the row must set it.
        ''' </summary>
        Private uniqueIdField As Integer
        ''' <summary>
        ''' Stored with whatever Kind the assigned DateTime has; nothing here converts it.
        ''' </summary>
        Private modifiedTimestampUTCField As DateTime

        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set(value As String)
                Me.siteIdField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property ResourceDateTime() As System.DateTime
            Get
                Return Me.resourceDateTimeField
            End Get
            Set(value As System.DateTime)
                Me.resourceDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Each counter's get/set pair is independent, so updating one counter leaves the others
        ''' untouched.
        ''' </summary>
        Public Property AvailStatus01() As Integer
            Get
                Return Me.availStatus01Field
            End Get
            Set(value As Integer)
                Me.availStatus01Field = value
            End Set
        End Property

        Public Property AvailStatus02() As Integer
            Get
                Return Me.availStatus02Field
            End Get
            Set(value As Integer)
                Me.availStatus02Field = value
            End Set
        End Property

        Public Property AvailStatus03() As Integer
            Get
                Return Me.availStatus03Field
            End Get
            Set(value As Integer)
                Me.availStatus03Field = value
            End Set
        End Property

        Public Property AvailStatus04() As Integer
            Get
                Return Me.availStatus04Field
            End Get
            Set(value As Integer)
                Me.availStatus04Field = value
            End Set
        End Property

        Public Property AvailStatus05() As Integer
            Get
                Return Me.availStatus05Field
            End Get
            Set(value As Integer)
                Me.availStatus05Field = value
            End Set
        End Property

        Public Property AvailStatus06() As Integer
            Get
                Return Me.availStatus06Field
            End Get
            Set(value As Integer)
                Me.availStatus06Field = value
            End Set
        End Property

        Public Property AvailStatus07() As Integer
            Get
                Return Me.availStatus07Field
            End Get
            Set(value As Integer)
                Me.availStatus07Field = value
            End Set
        End Property

        Public Property AvailStatus08() As Integer
            Get
                Return Me.availStatus08Field
            End Get
            Set(value As Integer)
                Me.availStatus08Field = value
            End Set
        End Property

        Public Property AvailStatus09() As Integer
            Get
                Return Me.availStatus09Field
            End Get
            Set(value As Integer)
                Me.availStatus09Field = value
            End Set
        End Property

        Public Property AvailStatus10() As Integer
            Get
                Return Me.availStatus10Field
            End Get
            Set(value As Integer)
                Me.availStatus10Field = value
            End Set
        End Property

        Public Property AvailStatus11() As Integer
            Get
                Return Me.availStatus11Field
            End Get
            Set(value As Integer)
                Me.availStatus11Field = value
            End Set
        End Property

        Public Property AvailStatus12() As Integer
            Get
                Return Me.availStatus12Field
            End Get
            Set(value As Integer)
                Me.availStatus12Field = value
            End Set
        End Property

        Public Property GAStatus01() As Integer
            Get
                Return Me.gAStatus01Field
            End Get
            Set(value As Integer)
                Me.gAStatus01Field = value
            End Set
        End Property

        Public Property GAStatus02() As Integer
            Get
                Return Me.gAStatus02Field
            End Get
            Set(value As Integer)
                Me.gAStatus02Field = value
            End Set
        End Property

        Public Property GAStatus03() As Integer
            Get
                Return Me.gAStatus03Field
            End Get
            Set(value As Integer)
                Me.gAStatus03Field = value
            End Set
        End Property

        Public Property GAStatus04() As Integer
            Get
                Return Me.gAStatus04Field
            End Get
            Set(value As Integer)
                Me.gAStatus04Field = value
            End Set
        End Property

        Public Property GAStatus05() As Integer
            Get
                Return Me.gAStatus05Field
            End Get
            Set(value As Integer)
                Me.gAStatus05Field = value
            End Set
        End Property

        Public Property Cancelled() As Integer
            Get
                Return Me.cancelledField
            End Get
            Set(value As Integer)
                Me.cancelledField = value
            End Set
        End Property

        Public Property WaitList() As Integer
            Get
                Return Me.waitListField
            End Get
            Set(value As Integer)
                Me.waitListField = value
            End Set
        End Property

        Public Property Resident() As Integer
            Get
                Return Me.residentField
            End Get
            Set(value As Integer)
                Me.residentField = value
            End Set
        End Property

        Public Property CheckedOut() As Integer
            Get
                Return Me.checkedOutField
            End Get
            Set(value As Integer)
                Me.checkedOutField = value
            End Set
        End Property

        Public Property NoShow() As Integer
            Get
                Return Me.noShowField
            End Get
            Set(value As Integer)
                Me.noShowField = value
            End Set
        End Property

        Public Property OutOfService() As Integer
            Get
                Return Me.outOfServiceField
            End Get
            Set(value As Integer)
                Me.outOfServiceField = value
            End Set
        End Property

        Public Property DeductFromStock() As Integer
            Get
                Return Me.deductFromStockField
            End Get
            Set(value As Integer)
                Me.deductFromStockField = value
            End Set
        End Property

        Public Property UniqueId() As Integer
            Get
                Return Me.uniqueIdField
            End Get
            Set(value As Integer)
                Me.uniqueIdField = value
            End Set
        End Property

        Public Property ModifiedTimestampUTC() As System.DateTime
            Get
                Return Me.modifiedTimestampUTCField
            End Get
            Set(value As System.DateTime)
                Me.modifiedTimestampUTCField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps an array of AvlRoomTypeItem. The XmlArray attribute on its property names the wrapping
    ''' element AvlRoomTypeItems, so the XML does not use the property name AvlRoomTypeItems1.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class AvlRoomTypeItems
        ''' <summary>
        ''' When this is Nothing, the wrapping element is omitted. A zero-length array still
        ''' produces an empty AvlRoomTypeItems element.
        ''' </summary>
        Private avlRoomTypeItems1Field As AvlRoomTypeItem()

        ''' <summary>
        ''' The element name comes from this attribute, so the property can be renamed without
        ''' changing the XML while the attribute stays. Removing the attribute would turn the
        ''' element into AvlRoomTypeItems1. Each child element is still named AvlRoomTypeItem, after
        ''' the type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AvlRoomTypeItems")>
        Public Property AvlRoomTypeItems1() As AvlRoomTypeItem()
            Get
                Return Me.avlRoomTypeItems1Field
            End Get
            Set(value As AvlRoomTypeItem())
                Me.avlRoomTypeItems1Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Records one shift's allowance for one date as an Initial and a Remaining amount. It is the
    ''' element type of ReservationBookingSearchItem.ShiftAllowances.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategory("code"),
     System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ShiftAllowance
        ''' <summary>
        ''' Plain Integer with no range check, and duplicate shift numbers within an array are not
        ''' rejected here.
        ''' </summary>
        Private shiftNumberField As Integer
        Private forDateField As DateTime
        ''' <summary>
        ''' Initial and Remaining are stored independently. Nothing decrements Remaining or keeps it
        ''' at or below Initial, so a caller must subtract to find the amount used: Initial 50.00
        ''' and Remaining 12.50 gives 37.50 used.
        ''' </summary>
        Private initialField As Decimal
        Private remainingField As Decimal

        Public Property ShiftNumber() As Integer
            Get
                Return Me.shiftNumberField
            End Get
            Set(value As Integer)
                Me.shiftNumberField = value
            End Set
        End Property

        Public Property ForDate() As System.DateTime
            Get
                Return Me.forDateField
            End Get
            Set(value As System.DateTime)
                Me.forDateField = value
            End Set
        End Property

        Public Property Initial() As Decimal
            Get
                Return Me.initialField
            End Get
            Set(value As Decimal)
                Me.initialField = value
            End Set
        End Property

        Public Property Remaining() As Decimal
            Get
                Return Me.remainingField
            End Get
            Set(value As Decimal)
                Me.remainingField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A minimal company reference made of a Reference and a Name. ReservationBookingSearchItem
    ''' reuses it for four separate roles: Company, Agent, Source and Ledger.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBookingSearchCompany

        ''' <summary>
        ''' Both fields are Nothing until set and are omitted from the XML while they stay Nothing.
        ''' </summary>
        Private referenceField As String

        Private nameField As String

        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set(value As String)
                Me.referenceField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Base profile for a booking contact. The XmlInclude attribute registers
    ''' ReservationBookingSearchGuestProfile with the serializer, so a property typed as this base
    ''' class can hold a guest profile. Such a profile is written with an xsi:type marker instead of
    ''' the serializer rejecting the unexpected type.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19"),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReservationBookingSearchGuestProfile))>
    Public Class ReservationBookingSearchProfile

        ''' <summary>
        ''' Name is held alongside Salutation, Forename and Surname. No property builds Name from
        ''' the parts or splits it, so the four values can disagree.
        ''' </summary>
        Private nameField As String

        Private salutationField As String

        Private forenameField As String

        Private surnameField As String

        ''' <summary>
        ''' Nullable enum, so an unknown person type can be held as no value. The plain enum fields
        ''' elsewhere cannot do this and always hold a member.
        ''' </summary>
        Private typeOfPersonField As System.Nullable(Of ProfileTypeOfPerson)

        Private genderField As System.Nullable(Of ProfileGenderType)

        ''' <summary>
        ''' ProfileRef and LoyaltyID are stored as given, with no lookup or format check.
        ''' </summary>
        Private profileRefField As String

        Private loyaltyIDField As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set(value As String)
                Me.salutationField = value
            End Set
        End Property

        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set(value As String)
                Me.forenameField = value
            End Set
        End Property

        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set(value As String)
                Me.surnameField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True writes an empty Nullable as an element marked xsi:nil instead of
        ''' leaving it out. A nil element read back yields a Nullable with no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property TypeOfPerson() As System.Nullable(Of ProfileTypeOfPerson)
            Get
                Return Me.typeOfPersonField
            End Get
            Set(value As System.Nullable(Of ProfileTypeOfPerson))
                Me.typeOfPersonField = value
            End Set
        End Property

        ''' <summary>
        ''' Gender uses the same nil handling as TypeOfPerson. A Gender sent as nil and one that was
        ''' never sent both come back with no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Gender() As System.Nullable(Of ProfileGenderType)
            Get
                Return Me.genderField
            End Get
            Set(value As System.Nullable(Of ProfileGenderType))
                Me.genderField = value
            End Set
        End Property

        Public Property ProfileRef() As String
            Get
                Return Me.profileRefField
            End Get
            Set(value As String)
                Me.profileRefField = value
            End Set
        End Property

        Public Property LoyaltyID() As String
            Get
                Return Me.loyaltyIDField
            End Get
            Set(value As String)
                Me.loyaltyIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds a FolioID to the base profile. It is the element type of
    ''' ReservationBookingSearchItem.Guests, and because the base class lists it in XmlInclude, it
    ''' can also be used wherever a base profile is expected.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBookingSearchGuestProfile
        Inherits ReservationBookingSearchProfile

        ''' <summary>
        ''' Nullable, so a guest without a folio is sent as nil rather than as a 0 that could be
        ''' read as a real identifier.
        ''' </summary>
        Private folioIDField As System.Nullable(Of Integer)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property FolioID() As System.Nullable(Of Integer)
            Get
                Return Me.folioIDField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.folioIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One reservation in a search result. It nests a contact profile, an array of guest profiles,
    ''' four company references and an array of shift allowances as separate objects. Each of these
    ''' is Nothing until assigned, so consumers must check it before use.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBookingSearchItem

        ''' <summary>
        ''' RoomId, BookRef and RoomPickId are separate values. BookRefRoomPickID further down is
        ''' its own string and is not built from BookRef and RoomPickId here.
        ''' </summary>
        Private roomIdField As String

        Private bookRefField As String

        ''' <summary>
        ''' Nullable Integer written as nil when absent, so a booking with no room pick can be told
        ''' apart from a pick of 0.
        ''' </summary>
        Private roomPickIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' BookingType and BookingStatus are non-nullable enums, so they always carry a value and
        ''' default to the enum's zero value.
        ''' </summary>
        Private bookingTypeField As BookingSearchBookingType

        Private bookingStatusField As BookingSearchBookingStatus

        Private roomTypeCodeField As String

        Private packageCodeField As String

        ''' <summary>
        ''' Arrival, Departure and Creation are nullable dates, and each empty date is sent as nil.
        ''' No order between them, such as Arrival before Departure, is checked here.
        ''' </summary>
        Private arrivalField As System.Nullable(Of System.DateTime)

        Private departureField As System.Nullable(Of System.DateTime)

        Private creationField As System.Nullable(Of System.DateTime)

        Private groupAllotmentRefField As String

        Private multiRoomReferenceField As String

        ''' <summary>
        ''' Typed as the base profile, so through that class's XmlInclude it may hold either a base
        ''' profile or a guest profile.
        ''' </summary>
        Private contactField As ReservationBookingSearchProfile

        ''' <summary>
        ''' Uses the derived profile type directly, so each guest entry can carry a FolioID.
        ''' </summary>
        Private guestsField As ReservationBookingSearchGuestProfile()

        ''' <summary>
        ''' Company, Agent, Source and Ledger share one type but are independent references. If the
        ''' same object is assigned to two of them, both point at one instance, and editing it
        ''' through one changes the other.
        ''' </summary>
        Private companyField As ReservationBookingSearchCompany

        Private agentField As ReservationBookingSearchCompany

        Private sourceField As ReservationBookingSearchCompany

        Private ledgerField As ReservationBookingSearchCompany

        ''' <summary>
        ''' Non-nullable enum, so it always holds a member and defaults to the enum's zero value
        ''' when unset.
        ''' </summary>
        Private postsAllowedField As BookingSearchPostingAllowedMode

        ''' <summary>
        ''' Array of per-shift allowances kept in the order the producer supplied. Nothing here
        ''' groups or sorts the entries by ForDate or ShiftNumber.
        ''' </summary>
        Private shiftAllowancesField As ShiftAllowance()

        Private alarmCallField As String

        Private movieAccessField As String

        Private functionBookingDescriptionField As String

        Private bookRefRoomPickIDField As String

        ''' <summary>
        ''' AllowRoomMoves and PreCheckIn are Booleans that always serialize and default to false.
        ''' </summary>
        Private allowRoomMovesField As Boolean

        Private eventNameField As String

        Private marketSegmentField As String

        ''' <summary>
        ''' Nett and gross totals are stored separately. The class neither computes gross from nett
        ''' nor checks that gross is at least nett, so nett 200.00 and gross 240.00 are kept exactly
        ''' as sent.
        ''' </summary>
        Private totalCostNettField As Decimal

        Private totalCostGrossField As Decimal

        ''' <summary>
        ''' Non-nullable, so an item whose edit time was never set carries DateTime.MinValue rather
        ''' than nil, unlike Arrival, Departure and Creation.
        ''' </summary>
        Private lastEditedField As System.DateTime

        Private gDSRefField As String

        ''' <summary>
        ''' CRSRef1, CRSRes2 and CRSRef2 are three distinct string fields with distinct element
        ''' names. Renaming any of their properties changes the element the serializer reads and
        ''' writes.
        ''' </summary>
        Private cRSRef1Field As String

        Private cRSRes2Field As String

        Private cRSRef2Field As String

        ''' <summary>
        ''' SystemSource is a non-nullable enum. DistributionChannelId, beside it, is a plain
        ''' Integer that defaults to 0.
        ''' </summary>
        Private systemSourceField As BookingSearchSystemSource

        Private distributionChannelIdField As Integer

        Private preCheckInField As Boolean

        Private rezlynxCRSField As String

        Public Property RoomId() As String
            Get
                Return Me.roomIdField
            End Get
            Set(value As String)
                Me.roomIdField = value
            End Set
        End Property

        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set(value As String)
                Me.bookRefField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True gives RoomPickId the same nil handling as the nullable profile fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property RoomPickId() As System.Nullable(Of Integer)
            Get
                Return Me.roomPickIdField
            End Get
            Set(value As System.Nullable(Of Integer))
                Me.roomPickIdField = value
            End Set
        End Property

        Public Property BookingType() As BookingSearchBookingType
            Get
                Return Me.bookingTypeField
            End Get
            Set(value As BookingSearchBookingType)
                Me.bookingTypeField = value
            End Set
        End Property

        Public Property BookingStatus() As BookingSearchBookingStatus
            Get
                Return Me.bookingStatusField
            End Get
            Set(value As BookingSearchBookingStatus)
                Me.bookingStatusField = value
            End Set
        End Property

        Public Property RoomTypeCode() As String
            Get
                Return Me.roomTypeCodeField
            End Get
            Set(value As String)
                Me.roomTypeCodeField = value
            End Set
        End Property

        Public Property PackageCode() As String
            Get
                Return Me.packageCodeField
            End Get
            Set(value As String)
                Me.packageCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Arrival() As System.Nullable(Of System.DateTime)
            Get
                Return Me.arrivalField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.arrivalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Departure() As System.Nullable(Of System.DateTime)
            Get
                Return Me.departureField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.departureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Creation() As System.Nullable(Of System.DateTime)
            Get
                Return Me.creationField
            End Get
            Set(value As System.Nullable(Of System.DateTime))
                Me.creationField = value
            End Set
        End Property

        Public Property GroupAllotmentRef() As String
            Get
                Return Me.groupAllotmentRefField
            End Get
            Set(value As String)
                Me.groupAllotmentRefField = value
            End Set
        End Property

        Public Property MultiRoomReference() As String
            Get
                Return Me.multiRoomReferenceField
            End Get
            Set(value As String)
                Me.multiRoomReferenceField = value
            End Set
        End Property

        Public Property Contact() As ReservationBookingSearchProfile
            Get
                Return Me.contactField
            End Get
            Set(value As ReservationBookingSearchProfile)
                Me.contactField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem names each array entry Guest, so the XML is a Guests element containing
        ''' Guest elements. Without the attribute, the entries would be named
        ''' ReservationBookingSearchGuestProfile, after the type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Guest")>
        Public Property Guests() As ReservationBookingSearchGuestProfile()
            Get
                Return Me.guestsField
            End Get
            Set(value As ReservationBookingSearchGuestProfile())
                Me.guestsField = value
            End Set
        End Property

        Public Property Company() As ReservationBookingSearchCompany
            Get
                Return Me.companyField
            End Get
            Set(value As ReservationBookingSearchCompany)
                Me.companyField = value
            End Set
        End Property

        Public Property Agent() As ReservationBookingSearchCompany
            Get
                Return Me.agentField
            End Get
            Set(value As ReservationBookingSearchCompany)
                Me.agentField = value
            End Set
        End Property

        Public Property Source() As ReservationBookingSearchCompany
            Get
                Return Me.sourceField
            End Get
            Set(value As ReservationBookingSearchCompany)
                Me.sourceField = value
            End Set
        End Property

        Public Property Ledger() As ReservationBookingSearchCompany
            Get
                Return Me.ledgerField
            End Get
            Set(value As ReservationBookingSearchCompany)
                Me.ledgerField = value
            End Set
        End Property

        Public Property PostsAllowed() As BookingSearchPostingAllowedMode
            Get
                Return Me.postsAllowedField
            End Get
            Set(value As BookingSearchPostingAllowedMode)
                Me.postsAllowedField = value
            End Set
        End Property

        ''' <summary>
        ''' No XmlArrayItem attribute is present, so each allowance is written as a ShiftAllowance
        ''' element inside ShiftAllowances.
        ''' </summary>
        Public Property ShiftAllowances() As ShiftAllowance()
            Get
                Return Me.shiftAllowancesField
            End Get
            Set(value As ShiftAllowance())
                Me.shiftAllowancesField = value
            End Set
        End Property

        Public Property AlarmCall() As String
            Get
                Return Me.alarmCallField
            End Get
            Set(value As String)
                Me.alarmCallField = value
            End Set
        End Property

        Public Property MovieAccess() As String
            Get
                Return Me.movieAccessField
            End Get
            Set(value As String)
                Me.movieAccessField = value
            End Set
        End Property

        Public Property FunctionBookingDescription() As String
            Get
                Return Me.functionBookingDescriptionField
            End Get
            Set(value As String)
                Me.functionBookingDescriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as its own string, so changing BookRef or RoomPickId does not update it.
        ''' </summary>
        Public Property BookRefRoomPickID() As String
            Get
                Return Me.bookRefRoomPickIDField
            End Get
            Set(value As String)
                Me.bookRefRoomPickIDField = value
            End Set
        End Property

        Public Property AllowRoomMoves() As Boolean
            Get
                Return Me.allowRoomMovesField
            End Get
            Set(value As Boolean)
                Me.allowRoomMovesField = value
            End Set
        End Property

        Public Property EventName() As String
            Get
                Return Me.eventNameField
            End Get
            Set(value As String)
                Me.eventNameField = value
            End Set
        End Property

        Public Property MarketSegment() As String
            Get
                Return Me.marketSegmentField
            End Get
            Set(value As String)
                Me.marketSegmentField = value
            End Set
        End Property

        Public Property TotalCostNett() As Decimal
            Get
                Return Me.totalCostNettField
            End Get
            Set(value As Decimal)
                Me.totalCostNettField = value
            End Set
        End Property

        Public Property TotalCostGross() As Decimal
            Get
                Return Me.totalCostGrossField
            End Get
            Set(value As Decimal)
                Me.totalCostGrossField = value
            End Set
        End Property

        Public Property LastEdited() As System.DateTime
            Get
                Return Me.lastEditedField
            End Get
            Set(value As System.DateTime)
                Me.lastEditedField = value
            End Set
        End Property

        Public Property GDSRef() As String
            Get
                Return Me.gDSRefField
            End Get
            Set(value As String)
                Me.gDSRefField = value
            End Set
        End Property

        Public Property CRSRef1() As String
            Get
                Return Me.cRSRef1Field
            End Get
            Set(value As String)
                Me.cRSRef1Field = value
            End Set
        End Property

        Public Property CRSRes2() As String
            Get
                Return Me.cRSRes2Field
            End Get
            Set(value As String)
                Me.cRSRes2Field = value
            End Set
        End Property

        Public Property CRSRef2() As String
            Get
                Return Me.cRSRef2Field
            End Get
            Set(value As String)
                Me.cRSRef2Field = value
            End Set
        End Property

        Public Property SystemSource() As BookingSearchSystemSource
            Get
                Return Me.systemSourceField
            End Get
            Set(value As BookingSearchSystemSource)
                Me.systemSourceField = value
            End Set
        End Property

        Public Property DistributionChannelId() As Integer
            Get
                Return Me.distributionChannelIdField
            End Get
            Set(value As Integer)
                Me.distributionChannelIdField = value
            End Set
        End Property

        Public Property PreCheckIn() As Boolean
            Get
                Return Me.preCheckInField
            End Get
            Set(value As Boolean)
                Me.preCheckInField = value
            End Set
        End Property

        Public Property RezlynxCRS() As String
            Get
                Return Me.rezlynxCRSField
            End Get
            Set(value As String)
                Me.rezlynxCRSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Top-level container for a booking search: an array of ReservationBookingSearchItem wrapped
    ''' in a Reservations element.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThrough(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>
    Public Class ReservationBookingSearchResults

        ''' <summary>
        ''' When this is Nothing, the Reservations element is omitted; a zero-length array gives an
        ''' empty Reservations element. Consumers therefore need both a Nothing check and a length
        ''' check.
        ''' </summary>
        Private reservationsField As ReservationBookingSearchItem()

        ''' <summary>
        ''' XmlArrayItem names each entry Reservation, and the serializer reads array entries only
        ''' under that name. Changing the name here changes which input is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Reservation")>
        Public Property Reservations() As ReservationBookingSearchItem()
            Get
                Return Me.reservationsField
            End Get
            Set(value As ReservationBookingSearchItem())
                Me.reservationsField = value
            End Set
        End Property
    End Class

End Namespace
