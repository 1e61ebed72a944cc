' Defines the XML data contracts for a food-and-beverage ordering interface. They cover a request
' and a response for fetching one transaction, the transaction's header and detail lines, and
' definitions for menu items, tenders, service charges, discounts, order types and languages with
' translated names and binary media. Every class is a passive bag of properties, and each Get or
' Set only reads or writes its private backing field, so no validation, defaulting or cross-field
' checking happens here. XmlSerializer drives everything through the attributes: element versus
' attribute placement, array wrapping, the integer and base64 data types, and the Specified flags
' that decide whether optional values are written. Types marked AnonymousType describe the inline
' content of their parent element, not a named schema type of their own.
Option Strict Off
Option Explicit On
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LorriVanWebService

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class LineItemDetail

        ''' <summary>
        ''' Written as the IDRef child element of the line item. It is an opaque string that nothing
        ''' in this class resolves or checks against the idRef of any definition class below.
        ''' </summary>
        Private iDRefField As String

        ''' <summary>
        ''' Held as a String even though the element is mapped with DataType integer, so the setter
        ''' accepts any text, including null, with no parsing or range check in this class.
        ''' LineNumber, ServiceRoundNumber and SeatNumber below follow the same pattern.
        ''' </summary>
        Private quantityField As String

        ''' <summary>
        ''' A Decimal value type with no Specified companion, so it is always serialized. An unset
        ''' total goes out as 0, and after reading, a missing Total and a zero Total look the same.
        ''' </summary>
        Private totalField As Decimal

        ''' <summary>
        ''' Mapped with XmlElement and no XmlArray, so each string becomes its own repeated
        ''' Reference element directly inside the line item, with no wrapper element. A null or
        ''' empty array writes no Reference elements at all.
        ''' </summary>
        Private referenceField() As String

        ''' <summary>
        ''' Typed Object so it can carry arbitrary extension content. Code that reads it has to test
        ''' the runtime type before using it. Many of the classes below repeat this open slot under
        ''' the same name.
        ''' </summary>
        Private extensionsField As Object

        ''' <summary>
        ''' Integer text held in a String, as with Quantity. LineItemDetailVoid has fields with the
        ''' same names, but that class writes them as attributes instead of child elements.
        ''' </summary>
        Private lineNumberField As String

        ''' <summary>
        ''' Another integer-typed element kept as text. No relation to LineNumber is enforced in
        ''' this class.
        ''' </summary>
        Private serviceRoundNumberField As String

        ''' <summary>
        ''' Integer-typed element held as a String, and it is not checked for being numeric here.
        ''' </summary>
        Private seatNumberField As String

        ''' <summary>
        ''' Null unless set. When null, no Void element is written, and on read it stays null if the
        ''' element is absent, so a present Void object is the only marker this class offers.
        ''' </summary>
        Private voidField As LineItemDetailVoid

        '''<remarks/>
        Public Property IDRef() As String
            Get
                Return Me.iDRefField
            End Get
            Set
                Me.iDRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Reference")>  _
        Public Property Reference() As String()
            Get
                Return Me.referenceField
            End Get
            Set
                ' Stores the caller's array reference itself, so later changes made through that
                ' array show up in this object and in what gets serialized.
                Me.referenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set
                Me.lineNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property ServiceRoundNumber() As String
            Get
                Return Me.serviceRoundNumberField
            End Get
            Set
                Me.serviceRoundNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property SeatNumber() As String
            Get
                Return Me.seatNumberField
            End Get
            Set
                Me.seatNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property [Void]() As LineItemDetailVoid
            Get
                ' Returns the stored object itself. Changes made through the returned reference
                ' alter this line item.
                Return Me.voidField
            End Get
            Set
                Me.voidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class LineItemDetailVoid

        ''' <summary>
        ''' Written as a lineNumber attribute on the Void element, not as a child element like the
        ''' same-named field of LineItemDetail. The value is integer-typed text kept in a String
        ''' with no parsing here.
        ''' </summary>
        Private lineNumberField As String

        ''' <summary>
        ''' Also an integer-typed attribute held as text. Nothing in this class requires it to be
        ''' set together with lineNumber.
        ''' </summary>
        Private serviceRoundNumberField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttribute(DataType:="integer")>  _
        Public Property lineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set
                ' The setter takes any string, including null. With a null value the serializer
                ' leaves the attribute out.
                Me.lineNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttribute(DataType:="integer")>  _
        Public Property serviceRoundNumber() As String
            Get
                Return Me.serviceRoundNumberField
            End Get
            Set
                Me.serviceRoundNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ServiceChargeDetail

        ''' <summary>
        ''' A service-charge line consists only of one LineItemDetail. DiscountPromotionDetail has
        ''' exactly the same shape, so only the wrapping class, and from it the element name chosen
        ''' in ArrayOfTransactionDetailLineDetailLine, tells the two kinds apart.
        ''' </summary>
        Private lineItemField As LineItemDetail

        '''<remarks/>
        Public Property LineItem() As LineItemDetail
            Get
                Return Me.lineItemField
            End Get
            Set
                ' Stores the reference directly. The same LineItemDetail instance could end up
                ' shared between two detail lines if a caller assigns it twice.
                Me.lineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class MenuItemDetail

        ''' <summary>
        ''' Carries the line fields common to every kind of detail line (quantity, total, numbering,
        ''' void). The fields below add what only menu-item lines have.
        ''' </summary>
        Private lineItemField As LineItemDetail

        ''' <summary>
        ''' An opaque string reference with no lookup or check in this class.
        ''' </summary>
        Private priceLevelIDRefField As String

        ''' <summary>
        ''' Free text with no format rule enforced here.
        ''' </summary>
        Private sKUField As String

        ''' <summary>
        ''' Modifiers are themselves MenuItemDetail objects, so each one can have its own LineItem
        ''' and further Modifiers. Nothing here limits the nesting depth, so code that totals or
        ''' walks a menu item has to recurse. Each entry is written as a repeated Modifiers element
        ''' with no wrapper.
        ''' </summary>
        Private modifiersField() As MenuItemDetail

        '''<remarks/>
        Public Property LineItem() As LineItemDetail
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PriceLevelIDRef() As String
            Get
                Return Me.priceLevelIDRefField
            End Get
            Set
                Me.priceLevelIDRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Modifiers")>  _
        Public Property Modifiers() As MenuItemDetail()
            Get
                Return Me.modifiersField
            End Get
            Set
                ' Keeps the caller's array reference rather than a copy, so edits to that array
                ' after assignment change this item's modifiers.
                Me.modifiersField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class DiscountPromotionDetail

        ''' <summary>
        ''' A discount or promotion line is a single LineItemDetail, the same shape as
        ''' ServiceChargeDetail. The kind of line comes only from this wrapping class.
        ''' </summary>
        Private lineItemField As LineItemDetail

        '''<remarks/>
        Public Property LineItem() As LineItemDetail
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class Transaction

        ''' <summary>
        ''' Header fields for the whole transaction. When this is null, no Header element is
        ''' written.
        ''' </summary>
        Private headerField As TransactionHeader

        ''' <summary>
        ''' Each entry is one DetailLine holding at most one line of the four kinds mapped on its
        ''' Item property. XmlArrayItem makes the serializer write a DetailLines wrapper element
        ''' with one DetailLine child per entry, and IsNullable false means a null entry is not
        ''' written with an xsi:nil marker.
        ''' </summary>
        Private detailLinesField() As ArrayOfTransactionDetailLineDetailLine

        '''<remarks/>
        Public Property Header() As TransactionHeader
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DetailLine", IsNullable:=false)>  _
        Public Property DetailLines() As ArrayOfTransactionDetailLineDetailLine()
            Get
                Return Me.detailLinesField
            End Get
            Set
                ' Stores the array reference as given. A null array writes no DetailLines element,
                ' while an empty array writes an empty wrapper.
                Me.detailLinesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class TransactionHeader

        ''' <summary>
        ''' Guest count as integer-typed text. Nothing in this class checks that it is a number or
        ''' that it is non-negative.
        ''' </summary>
        Private numGuestsField As String

        ''' <summary>
        ''' An opaque reference string. No lookup or validation happens here.
        ''' </summary>
        Private orderTypeIDRefField As String

        ''' <summary>
        ''' Plain string element, written only when it is not null.
        ''' </summary>
        Private tableRefField As String

        ''' <summary>
        ''' Integer-typed element held as text, not parsed in this class.
        ''' </summary>
        Private tableGroupNumberField As String

        ''' <summary>
        ''' Opaque reference string with no checks here.
        ''' </summary>
        Private guestCheckRefField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property NumGuests() As String
            Get
                Return Me.numGuestsField
            End Get
            Set
                Me.numGuestsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property OrderTypeIDRef() As String
            Get
                Return Me.orderTypeIDRefField
            End Get
            Set
                Me.orderTypeIDRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TableRef() As String
            Get
                Return Me.tableRefField
            End Get
            Set
                Me.tableRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property TableGroupNumber() As String
            Get
                Return Me.tableGroupNumberField
            End Get
            Set
                Me.tableGroupNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GuestCheckRef() As String
            Get
                Return Me.guestCheckRefField
            End Get
            Set
                Me.guestCheckRefField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ArrayOfTransactionDetailLineDetailLine

        ''' <summary>
        ''' Holds one detail line of any of the four mapped types. When writing, the serializer
        ''' chooses the element name DiscountPromotion, MenuItem, ServiceCharge or Tender from the
        ''' runtime type of this value. When reading, it builds whichever type matches the element
        ''' it finds. The setter accepts an object of any other type, but serializing it then fails.
        ''' </summary>
        Private itemField As Object

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DiscountPromotion", GetType(DiscountPromotionDetail)),  _
         System.Xml.Serialization.XmlElementAttribute("MenuItem", GetType(MenuItemDetail)),  _
         System.Xml.Serialization.XmlElementAttribute("ServiceCharge", GetType(ServiceChargeDetail)),  _
         System.Xml.Serialization.XmlElementAttribute("Tender", GetType(TenderDetail))>  _
        Public Property Item() As Object
            Get
                ' Callers get back a plain Object and must test its type (for example TypeOf Item
                ' Is MenuItemDetail) before using it. With Option Strict Off, late-bound member
                ' access compiles but fails at run time when the type is different.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class GetTransactionResponse

        ''' <summary>
        ''' Plain string element, echoed or supplied by whoever fills the response. No tie to the
        ''' request's LocationRef is enforced here.
        ''' </summary>
        Private locationRefField As String

        Private revenueCenterRefField As String

        ''' <summary>
        ''' Outcome of the call. No rule in this class ties Transaction, Totals or Facsimile to
        ''' Result, so any of them may be null or set whatever Success says.
        ''' </summary>
        Private resultField As ResponseResult

        Private extensionsField As Object

        ''' <summary>
        ''' Integer-typed element held as a String, with no parsing or range check here.
        ''' </summary>
        Private transactionNumberField As String

        ''' <summary>
        ''' Kept as a String, not a Guid, so its format is never checked. GetTransactionRequest
        ''' carries a field of the same name and type.
        ''' </summary>
        Private transactionGUIDField As String

        ''' <summary>
        ''' The transaction header and detail lines. Null means no Transaction element is written.
        ''' </summary>
        Private transactionField As Transaction

        ''' <summary>
        ''' Totals object, set independently of the detail lines. Nothing here recomputes it from
        ''' the line totals.
        ''' </summary>
        Private totalsField As TransactionTotals

        ''' <summary>
        ''' Integer-typed text that nothing in this class derives from the highest LineNumber among
        ''' the detail lines.
        ''' </summary>
        Private nextLineNumberField As String

        ''' <summary>
        ''' Null unless a caller sets it. The request's ReturnFacsimile flag is not consulted
        ''' anywhere in these classes.
        ''' </summary>
        Private facsimileField As Facsimile

        '''<remarks/>
        Public Property LocationRef() As String
            Get
                Return Me.locationRefField
            End Get
            Set
                Me.locationRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RevenueCenterRef() As String
            Get
                Return Me.revenueCenterRefField
            End Get
            Set
                Me.revenueCenterRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Result() As ResponseResult
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property TransactionNumber() As String
            Get
                Return Me.transactionNumberField
            End Get
            Set
                Me.transactionNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionGUID() As String
            Get
                Return Me.transactionGUIDField
            End Get
            Set
                Me.transactionGUIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Transaction() As Transaction
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Totals() As TransactionTotals
            Get
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property NextLineNumber() As String
            Get
                Return Me.nextLineNumberField
            End Get
            Set
                Me.nextLineNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Facsimile() As Facsimile
            Get
                Return Me.facsimileField
            End Get
            Set
                Me.facsimileField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ResponseResult

        ''' <summary>
        ''' Free text with no format rule here. RequestHeader has a field of the same name and type.
        ''' </summary>
        Private interfaceVersionField As String

        ''' <summary>
        ''' The nested outcome object. Its name repeats Result because its element sits inside this
        ''' Result element.
        ''' </summary>
        Private resultField As ResponseResultResult

        '''<remarks/>
        Public Property InterfaceVersion() As String
            Get
                Return Me.interfaceVersionField
            End Get
            Set
                Me.interfaceVersionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Result() As ResponseResultResult
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ResponseResultResult

        ''' <summary>
        ''' A Boolean with no Specified flag, so it is always written. An unset result serializes as
        ''' false, and a missing element reads back as false.
        ''' </summary>
        Private successField As Boolean

        ''' <summary>
        ''' Error details. Null writes no Error element, and nothing here forces it to be null when
        ''' Success is true.
        ''' </summary>
        Private errorField As ResponseResultResultError

        '''<remarks/>
        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set
                Me.successField = value
            End Set
        End Property

        '''<remarks/>
        Public Property [Error]() As ResponseResultResultError
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ResponseResultResultError

        ''' <summary>
        ''' Open extension content for the error, typed Object like the other Extensions slots.
        ''' </summary>
        Private extensionsField As Object

        ''' <summary>
        ''' Written as a code attribute on the Error element, not as a child element. It is an
        ''' unchecked string.
        ''' </summary>
        Private codeField As String

        ''' <summary>
        ''' Written as a message attribute next to code. XML attribute escaping of quotes and angle
        ''' brackets is handled by the serializer.
        ''' </summary>
        Private messageField As String

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class GetTransactionRequest

        ''' <summary>
        ''' Plain string element, sent as given with no checks.
        ''' </summary>
        Private locationRefField As String

        Private revenueCenterRefField As String

        ''' <summary>
        ''' Header identifying the calling application and interface version. If it is null, no
        ''' RequestHeader element is sent.
        ''' </summary>
        Private requestHeaderField As RequestHeader

        ''' <summary>
        ''' Identifies the wanted transaction as an unchecked string. Its format is not validated
        ''' here, so a malformed value reaches the far side unchanged.
        ''' </summary>
        Private transactionGUIDField As String

        ''' <summary>
        ''' Open extension slot typed Object, like the other Extensions properties.
        ''' </summary>
        Private extensionsField As Object

        ''' <summary>
        ''' A Boolean attribute with no Specified companion, so it is always written. When unset it
        ''' goes out as ReturnFacsimile="false" and cannot be left out.
        ''' </summary>
        Private returnFacsimileField As Boolean

        '''<remarks/>
        Public Property LocationRef() As String
            Get
                Return Me.locationRefField
            End Get
            Set
                Me.locationRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RevenueCenterRef() As String
            Get
                Return Me.revenueCenterRefField
            End Get
            Set
                Me.revenueCenterRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestHeader() As RequestHeader
            Get
                Return Me.requestHeaderField
            End Get
            Set
                Me.requestHeaderField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionGUID() As String
            Get
                Return Me.transactionGUIDField
            End Get
            Set
                Me.transactionGUIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnFacsimile() As Boolean
            Get
                Return Me.returnFacsimileField
            End Get
            Set
                ' Plain store. No other property of this class changes when the flag changes.
                Me.returnFacsimileField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class RequestHeader

        ''' <summary>
        ''' Free-text application name, sent as given.
        ''' </summary>
        Private applicationNameField As String

        ''' <summary>
        ''' Interface version as free text, with no comparison or parsing here.
        ''' </summary>
        Private interfaceVersionField As String

        ''' <summary>
        ''' Open extension slot typed Object.
        ''' </summary>
        Private extensionsField As Object

        '''<remarks/>
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InterfaceVersion() As String
            Get
                Return Me.interfaceVersionField
            End Get
            Set
                Me.interfaceVersionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class GeneralParameterDefinition

        ''' <summary>
        ''' Written as the name attribute of the element, not as a child element.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Written as the value attribute alongside name, so each parameter is one element with two
        ''' attributes.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value resolves to the setter's implicit parameter, which
                ' shadows the property of the same name. So this line stores the incoming value
                ' instead of reading the property back.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class AvailableLanguage

        ''' <summary>
        ''' Translated names. XmlArrayItem makes a Name wrapper element with one Translation child
        ''' per entry, so a language can list its name in several other languages.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        Private extensionsField As Object

        ''' <summary>
        ''' Written as an idRef attribute. No uniqueness check happens among the AvailableLanguage
        ''' objects.
        ''' </summary>
        Private idRefField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                ' Returns the stored array itself, not a copy.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ArrayOfTranslationsTranslationTranslation

        ''' <summary>
        ''' Language code as plain text. No format or known-code check is done here.
        ''' </summary>
        Private iSOCodeField As String

        ''' <summary>
        ''' Translated text for that code. Nothing here ensures that one ISOCode appears only once
        ''' in a list.
        ''' </summary>
        Private textField As String

        '''<remarks/>
        Public Property ISOCode() As String
            Get
                Return Me.iSOCodeField
            End Get
            Set
                Me.iSOCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class OrderTypeDefinition

        ''' <summary>
        ''' Translated names in a Name wrapper with one Translation child each, the same layout as
        ''' AvailableLanguage.Name.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        ''' <summary>
        ''' An opaque string reference, not resolved here.
        ''' </summary>
        Private priceLevelIDRefField As String

        ''' <summary>
        ''' Open extension slot typed Object.
        ''' </summary>
        Private extensionsField As Object

        ''' <summary>
        ''' Written as the idRef attribute of the order type.
        ''' </summary>
        Private idRefField As String

        ''' <summary>
        ''' Written as the isDefault attribute, but only when isDefaultSpecified is true. Nothing
        ''' here keeps more than one order type from claiming to be the default.
        ''' </summary>
        Private isDefaultField As Boolean

        ''' <summary>
        ''' Companion flag for isDefault. XmlSerializer writes the isDefault attribute only when
        ''' this flag is True, and it sets the flag to True when the attribute is read. Worked case:
        ''' isDefault = True with isDefaultSpecified = False produces no isDefault attribute at all,
        ''' and a reader then sees False.
        ''' </summary>
        Private isDefaultFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PriceLevelIDRef() As String
            Get
                Return Me.priceLevelIDRefField
            End Get
            Set
                Me.priceLevelIDRefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                ' Marked XmlIgnore, so the flag itself never appears in the XML; it only steers
                ' whether isDefault is written.
                Me.isDefaultFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class TenderDefinition

        ''' <summary>
        ''' Media entries in an ImagesOrVideoContent wrapper, one BinaryImageOrVideo child per
        ''' entry. Each entry's bytes are embedded in the XML itself.
        ''' </summary>
        Private imagesOrVideoContentField() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo

        Private extensionsField As Object

        ''' <summary>
        ''' Translated names in the same Translation list layout as the other definition classes.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        ''' <summary>
        ''' Written as a type attribute with the integer data type, but held as a String and not
        ''' parsed here.
        ''' </summary>
        Private typeField As String

        ''' <summary>
        ''' Integer-typed attribute kept as text. Nothing in this class requires it to be set only
        ''' together with type.
        ''' </summary>
        Private subTypeField As String

        ''' <summary>
        ''' Written as the idRef attribute identifying this tender definition.
        ''' </summary>
        Private idRefField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BinaryImageOrVideo", IsNullable:=false)>  _
        Public Property ImagesOrVideoContent() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo()
            Get
                Return Me.imagesOrVideoContentField
            End Get
            Set
                Me.imagesOrVideoContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property subType() As String
            Get
                Return Me.subTypeField
            End Get
            Set
                Me.subTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo

        ''' <summary>
        ''' Free text written as a Type element. No check ties it to the actual content of
        ''' ImageOrVideo.
        ''' </summary>
        Private typeField As String

        ''' <summary>
        ''' Raw bytes, written as base64 text in the ImageOrVideo element and decoded back to bytes
        ''' on read. Base64 uses four characters for every three bytes, so a 3000-byte image becomes
        ''' 4000 characters of XML. A null array writes no element.
        ''' </summary>
        Private imageOrVideoField() As Byte

        '''<remarks/>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ImageOrVideo() As Byte()
            Get
                ' Returns the stored byte array itself, not a copy, so writing into it changes the
                ' bytes this object will serialize.
                Return Me.imageOrVideoField
            End Get
            Set
                Me.imageOrVideoField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class ServiceChargeDefinition

        ''' <summary>
        ''' Media list in the same BinaryImageOrVideo wrapper layout as TenderDefinition.
        ''' </summary>
        Private imagesOrVideoContentField() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo

        Private extensionsField As Object

        ''' <summary>
        ''' Translated names in a Translation list.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        ''' <summary>
        ''' Written as the percent attribute only when percentSpecified is True. That flag is what
        ''' separates a missing percent from an explicit 0.
        ''' </summary>
        Private percentField As Decimal

        ''' <summary>
        ''' Companion flag for percent. Worked case: percent = 10 with percentSpecified = False
        ''' writes no percent attribute, and a reader gets percent = 0 and percentSpecified = False.
        ''' The serializer sets the flag to True when it reads the attribute.
        ''' </summary>
        Private percentFieldSpecified As Boolean

        ''' <summary>
        ''' Integer-typed attribute held as a String, not parsed in this class.
        ''' </summary>
        Private typeField As String

        ''' <summary>
        ''' Written as the idRef attribute of the service charge.
        ''' </summary>
        Private idRefField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BinaryImageOrVideo", IsNullable:=false)>  _
        Public Property ImagesOrVideoContent() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo()
            Get
                Return Me.imagesOrVideoContentField
            End Get
            Set
                Me.imagesOrVideoContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class DiscountPromotionDefinition

        ''' <summary>
        ''' Media list in the same wrapper layout as the other definition classes.
        ''' </summary>
        Private imagesOrVideoContentField() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo

        Private extensionsField As Object

        ''' <summary>
        ''' Translated names in a Translation list.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        Private idRefField As String

        ''' <summary>
        ''' Percent attribute, written only when percentSpecified is True, exactly as in
        ''' ServiceChargeDefinition.
        ''' </summary>
        Private percentField As Decimal

        ''' <summary>
        ''' Must be set to True together with percent, or the percent attribute is silently left out
        ''' of the output.
        ''' </summary>
        Private percentFieldSpecified As Boolean

        ''' <summary>
        ''' Integer-typed attribute kept as text, with no parsing here.
        ''' </summary>
        Private typeField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BinaryImageOrVideo", IsNullable:=false)>  _
        Public Property ImagesOrVideoContent() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo()
            Get
                Return Me.imagesOrVideoContentField
            End Get
            Set
                Me.imagesOrVideoContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://htng.org/PWS/2008B/FoodBevOrdering/Types")>  _
    Public Class MenuItemDefinition

        ''' <summary>
        ''' Media list in a BinaryImageOrVideo wrapper. Each entry embeds its bytes as base64 in the
        ''' XML.
        ''' </summary>
        Private imagesOrVideoContentField() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo

        ''' <summary>
        ''' Group names written as ModifierGroup items inside a ModifierGroupMembership wrapper.
        ''' Nothing here checks that the names match any group.
        ''' </summary>
        Private modifierGroupMembershipField() As String

        ''' <summary>
        ''' Null writes no ModifiersRequired element. No rule here relates it to ModifiersAllowed.
        ''' </summary>
        Private modifiersRequiredField As MenuItemDefinitionModifiersRequired

        ''' <summary>
        ''' Set independently of ModifiersRequired. Both can be null.
        ''' </summary>
        Private modifiersAllowedField As MenuItemDefinitionModifiersAllowed

        ''' <summary>
        ''' Mapped with XmlElement and no wrapper, so each entry is written as its own repeated
        ''' Price element directly inside the menu item.
        ''' </summary>
        Private priceField() As MenuItemDefinitionPrice

        Private extensionsField As Object

        ''' <summary>
        ''' Translated names in a Name wrapper with Translation children.
        ''' </summary>
        Private nameField() As ArrayOfTranslationsTranslationTranslation

        ''' <summary>
        ''' Repeated OtherNames elements with no wrapper, one per array entry.
        ''' </summary>
        Private otherNamesField() As MenuItemDefinitionOtherNames

        ''' <summary>
        ''' Written as the group attribute. It is a plain string with no lookup.
        ''' </summary>
        Private groupField As String

        ''' <summary>
        ''' Written as the subGroup attribute. No check ties it to group.
        ''' </summary>
        Private subGroupField As String

        ''' <summary>
        ''' Written as the displayCategory attribute, free text.
        ''' </summary>
        Private displayCategoryField As String

        ''' <summary>
        ''' Written as the idRef attribute of the menu item.
        ''' </summary>
        Private idRefField As String

        ''' <summary>
        ''' Written as the outOfItem attribute only when outOfItemSpecified is True. Setting this to
        ''' True alone leaves the item looking available in the XML.
        ''' </summary>
        Private outOfItemField As Boolean

        ''' <summary>
        ''' Companion flag for outOfItem: True makes the serializer write the attribute, and the
        ''' serializer sets it to True when the attribute is present on read.
        ''' </summary>
        Private outOfItemFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("BinaryImageOrVideo", IsNullable:=false)>  _
        Public Property ImagesOrVideoContent() As ArrayOfBinaryContentBinaryImageOrVideoBinaryImageOrVideo()
            Get
                Return Me.imagesOrVideoContentField
            End Get
            Set
                Me.imagesOrVideoContentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("ModifierGroup", IsNullable:=false)>  _
        Public Property ModifierGroupMembership() As String()
            Get
                Return Me.modifierGroupMembershipField
            End Get
            Set
                Me.modifierGroupMembershipField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ModifiersRequired() As MenuItemDefinitionModifiersRequired
            Get
                Return Me.modifiersRequiredField
            End Get
            Set
                Me.modifiersRequiredField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ModifiersAllowed() As MenuItemDefinitionModifiersAllowed
            Get
                Return Me.modifiersAllowedField
            End Get
            Set
                Me.modifiersAllowedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Price")>  _
        Public Property Price() As MenuItemDefinitionPrice()
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Extensions() As Object
            Get
                Return Me.extensionsField
            End Get
            Set
                Me.extensionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Translation", IsNullable:=false)>  _
        Public Property Name() As ArrayOfTranslationsTranslationTranslation()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OtherNames")>  _
        Public Property OtherNames() As MenuItemDefinitionOtherNames()
            Get
                Return Me.otherNamesField
            End Get
            Set
                Me.otherNamesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property group() As String
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property subGroup() As String
            Get
                Return Me.subGroupField
            End Get
            Set
                Me.subGroupField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property displayCategory() As String
            Get
                Return Me.displayCategoryField
            End Get
            Set
                Me.displayCategoryField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property idRef() As String
            Get
                Return Me.idRefField
            End Get
            Set
                Me.idRefField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property outOfItem() As Boolean
            Get
                Return Me.outOfItemField
            End Get
            Set
                Me.outOfItemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property outOfItemSpecified() As Boolean
            Get
                Return Me.outOfItemFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML, so it only controls whether outOfItem
                ' is written.
                Me.outOfItemFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
