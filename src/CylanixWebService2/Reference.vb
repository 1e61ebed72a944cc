' Maps request and reply records onto XML elements through XmlSerializer attributes, and hands the
' outcome of asynchronous service calls to callers through typed AsyncCompletedEventArgs
' subclasses. The record types nest: CylanixHostResult holds LoyaltyItem arrays, a Balance and
' Points, and Balance in turn holds EMoney, Points, Voucher entries and an ArrayOfProduct, so one
' reply reads back as a whole object graph. Optional value-type members come with paired
' XxxSpecified flags. A caller must set the flag to True before serializing, or the value is
' dropped, and after reading, the flag shows whether the element was present. Each
' CompletedEventArgs class keeps the object array it is given, rethrows any stored error or
' cancellation on access, and casts entry 0 to the call's result and, where it has a response
' property, entry 1 to a CylanixHostResponse.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CylanixWebService2
    
    ''' <summary>
    ''' Bundles a TerminalIdentity with a Signature string, a TimeStamp and an optional offline
    ''' transaction date; the class only stores these values and neither computes nor checks
    ''' Signature. XmlType places the type, and by default its member elements, in the data-contract
    ''' namespace, so the receiving schema must use that same URI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class SignedTerminalIdentity
        
        ''' <summary>
        ''' Holds Nothing until set. On read it is Nothing both when the element is missing and when
        ''' it arrives marked xsi:nil, so OfflineTransactionDateSpecified is the only way to tell
        ''' those two cases apart.
        ''' </summary>
        Private offlineTransactionDateField As System.Nullable(Of Date)
        
        Private offlineTransactionDateFieldSpecified As Boolean
        
        Private signatureField As String
        
        Private terminalIdentityField As TerminalIdentity
        
        ''' <summary>
        ''' A plain Date with no Specified flag, so it is always written, as 0001-01-01T00:00:00 if
        ''' never set. Its Kind shapes the text: a Utc value gets a trailing Z, a Local value gets
        ''' the machine's offset, and an Unspecified value gets no zone at all.
        ''' </summary>
        Private timeStampField As Date
        
        ''' <summary>
        ''' Writing has three outcomes: with the Specified flag False the element is left out, with
        ''' the flag True and Nothing here it is written as an empty element with xsi:nil, and with
        ''' the flag True and a date the date is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OfflineTransactionDate As System.Nullable(Of Date)
            Get
                Return Me.offlineTransactionDateField
            End Get
            Set
                Me.offlineTransactionDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning OfflineTransactionDate does not set this flag. For example, setting the date
        ''' to a real value and leaving this False sends no OfflineTransactionDate element at all.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfflineTransactionDateSpecified As Boolean
            Get
                Return Me.offlineTransactionDateFieldSpecified
            End Get
            Set
                Me.offlineTransactionDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing Signature is still sent, as an empty element marked xsi:nil, while an empty
        ''' string is sent as an empty element without that mark; the two read back as Nothing and
        ''' "" respectively.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Signature As String
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a nested TerminalIdentity element whose children follow that class's own
        ''' rules, including its TransactionIdSpecified flag; Nothing here writes the nested element
        ''' as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TerminalIdentity As TerminalIdentity
            Get
                Return Me.terminalIdentityField
            End Get
            Set
                Me.terminalIdentityField = value
            End Set
        End Property
        
        Public Property TimeStamp As Date
            Get
                Return Me.timeStampField
            End Get
            Set
                Me.timeStampField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries MID and TID as nillable text and SATN and TransactionId as Long values. The two
    ''' numbers are value types, so they can never be sent as nil, only as a number or, for
    ''' TransactionId, left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class TerminalIdentity
        
        Private mIDField As String
        
        ''' <summary>
        ''' SATN is a Long here but a String in CylanixHostResponse and CylanixHostResult.
        ''' Matching a request to its reply by SATN therefore needs an explicit conversion. It is a
        ''' value type with no Specified flag, so it is always written, as 0 when never set.
        ''' </summary>
        Private sATNField As Long
        
        Private tIDField As String
        
        ''' <summary>
        ''' Sent only while TransactionIdSpecified is True. For example, TransactionId = 42 with the
        ''' flag left False produces no TransactionId element, and the other side sees no value
        ''' rather than 42.
        ''' </summary>
        Private transactionIdField As Long
        
        Private transactionIdFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MID As String
            Get
                Return Me.mIDField
            End Get
            Set
                Me.mIDField = value
            End Set
        End Property
        
        Public Property SATN As Long
            Get
                Return Me.sATNField
            End Get
            Set
                Me.sATNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TID As String
            Get
                Return Me.tIDField
            End Get
            Set
                Me.tIDField = value
            End Set
        End Property
        
        Public Property TransactionId As Long
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After a read this is True only if a TransactionId element arrived. Check it before
        ''' trusting TransactionId, because an absent element leaves TransactionId at 0, which is
        ''' also a legal sent value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransactionIdSpecified As Boolean
            Get
                Return Me.transactionIdFieldSpecified
            End Get
            Set
                Me.transactionIdFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one name and status pair from the service list; both strings are nillable, so either
    ''' can read back as Nothing even when the CylanixServices entry itself is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class CylanixServices
        
        Private serviceNameField As String
        
        Private serviceStatusField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ServiceName As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ServiceStatus As String
            Get
                Return Me.serviceStatusField
            End Get
            Set
                Me.serviceStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result type of AvailableServicesCompletedEventArgs. The service entries sit one level down,
    ''' so callers reach them as Result.AvailableServicesResult, and Result itself can also be
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class AvailableServicesResponse
        
        Private availableServicesResultField() As CylanixServices
        
        ''' <summary>
        ''' The array arrives wrapped in an AvailableServicesResult element, with one
        ''' CylanixServices child per entry. A nil wrapper reads as Nothing and an empty wrapper as
        ''' a zero-length array, so callers must handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property AvailableServicesResult As CylanixServices()
            Get
                Return Me.availableServicesResultField
            End Get
            Set
                Me.availableServicesResultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply record with string codes, two dates and two Integer amounts. Six event-args classes in
    ''' this file read it from index 1 of their results array, and
    ''' ReverseTransactionCompletedEventArgs returns an array of it as its Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class CylanixHostResponse
        
        ''' <summary>
        ''' Codes are kept as text exactly as received, so "05" and "5" stay different values;
        ''' turning them into numbers first would make them compare equal.
        ''' </summary>
        Private actionCodeField As String
        
        Private approvalCodeField As String
        
        ''' <summary>
        ''' Integer amounts have no Specified flag, so they are always written. On read, a missing
        ''' element leaves 0, which cannot be told apart from a sent 0.
        ''' </summary>
        Private discountedAmountField As Integer
        
        ''' <summary>
        ''' With no Specified flag, a missing element on read leaves Date.MinValue, 0001-01-01
        ''' 00:00:00, so treat that value as "not supplied" rather than as a real time.
        ''' </summary>
        Private localTransactionDateAndTimeField As Date
        
        Private merchantIDField As String
        
        Private messageErrorIndicatorField As String
        
        Private originalTransactionAmountField As Integer
        
        ''' <summary>
        ''' Like ActionCode this is text, so keep comparisons textual to preserve any leading
        ''' characters exactly as sent.
        ''' </summary>
        Private processingCodeField As String
        
        Private rRNField As String
        
        ''' <summary>
        ''' Text here but Long in TerminalIdentity. For example, a reply of "000123" equals request
        ''' SATN 123 only after parsing, because 123.ToString() gives "123" and a plain string
        ''' comparison fails.
        ''' </summary>
        Private sATNField As String
        
        ''' <summary>
        ''' Named TerminalId here whereas TerminalIdentity uses TID, so values copied between the
        ''' two classes have to be mapped by hand.
        ''' </summary>
        Private terminalIdField As String
        
        ''' <summary>
        ''' Read and written like LocalTransactionDateAndTime: always present on write,
        ''' Date.MinValue when absent on read, and written with a zone suffix that depends on the
        ''' value's Kind.
        ''' </summary>
        Private transmissionDateAndTimeField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ActionCode As String
            Get
                Return Me.actionCodeField
            End Get
            Set
                Me.actionCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ApprovalCode As String
            Get
                Return Me.approvalCodeField
            End Get
            Set
                Me.approvalCodeField = value
            End Set
        End Property
        
        Public Property DiscountedAmount As Integer
            Get
                Return Me.discountedAmountField
            End Get
            Set
                Me.discountedAmountField = value
            End Set
        End Property
        
        Public Property LocalTransactionDateAndTime As Date
            Get
                Return Me.localTransactionDateAndTimeField
            End Get
            Set
                Me.localTransactionDateAndTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MerchantID As String
            Get
                Return Me.merchantIDField
            End Get
            Set
                Me.merchantIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MessageErrorIndicator As String
            Get
                Return Me.messageErrorIndicatorField
            End Get
            Set
                Me.messageErrorIndicatorField = value
            End Set
        End Property
        
        Public Property OriginalTransactionAmount As Integer
            Get
                Return Me.originalTransactionAmountField
            End Get
            Set
                Me.originalTransactionAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProcessingCode As String
            Get
                Return Me.processingCodeField
            End Get
            Set
                Me.processingCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RRN As String
            Get
                Return Me.rRNField
            End Get
            Set
                Me.rRNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SATN As String
            Get
                Return Me.sATNField
            End Get
            Set
                Me.sATNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TerminalId As String
            Get
                Return Me.terminalIdField
            End Get
            Set
                Me.terminalIdField = value
            End Set
        End Property
        
        Public Property TransmissionDateAndTime As Date
            Get
                Return Me.transmissionDateAndTimeField
            End Get
            Set
                Me.transmissionDateAndTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike most types in this file, Product sits in the plain "CylanixHostAPI.Entity"
    ''' namespace, not the data-contract URI. The XmlArrayItem namespace in ArrayOfProduct must stay
    ''' equal to this. Otherwise product entries are treated as unknown elements and skipped on
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CylanixHostAPI.Entity")>  _
    Public Class Product
        
        ''' <summary>
        ''' Member elements such as Code inherit Product's plain namespace, not the data-contract
        ''' URI used by Voucher and Item, even though those classes share these member names.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        Private groupField As String
        
        ''' <summary>
        ''' ItemType has no Specified flag, so it is always written, and a missing element on read
        ''' leaves the type's default value.
        ''' </summary>
        Private itemTypeField As ItemType
        
        ''' <summary>
        ''' Price and Quantity are Integers that are always written and read back as 0 when absent,
        ''' so a zero price is indistinguishable from one that was never sent.
        ''' </summary>
        Private priceField As Integer
        
        Private quantityField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Code As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Description As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Group As String
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property ItemType As ItemType
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Price As Integer
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property Quantity As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds one wrapper level around the Product entries. A Balance's offers are reached as
    ''' ProductOffers.Product, and either ProductOffers or its Product array may be Nothing on its
    ''' own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class ArrayOfProduct
        
        Private productField() As Product
        
        ''' <summary>
        ''' The property name becomes the array's wrapper element, and each entry is named Product
        ''' after its type, so the XML nests Product entries inside a Product wrapper inside
        ''' ProductOffers.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="CylanixHostAPI.Entity")>  _
        Public Property Product As Product()
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a points Value and its MinorUnit with a ConversionRatio and an ActualValue held as
    ''' EMoney. The class performs no conversion, so nothing here keeps ActualValue in step with
    ''' Value and ConversionRatio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class Points
        
        ''' <summary>
        ''' Nillable nested EMoney; Nothing writes an ActualValue element marked xsi:nil, and the
        ''' nested element's own members follow EMoney's rules.
        ''' </summary>
        Private actualValueField As EMoney
        
        ''' <summary>
        ''' A Single holds only about seven significant digits. For example, 0.1F widened to Double
        ''' shows 0.100000001490116, so compare ratios with a tolerance rather than for exact
        ''' equality.
        ''' </summary>
        Private conversionRatioField As Single
        
        ''' <summary>
        ''' Points keeps its own MinorUnit apart from ActualValue.MinorUnit. Both are always
        ''' written, and nothing in these classes requires them to match.
        ''' </summary>
        Private minorUnitField As Integer
        
        Private valueField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ActualValue As EMoney
            Get
                Return Me.actualValueField
            End Get
            Set
                Me.actualValueField = value
            End Set
        End Property
        
        Public Property ConversionRatio As Single
            Get
                Return Me.conversionRatioField
            End Get
            Set
                Me.conversionRatioField = value
            End Set
        End Property
        
        Public Property MinorUnit As Integer
            Get
                Return Me.minorUnitField
            End Get
            Set
                Me.minorUnitField = value
            End Set
        End Property
        
        Public Property Value As Integer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Money value with an optional CurrencyCode governed by CurrencyCodeSpecified, while MinorUnit
    ''' and Value have no flag and are always written, as 0 if never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class EMoney
        
        ''' <summary>
        ''' Sent only when CurrencyCodeSpecified is True. For example, CurrencyCode = 7 with the
        ''' flag False writes no CurrencyCode element, and on read an absent element leaves 0 here
        ''' with the flag False.
        ''' </summary>
        Private currencyCodeField As Integer
        
        Private currencyCodeFieldSpecified As Boolean
        
        Private minorUnitField As Integer
        
        Private valueField As Integer
        
        Public Property CurrencyCode As Integer
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True in the same place CurrencyCode is assigned, or the assignment never
        ''' reaches the XML; XmlIgnore keeps the flag itself unserialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CurrencyCodeSpecified As Boolean
            Get
                Return Me.currencyCodeFieldSpecified
            End Get
            Set
                Me.currencyCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property MinorUnit As Integer
            Get
                Return Me.minorUnitField
            End Get
            Set
                Me.minorUnitField = value
            End Set
        End Property
        
        Public Property Value As Integer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same members as Product but is typed in the data-contract namespace, so the two
    ''' classes cannot stand in for each other in the XML even though their shapes match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class Voucher
        
        Private codeField As String
        
        Private descriptionField As String
        
        Private groupField As String
        
        ''' <summary>
        ''' Shares the ItemType type with Product, Item and LoyaltyItem, so a value read from one
        ''' can be assigned directly to another.
        ''' </summary>
        Private itemTypeField As ItemType
        
        Private priceField As Integer
        
        Private quantityField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Code As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Description As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Group As String
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property ItemType As ItemType
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Price As Integer
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property Quantity As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Aggregates a card's state: vouchers, a registration flag, e-money and points balances, two
    ''' name strings and product offers. Every reference member is nillable, so each can read back
    ''' as Nothing independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class Balance
        
        ''' <summary>
        ''' Each entry is written as a Voucher element inside an AvailableVouchers wrapper. Unlike
        ''' ProductOffers, there is no extra wrapper class between Balance and the entries.
        ''' </summary>
        Private availableVouchersField() As Voucher
        
        ''' <summary>
        ''' A Boolean with no Specified flag: always written, and False when the element is missing
        ''' on read, so False does not prove the service said so.
        ''' </summary>
        Private cardRegisteredField As Boolean
        
        ''' <summary>
        ''' Nillable nested EMoney; when present, its CurrencyCode still depends on
        ''' CurrencyCodeSpecified inside that object.
        ''' </summary>
        Private eMoneyBalanceField As EMoney
        
        ''' <summary>
        ''' Both name strings are nillable and are kept as received with no trimming or validation.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        ''' <summary>
        ''' Nested Points object; when it is Nothing, the Value, MinorUnit, ConversionRatio and
        ''' ActualValue members are all unavailable, not zero.
        ''' </summary>
        Private pointsBalanceField As Points
        
        ''' <summary>
        ''' Typed as ArrayOfProduct rather than Product(), which is what gives the offers their
        ''' extra wrapper level and their plain-namespace entries.
        ''' </summary>
        Private productOffersField As ArrayOfProduct
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property AvailableVouchers As Voucher()
            Get
                Return Me.availableVouchersField
            End Get
            Set
                Me.availableVouchersField = value
            End Set
        End Property
        
        Public Property CardRegistered As Boolean
            Get
                Return Me.cardRegisteredField
            End Get
            Set
                Me.cardRegisteredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EMoneyBalance As EMoney
            Get
                Return Me.eMoneyBalanceField
            End Get
            Set
                Me.eMoneyBalanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FirstName As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastName As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PointsBalance As Points
            Get
                Return Me.pointsBalanceField
            End Get
            Set
                Me.pointsBalanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductOffers As ArrayOfProduct
            Get
                Return Me.productOffersField
            End Get
            Set
                Me.productOffersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line item carrying pricing plus discount details. DiscountType and DiscountValue each have
    ''' their own Specified flag, while DiscountQuantity, ItemType, Price and Quantity are always
    ''' written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class LoyaltyItem
        
        Private codeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' No Specified flag, so it is sent even when no discount applies, as 0 unless set
        ''' otherwise.
        ''' </summary>
        Private discountQuantityField As Integer
        
        Private discountTypeField As DiscountType
        
        ''' <summary>
        ''' Independent of DiscountValueSpecified: a reply may carry DiscountType without
        ''' DiscountValue, or the reverse, so check each flag before using its value.
        ''' </summary>
        Private discountTypeFieldSpecified As Boolean
        
        Private discountValueField As Integer
        
        ''' <summary>
        ''' For example, after a read with DiscountValue present but DiscountType absent, this is
        ''' True, DiscountTypeSpecified is False, and DiscountType holds its default.
        ''' </summary>
        Private discountValueFieldSpecified As Boolean
        
        Private itemTypeField As ItemType
        
        Private priceField As Integer
        
        Private quantityField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Code As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Description As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property DiscountQuantity As Integer
            Get
                Return Me.discountQuantityField
            End Get
            Set
                Me.discountQuantityField = value
            End Set
        End Property
        
        Public Property DiscountType As DiscountType
            Get
                Return Me.discountTypeField
            End Get
            Set
                Me.discountTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountTypeSpecified As Boolean
            Get
                Return Me.discountTypeFieldSpecified
            End Get
            Set
                Me.discountTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property DiscountValue As Integer
            Get
                Return Me.discountValueField
            End Get
            Set
                Me.discountValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountValueSpecified As Boolean
            Get
                Return Me.discountValueFieldSpecified
            End Get
            Set
                Me.discountValueFieldSpecified = value
            End Set
        End Property
        
        Public Property ItemType As ItemType
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Price As Integer
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property Quantity As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome record for a transaction: four LoyaltyItem arrays, a nested Balance and earned
    ''' Points, several Integer amounts, receipt text and identifiers. Every array and reference
    ''' member is nillable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class CylanixHostResult
        
        ''' <summary>
        ''' AllItems, DiscountedItems, FreeItems and NonRedemptionItems are separate arrays; each
        ''' can independently be Nothing, empty or filled, and nothing in this class links their
        ''' contents.
        ''' </summary>
        Private allItemsField() As LoyaltyItem
        
        ''' <summary>
        ''' Nested Balance; Nothing here means the reply carried no balance block, and any of its
        ''' members can still be Nothing when it is present.
        ''' </summary>
        Private balanceField As Balance
        
        Private cylanixCardField As String
        
        ''' <summary>
        ''' DiscountedAmount, SuppliedAmount and TotalDiscount are always-written Integers; none is
        ''' derived from another here, so any arithmetic relation among them comes only from the
        ''' service.
        ''' </summary>
        Private discountedAmountField As Integer
        
        Private discountedItemsField() As LoyaltyItem
        
        Private freeItemsField() As LoyaltyItem
        
        Private nonRedemptionItemsField() As LoyaltyItem
        
        ''' <summary>
        ''' Nillable Points earned by this result; it is separate from Balance.PointsBalance, and
        ''' the two are not reconciled here.
        ''' </summary>
        Private pointsEarnedField As Points
        
        Private rRNField As String
        
        ''' <summary>
        ''' Receipt text is stored as a single string exactly as deserialized; any line layout has
        ''' to be handled by whoever prints it.
        ''' </summary>
        Private receiptTextField As String
        
        ''' <summary>
        ''' Text here, so matching against a Long SATN from TerminalIdentity needs the same parsing
        ''' as for CylanixHostResponse.SATN.
        ''' </summary>
        Private sATNField As String
        
        Private suppliedAmountField As Integer
        
        Private totalDiscountField As Integer
        
        ''' <summary>
        ''' Sent and read under TransactionIdSpecified; an absent element leaves 0 here and the flag
        ''' False.
        ''' </summary>
        Private transactionIdField As Long
        
        Private transactionIdFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property AllItems As LoyaltyItem()
            Get
                Return Me.allItemsField
            End Get
            Set
                Me.allItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Balance As Balance
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CylanixCard As String
            Get
                Return Me.cylanixCardField
            End Get
            Set
                Me.cylanixCardField = value
            End Set
        End Property
        
        Public Property DiscountedAmount As Integer
            Get
                Return Me.discountedAmountField
            End Get
            Set
                Me.discountedAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property DiscountedItems As LoyaltyItem()
            Get
                Return Me.discountedItemsField
            End Get
            Set
                Me.discountedItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property FreeItems As LoyaltyItem()
            Get
                Return Me.freeItemsField
            End Get
            Set
                Me.freeItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property NonRedemptionItems As LoyaltyItem()
            Get
                Return Me.nonRedemptionItemsField
            End Get
            Set
                Me.nonRedemptionItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PointsEarned As Points
            Get
                Return Me.pointsEarnedField
            End Get
            Set
                Me.pointsEarnedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RRN As String
            Get
                Return Me.rRNField
            End Get
            Set
                Me.rRNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReceiptText As String
            Get
                Return Me.receiptTextField
            End Get
            Set
                Me.receiptTextField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SATN As String
            Get
                Return Me.sATNField
            End Get
            Set
                Me.sATNField = value
            End Set
        End Property
        
        Public Property SuppliedAmount As Integer
            Get
                Return Me.suppliedAmountField
            End Get
            Set
                Me.suppliedAmountField = value
            End Set
        End Property
        
        Public Property TotalDiscount As Integer
            Get
                Return Me.totalDiscountField
            End Get
            Set
                Me.totalDiscountField = value
            End Set
        End Property
        
        Public Property TransactionId As Long
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransactionIdSpecified As Boolean
            Get
                Return Me.transactionIdFieldSpecified
            End Get
            Set
                Me.transactionIdFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Line item that can be sent with a request. It matches Product's members but adds an optional
    ''' DoNotApplyLoyalty flag and uses the data-contract namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class Item
        
        Private codeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Only written while DoNotApplyLoyaltySpecified is True. For example, DoNotApplyLoyalty =
        ''' True with the flag False sends nothing, so the item is treated as if the value had never
        ''' been given.
        ''' </summary>
        Private doNotApplyLoyaltyField As Boolean
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and XmlSerializer sets it on read when a
        ''' DoNotApplyLoyalty element appears.
        ''' </summary>
        Private doNotApplyLoyaltyFieldSpecified As Boolean
        
        Private groupField As String
        
        Private itemTypeField As ItemType
        
        Private priceField As Integer
        
        Private quantityField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Code As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Description As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property DoNotApplyLoyalty As Boolean
            Get
                Return Me.doNotApplyLoyaltyField
            End Get
            Set
                Me.doNotApplyLoyaltyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DoNotApplyLoyaltySpecified As Boolean
            Get
                Return Me.doNotApplyLoyaltyFieldSpecified
            End Get
            Set
                Me.doNotApplyLoyaltyFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Group As String
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property ItemType As ItemType
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
            End Set
        End Property
        
        Public Property Price As Integer
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property Quantity As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Basket is in the "CylanixHostAPI.Entity" namespace, but its Item entries use the
    ''' data-contract URI through XmlArrayItem. Each namespace must stay as it is, or the items are
    ''' written where the other side does not look for them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CylanixHostAPI.Entity")>  _
    Public Class Basket
        
        ''' <summary>
        ''' Nothing writes an Items element marked xsi:nil, while a zero-length array writes an
        ''' empty Items element; both read back distinctly as Nothing and an empty array.
        ''' </summary>
        Private itemsField() As Item
        
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
        Public Property Items As Item()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a numeric IdentityType with a Token string; the class stores both without interpreting
    ''' either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")>  _
    Public Class Identity
        
        ''' <summary>
        ''' A Short holds -32,768 to 32,767. Converting a larger Integer such as 40000 with CShort
        ''' throws OverflowException before anything is serialized.
        ''' </summary>
        Private identityTypeField As Short
        
        ''' <summary>
        ''' Nillable, so a Nothing Token is sent as an element marked xsi:nil rather than left out.
        ''' </summary>
        Private tokenField As String
        
        Public Property IdentityType As Short
            Get
                Return Me.identityTypeField
            End Get
            Set
                Me.identityTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Token As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers a CylanixHostResult as its only typed value; unlike most classes below it has no
    ''' response property, so only index 0 of the results array is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BeginTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the very array handed to the constructor, not a copy, so changes made to that
        ''' array later are seen by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The array is expected to hold the call's
        ''' return value at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState, and exposes them as Error,
            ' Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                ' Throws InvalidOperationException when the call was cancelled, or
                ' TargetInvocationException wrapping Error when it failed. Doing this before the
                ' array is touched means callers see the real failure instead of a cast or index
                ' error.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing entry yields Nothing, so a successful call can still give a
                ' Nothing Result; an entry of another type throws InvalidCastException.
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same construction and checks as BeginTransactionCompletedEventArgs, but its index 0 holds an
    ''' array of replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReverseTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Unlike the other calls, the result here is a CylanixHostResponse array, and there is no
        ''' separate response property.
        ''' </summary>
        Public ReadOnly Property Result() As CylanixHostResponse()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array can be Nothing or zero-length, and any of its elements can be
                ' Nothing, so check each level before reading fields.
                Return CType(Me.results(0),CylanixHostResponse())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes two values from one results array: vouchers at index 0 and a CylanixHostResponse at
    ''' index 1. The array must therefore hold at least two entries, or reading response throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvailableVouchersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Voucher()
            Get
                Me.RaiseExceptionIfNecessary
                ' Voucher entries arrive as a plain array with no wrapper class, so there is no
                ' counterpart to the ProductOffers.Product step here.
                Return CType(Me.results(0),Voucher())
            End Get
        End Property
        
        ''' <summary>
        ''' Keeps its lower-case name; Visual Basic callers may write Response, but case-sensitive
        ''' languages must use response exactly.
        ''' </summary>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                ' Runs the same cancellation and error check as Result on every access, so reading
                ' response after a failed call throws just as Result does.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result here is the AvailableServicesResponse wrapper, not the service list itself; response
    ''' at index 1 carries the separate CylanixHostResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvailableServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AvailableServicesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AvailableServicesResponse)
            End Get
        End Property
        
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as EarnRewardCompletedEventArgs: a CylanixHostResult at index 0 and a
    ''' CylanixHostResponse at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AssociateBookletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result gives the Balance object directly rather than a CylanixHostResult that contains one,
    ''' so code written for the result-based calls cannot read it the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BalanceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Balance
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry at index 0 gives a Nothing Balance without an exception, so
                ' null-check Result even after a call that completed without error.
                Return CType(Me.results(0),Balance)
            End Get
        End Property
        
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EarnRewardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        ''' <summary>
        ''' This reads index 1, the reply header for the earn-reward call. It is distinct from the
        ''' CylanixHostResult at index 0.
        ''' </summary>
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member types and index layout as EarnRewardCompletedEventArgs, so only the
    ''' class itself shows which of the two calls completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EarnRewardRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CylanixHostResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads index 0 after the shared error check; the CylanixHostResult returned is
                ' the same object the array holds, so changing it also changes what response
                ' readers see only if both refer to it.
                Return CType(Me.results(0),CylanixHostResult)
            End Get
        End Property
        
        Public ReadOnly Property response() As CylanixHostResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),CylanixHostResponse)
            End Get
        End Property
    End Class
    
End Namespace
