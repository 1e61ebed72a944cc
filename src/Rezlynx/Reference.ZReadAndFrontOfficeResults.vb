' Defines the plain data classes whose instances the XmlSerializer turns to and from XML message
' bodies: availability, custom report definitions, sales and payment totals, room folio items with
' a balance, configuration code lists, period lists, financial report text, room balances and
' resident details. Each class stores its values in private fields behind public read/write
' properties, with no methods, checks or shared state. Container classes such as ZReadSales or
' cpmsint_GetResidents hold an array of a matching item class, and the serializer walks that array
' to write or rebuild it. No call order is needed: set properties and serialize, or deserialize
' and read them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsavl_CheckAvailability
        
        ''' <summary>
        ''' Backing array for Availability. It stays Nothing until assigned; on reading, an absent
        ''' Availability element leaves it Nothing, while an empty one gives a zero-length array, so
        ''' callers should check for both before looping.
        ''' </summary>
        Private availabilityField() As cpmsavl_CheckAvailability_SiteAvailabilityItem
        
        ''' <summary>
        ''' Makes each array entry a &lt;Site&gt; element inside the &lt;Availability&gt; wrapper
        ''' instead of an element named after the item class. Incoming XML must use &lt;Site&gt;
        ''' children, and removing or changing this name stops existing entries from being read
        ''' back.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Site")>  _
        Public Property Availability() As cpmsavl_CheckAvailability_SiteAvailabilityItem()
            Get
                Return Me.availabilityField
            End Get
            Set
                ' Stores whatever array is given, including Nothing, with no copy and no length or
                ' content check.
                Me.availabilityField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class CustomReport
        
        ''' <summary>
        ''' String fields in this class start as Nothing, and the serializer writes no element for a
        ''' Nothing string, so an unset name and an absent element look the same after a round trip.
        ''' </summary>
        Private reportNameField As String
        
        Private descriptionField As String
        
        Private siteIDField As String
        
        ''' <summary>
        ''' Integer with no companion "Specified" flag, so it is always written; an unset version
        ''' goes out as 0 and cannot be told apart from a real 0.
        ''' </summary>
        Private versionField As Integer
        
        ''' <summary>
        ''' Starts at Date.MinValue (0001-01-01 00:00:00) and is always written as an xs:dateTime.
        ''' The DateTimeKind of the assigned value decides whether the text carries a "Z", a local
        ''' offset or no zone at all.
        ''' </summary>
        Private creationDateField As Date
        
        Private commentsField As String
        
        ''' <summary>
        ''' The RPX content is held as one string. Nothing here parses or checks what is inside it,
        ''' and the serializer escapes characters such as &lt; and &amp; when writing, so markup
        ''' stored here travels as text, not as child elements.
        ''' </summary>
        Private rPXField As String
        
        ''' <summary>
        ''' Carried like RPX: a single opaque string, escaped on output and returned exactly as
        ''' read.
        ''' </summary>
        Private dataDictionaryField As String
        
        ''' <summary>
        ''' The serializer names the element after the property, so &lt;ReportName&gt; is the wire
        ''' name; renaming this property changes the XML it writes and expects.
        ''' </summary>
        Public Property ReportName() As String
            Get
                Return Me.reportNameField
            End Get
            Set
                Me.reportNameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property SiteID() As String
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain pass-through of the Integer; no range or increment rule is applied when it is set.
        ''' </summary>
        Public Property Version() As Integer
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not convert time zones; the value is kept exactly as assigned and only
        ''' formatted when serialized.
        ''' </summary>
        Public Property CreationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
            End Set
        End Property
        
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property RPX() As String
            Get
                Return Me.rPXField
            End Get
            Set
                Me.rPXField = value
            End Set
        End Property
        
        Public Property DataDictionary() As String
            Get
                Return Me.dataDictionaryField
            End Get
            Set
                Me.dataDictionaryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class ZReadSale
        
        ''' <summary>
        ''' Free-form code string; this class does not check it against any list such as the one
        ''' cpmscfg_AnalList carries.
        ''' </summary>
        Private analysisCodeField As String
        
        ''' <summary>
        ''' Decimal keeps amounts exact, so summing sales of 0.10 and 0.20 gives exactly 0.30, which
        ''' a Double would not. It defaults to 0 and is always written.
        ''' </summary>
        Private amountField As Decimal
        
        Private descriptionField As String
        
        ''' <summary>
        ''' UserTag1 and UserTag2 are carried unchanged; no meaning is attached to them in this
        ''' class.
        ''' </summary>
        Private userTag1Field As String
        
        Private userTag2Field As String
        
        Public Property AnalysisCode() As String
            Get
                Return Me.analysisCodeField
            End Get
            Set
                Me.analysisCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Decimal, including negatives, is accepted; the sign of a sale amount is not checked
        ''' here.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property UserTag1() As String
            Get
                Return Me.userTag1Field
            End Get
            Set
                Me.userTag1Field = value
            End Set
        End Property
        
        Public Property UserTag2() As String
            Get
                Return Me.userTag2Field
            End Get
            Set
                Me.userTag2Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class ZReadSales
        
        ''' <summary>
        ''' No XmlArrayItemAttribute is applied here, so each entry is written as a
        ''' &lt;ZReadSale&gt; element inside a &lt;Sales&gt; wrapper. An absent wrapper leaves this
        ''' Nothing and an empty one gives a zero-length array.
        ''' </summary>
        Private salesField() As ZReadSale
        
        ''' <summary>
        ''' Returns the stored array by reference; the class neither totals the Amount values nor
        ''' checks for duplicate analysis codes.
        ''' </summary>
        Public Property Sales() As ZReadSale()
            Get
                Return Me.salesField
            End Get
            Set
                Me.salesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class ZReadPayment
        
        ''' <summary>
        ''' Free-form payment code string, not checked against the pay types that
        ''' cpmscfg_PayTypeList carries.
        ''' </summary>
        Private payTypeCodeField As String
        
        ''' <summary>
        ''' Exact Decimal amount, default 0 and always written; a payment left unset serializes as
        ''' 0.
        ''' </summary>
        Private amountField As Decimal
        
        Private descriptionField As String
        
        Private userTag1Field As String
        
        Private userTag2Field As String
        
        ''' <summary>
        ''' The &lt;PayTypeCode&gt; element name comes from this property name, so renaming it
        ''' changes the wire format.
        ''' </summary>
        Public Property PayTypeCode() As String
            Get
                Return Me.payTypeCodeField
            End Get
            Set
                Me.payTypeCodeField = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property UserTag1() As String
            Get
                Return Me.userTag1Field
            End Get
            Set
                Me.userTag1Field = value
            End Set
        End Property
        
        Public Property UserTag2() As String
            Get
                Return Me.userTag2Field
            End Get
            Set
                Me.userTag2Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class ZReadPayments
        
        ''' <summary>
        ''' With no item attribute, each entry is written as a &lt;ZReadPayment&gt; element inside a
        ''' &lt;Payments&gt; wrapper; the same Nothing versus empty-array rule applies as for
        ''' ZReadSales.
        ''' </summary>
        Private paymentsField() As ZReadPayment
        
        Public Property Payments() As ZReadPayment()
            Get
                Return Me.paymentsField
            End Get
            Set
                Me.paymentsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class BillingAddressReference
        
        ''' <summary>
        ''' Enum field. The serializer writes it by member name, so an incoming name that matches no
        ''' member of FolioType makes deserialization fail instead of yielding a default.
        ''' </summary>
        Private folioTypeField As FolioType
        
        ''' <summary>
        ''' The three Integer ids default to 0 and are always written, so 0 cannot signal "not set"
        ''' on the wire unless both sides agree that it does.
        ''' </summary>
        Private folioIdField As Integer
        
        Private folioSplitIdField As Integer
        
        Private billingAddressIdField As Integer
        
        ''' <summary>
        ''' ParentRef and ParentRefType are stored independently; nothing here checks that the
        ''' reference string fits the type chosen.
        ''' </summary>
        Private parentRefField As String
        
        Private parentRefTypeField As ParentRefType
        
        ''' <summary>
        ''' The property shares its name with its enum type, and its element is written as
        ''' &lt;FolioType&gt;.
        ''' </summary>
        Public Property FolioType() As FolioType
            Get
                Return Me.folioTypeField
            End Get
            Set
                Me.folioTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set and get directly with no validation; negative ids are stored as given.
        ''' </summary>
        Public Property FolioId() As Integer
            Get
                Return Me.folioIdField
            End Get
            Set
                Me.folioIdField = value
            End Set
        End Property
        
        Public Property FolioSplitId() As Integer
            Get
                Return Me.folioSplitIdField
            End Get
            Set
                Me.folioSplitIdField = value
            End Set
        End Property
        
        Public Property BillingAddressId() As Integer
            Get
                Return Me.billingAddressIdField
            End Get
            Set
                Me.billingAddressIdField = value
            End Set
        End Property
        
        Public Property ParentRef() As String
            Get
                Return Me.parentRefField
            End Get
            Set
                Me.parentRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like FolioType, the value is written by enum member name, and unknown names fail on
        ''' reading.
        ''' </summary>
        Public Property ParentRefType() As ParentRefType
            Get
                Return Me.parentRefTypeField
            End Get
            Set
                Me.parentRefTypeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsbkg_RoomFolioItemsAndBalance_Item
        
        ''' <summary>
        ''' Integer, so it holds at most 2,147,483,647, while iSourceTransID is a Long; copying a
        ''' source transaction id above that limit into this field would overflow.
        ''' </summary>
        Private iTransIDField As Integer
        
        Private strSourceSiteIDField As String
        
        ''' <summary>
        ''' The timestamp and the for-date are separate values. Nothing ties one to the other, and
        ''' both default to Date.MinValue when never set.
        ''' </summary>
        Private dtTimestampField As Date
        
        Private dtForDateField As Date
        
        ''' <summary>
        ''' Carried as a plain Integer and always written, so 0 is sent when it is never set.
        ''' </summary>
        Private iForStayResourceBlockField As Integer
        
        Private strSystemAreaField As String
        
        Private strOperatorCodeField As String
        
        Private strAnalCodeField As String
        
        Private strBookRefField As String
        
        Private strProfileRefField As String
        
        Private iRoomPickIDField As Integer
        
        ''' <summary>
        ''' Nothing here ties iFolioID or iFolioSplitID to the FolioId and FolioSplitId of a
        ''' BillingAddressReference; any match has to be made by comparing the integers.
        ''' </summary>
        Private iFolioIDField As Integer
        
        ''' <summary>
        ''' Long widens the range to about 9.2 × 10^18. The serializer writes it as xs:long, so a
        ''' peer expecting a 32-bit value could not read large ids.
        ''' </summary>
        Private iSourceTransIDField As Long
        
        Private iFolioSplitIDField As Integer
        
        Private strRoomIDField As String
        
        Private strCompanyRefField As String
        
        Private strInvoiceIDField As String
        
        Private strDescriptionField As String
        
        Private strPaymentCodeField As String
        
        ''' <summary>
        ''' Integer id stored as given; no currency conversion is done in this class.
        ''' </summary>
        Private iCurrencyConvIDField As Integer
        
        Private strTaxRuleField As String
        
        ''' <summary>
        ''' The per-unit, quantity and total fields are all independent. Setting cNettPerUnit to 10
        ''' and dQuantity to 2 leaves cNettTotal at whatever was last assigned, not 20; no total is
        ''' ever worked out here.
        ''' </summary>
        Private cNettPerUnitField As Decimal
        
        Private cGrossPerUnitField As Decimal
        
        ''' <summary>
        ''' Quantity is a Double while the money fields are Decimal. Multiplying needs a conversion,
        ''' and CDec of a Double rounds to 15 significant digits, so a quantity of 0.1 converts to
        ''' exactly 0.1.
        ''' </summary>
        Private dQuantityField As Double
        
        ''' <summary>
        ''' The nett, tax and gross totals are not checked against each other; a gross of 12 with a
        ''' nett of 10 and tax of 1 is stored without complaint.
        ''' </summary>
        Private cNettTotalField As Decimal
        
        Private cTaxTotalField As Decimal
        
        Private cGrossTotalField As Decimal
        
        Private strPackageCodeField As String
        
        Private iPackageTagField As Integer
        
        ''' <summary>
        ''' iParam1 and strParam2 are passed through with no interpretation in this class.
        ''' </summary>
        Private iParam1Field As Integer
        
        Private strParam2Field As String
        
        ''' <summary>
        ''' iEntryType, iItemType and iStatus are plain Integers, not enums, so any code round-trips
        ''' unchanged, including ones no named value here covers.
        ''' </summary>
        Private iEntryTypeField As Integer
        
        Private iItemTypeField As Integer
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Every property in this class is written as an element named after the property, prefix
        ''' included, such as &lt;iTransID&gt;.
        ''' </summary>
        Public Property iTransID() As Integer
            Get
                Return Me.iTransIDField
            End Get
            Set
                Me.iTransIDField = value
            End Set
        End Property
        
        Public Property strSourceSiteID() As String
            Get
                Return Me.strSourceSiteIDField
            End Get
            Set
                Me.strSourceSiteIDField = value
            End Set
        End Property
        
        Public Property dtTimestamp() As Date
            Get
                Return Me.dtTimestampField
            End Get
            Set
                Me.dtTimestampField = value
            End Set
        End Property
        
        Public Property dtForDate() As Date
            Get
                Return Me.dtForDateField
            End Get
            Set
                Me.dtForDateField = value
            End Set
        End Property
        
        Public Property iForStayResourceBlock() As Integer
            Get
                Return Me.iForStayResourceBlockField
            End Get
            Set
                Me.iForStayResourceBlockField = value
            End Set
        End Property
        
        Public Property strSystemArea() As String
            Get
                Return Me.strSystemAreaField
            End Get
            Set
                Me.strSystemAreaField = value
            End Set
        End Property
        
        Public Property strOperatorCode() As String
            Get
                Return Me.strOperatorCodeField
            End Get
            Set
                Me.strOperatorCodeField = value
            End Set
        End Property
        
        Public Property strAnalCode() As String
            Get
                Return Me.strAnalCodeField
            End Get
            Set
                Me.strAnalCodeField = value
            End Set
        End Property
        
        Public Property strBookRef() As String
            Get
                Return Me.strBookRefField
            End Get
            Set
                Me.strBookRefField = value
            End Set
        End Property
        
        Public Property strProfileRef() As String
            Get
                Return Me.strProfileRefField
            End Get
            Set
                Me.strProfileRefField = value
            End Set
        End Property
        
        Public Property iRoomPickID() As Integer
            Get
                Return Me.iRoomPickIDField
            End Get
            Set
                Me.iRoomPickIDField = value
            End Set
        End Property
        
        Public Property iFolioID() As Integer
            Get
                Return Me.iFolioIDField
            End Get
            Set
                Me.iFolioIDField = value
            End Set
        End Property
        
        Public Property iSourceTransID() As Long
            Get
                Return Me.iSourceTransIDField
            End Get
            Set
                Me.iSourceTransIDField = value
            End Set
        End Property
        
        Public Property iFolioSplitID() As Integer
            Get
                Return Me.iFolioSplitIDField
            End Get
            Set
                Me.iFolioSplitIDField = value
            End Set
        End Property
        
        Public Property strRoomID() As String
            Get
                Return Me.strRoomIDField
            End Get
            Set
                Me.strRoomIDField = value
            End Set
        End Property
        
        Public Property strCompanyRef() As String
            Get
                Return Me.strCompanyRefField
            End Get
            Set
                Me.strCompanyRefField = value
            End Set
        End Property
        
        Public Property strInvoiceID() As String
            Get
                Return Me.strInvoiceIDField
            End Get
            Set
                Me.strInvoiceIDField = value
            End Set
        End Property
        
        Public Property strDescription() As String
            Get
                Return Me.strDescriptionField
            End Get
            Set
                Me.strDescriptionField = value
            End Set
        End Property
        
        Public Property strPaymentCode() As String
            Get
                Return Me.strPaymentCodeField
            End Get
            Set
                Me.strPaymentCodeField = value
            End Set
        End Property
        
        Public Property iCurrencyConvID() As Integer
            Get
                Return Me.iCurrencyConvIDField
            End Get
            Set
                Me.iCurrencyConvIDField = value
            End Set
        End Property
        
        Public Property strTaxRule() As String
            Get
                Return Me.strTaxRuleField
            End Get
            Set
                Me.strTaxRuleField = value
            End Set
        End Property
        
        Public Property cNettPerUnit() As Decimal
            Get
                Return Me.cNettPerUnitField
            End Get
            Set
                Me.cNettPerUnitField = value
            End Set
        End Property
        
        Public Property cGrossPerUnit() As Decimal
            Get
                Return Me.cGrossPerUnitField
            End Get
            Set
                Me.cGrossPerUnitField = value
            End Set
        End Property
        
        Public Property dQuantity() As Double
            Get
                Return Me.dQuantityField
            End Get
            Set
                Me.dQuantityField = value
            End Set
        End Property
        
        Public Property cNettTotal() As Decimal
            Get
                Return Me.cNettTotalField
            End Get
            Set
                Me.cNettTotalField = value
            End Set
        End Property
        
        Public Property cTaxTotal() As Decimal
            Get
                Return Me.cTaxTotalField
            End Get
            Set
                Me.cTaxTotalField = value
            End Set
        End Property
        
        Public Property cGrossTotal() As Decimal
            Get
                Return Me.cGrossTotalField
            End Get
            Set
                Me.cGrossTotalField = value
            End Set
        End Property
        
        Public Property strPackageCode() As String
            Get
                Return Me.strPackageCodeField
            End Get
            Set
                Me.strPackageCodeField = value
            End Set
        End Property
        
        Public Property iPackageTag() As Integer
            Get
                Return Me.iPackageTagField
            End Get
            Set
                Me.iPackageTagField = value
            End Set
        End Property
        
        Public Property iParam1() As Integer
            Get
                Return Me.iParam1Field
            End Get
            Set
                Me.iParam1Field = value
            End Set
        End Property
        
        Public Property strParam2() As String
            Get
                Return Me.strParam2Field
            End Get
            Set
                Me.strParam2Field = value
            End Set
        End Property
        
        Public Property iEntryType() As Integer
            Get
                Return Me.iEntryTypeField
            End Get
            Set
                Me.iEntryTypeField = value
            End Set
        End Property
        
        Public Property iItemType() As Integer
            Get
                Return Me.iItemTypeField
            End Get
            Set
                Me.iItemTypeField = value
            End Set
        End Property
        
        Public Property iStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsbkg_RoomFolioItemsAndBalance
        
        ''' <summary>
        ''' Each entry is written as a &lt;cpmsbkg_RoomFolioItemsAndBalance_Item&gt; element inside
        ''' an &lt;Items&gt; wrapper, because no item name is set on the property.
        ''' </summary>
        Private itemsField() As cpmsbkg_RoomFolioItemsAndBalance_Item
        
        ''' <summary>
        ''' Balance is stored on its own and never derived from Items. Items with gross totals of 40
        ''' and 60 next to a Balance set to 0 stay exactly as given, and nothing recomputes them.
        ''' </summary>
        Private balanceField As Decimal
        
        ''' <summary>
        ''' A separate array from Items; entries are not linked to particular folio items by this
        ''' class.
        ''' </summary>
        Private billingAddressReferencesField() As BillingAddressReference
        
        Public Property Items() As cpmsbkg_RoomFolioItemsAndBalance_Item()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exact Decimal, default 0, always written; a folio with no balance set reads back as 0.
        ''' </summary>
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        Public Property BillingAddressReferences() As BillingAddressReference()
            Get
                Return Me.billingAddressReferencesField
            End Get
            Set
                Me.billingAddressReferencesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsdev_HeartBeat
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_PayTypeList_PayTypeItem
        
        ''' <summary>
        ''' PayCode is the only identifying string in this item, but the list class does not enforce
        ''' uniqueness, so duplicate codes round-trip as given.
        ''' </summary>
        Private payCodeField As String
        
        Private descriptionField As String
        
        Private ledgerCodeField As String
        
        ''' <summary>
        ''' Card type is held as a string, not an enum, so values outside any fixed set are kept
        ''' unchanged.
        ''' </summary>
        Private creditCardTypeField As String
        
        Public Property PayCode() As String
            Get
                Return Me.payCodeField
            End Get
            Set
                Me.payCodeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property LedgerCode() As String
            Get
                Return Me.ledgerCodeField
            End Get
            Set
                Me.ledgerCodeField = value
            End Set
        End Property
        
        Public Property CreditCardType() As String
            Get
                Return Me.creditCardTypeField
            End Get
            Set
                Me.creditCardTypeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_PayTypeList
        
        ''' <summary>
        ''' Entries are written as &lt;cpmscfg_PayTypeList_PayTypeItem&gt; elements inside a
        ''' &lt;PayCodes&gt; wrapper; order is kept as in the array.
        ''' </summary>
        Private payCodesField() As cpmscfg_PayTypeList_PayTypeItem
        
        Public Property PayCodes() As cpmscfg_PayTypeList_PayTypeItem()
            Get
                Return Me.payCodesField
            End Get
            Set
                Me.payCodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_AnalList_AnalItem
        
        ''' <summary>
        ''' The code string that ZReadSale.AnalysisCode and the folio item's strAnalCode hold as
        ''' free text; nothing here links those fields to this list.
        ''' </summary>
        Private analCodeField As String
        
        Private descriptionField As String
        
        Private groupCodeField As String
        
        ''' <summary>
        ''' The tax rule is a string, like strTaxRule on folio items; no rule is evaluated in this
        ''' class.
        ''' </summary>
        Private taxRuleField As String
        
        ''' <summary>
        ''' Enum written by member name. If enm_AnalCodeRestrictions carries FlagsAttribute, the
        ''' serializer writes combined values as space-separated member names.
        ''' </summary>
        Private usageField As enm_AnalCodeRestrictions
        
        Public Property AnalCode() As String
            Get
                Return Me.analCodeField
            End Get
            Set
                Me.analCodeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property GroupCode() As String
            Get
                Return Me.groupCodeField
            End Get
            Set
                Me.groupCodeField = value
            End Set
        End Property
        
        Public Property TaxRule() As String
            Get
                Return Me.taxRuleField
            End Get
            Set
                Me.taxRuleField = value
            End Set
        End Property
        
        Public Property Usage() As enm_AnalCodeRestrictions
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_AnalList
        
        ''' <summary>
        ''' Entries are written as &lt;cpmscfg_AnalList_AnalItem&gt; elements inside an
        ''' &lt;AnalCodes&gt; wrapper; Nothing and empty arrays are distinguished as in the other
        ''' list classes.
        ''' </summary>
        Private analCodesField() As cpmscfg_AnalList_AnalItem
        
        Public Property AnalCodes() As cpmscfg_AnalList_AnalItem()
            Get
                Return Me.analCodesField
            End Get
            Set
                Me.analCodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_HKCodes_HKItem
        
        ''' <summary>
        ''' Integer status id, always written and 0 when unset; no lookup against other data happens
        ''' here.
        ''' </summary>
        Private iRoomStatusIDField As Integer
        
        ''' <summary>
        ''' Generic Integer parameter passed through with no interpretation.
        ''' </summary>
        Private iParameter1Field As Integer
        
        Private strDescriptionField As String
        
        ''' <summary>
        ''' Display code and description are independent strings; either may be Nothing, in which
        ''' case its element is left out.
        ''' </summary>
        Private strDisplayCodeField As String
        
        Public Property iRoomStatusID() As Integer
            Get
                Return Me.iRoomStatusIDField
            End Get
            Set
                Me.iRoomStatusIDField = value
            End Set
        End Property
        
        Public Property iParameter1() As Integer
            Get
                Return Me.iParameter1Field
            End Get
            Set
                Me.iParameter1Field = value
            End Set
        End Property
        
        Public Property strDescription() As String
            Get
                Return Me.strDescriptionField
            End Get
            Set
                Me.strDescriptionField = value
            End Set
        End Property
        
        Public Property strDisplayCode() As String
            Get
                Return Me.strDisplayCodeField
            End Get
            Set
                Me.strDisplayCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmscfg_HouseKeepingCodes
        
        ''' <summary>
        ''' The property name and the item class name differ, so the wrapper is
        ''' &lt;HouseKeepingCodes&gt; and each entry is a &lt;cpmscfg_HKCodes_HKItem&gt; element.
        ''' </summary>
        Private houseKeepingCodesField() As cpmscfg_HKCodes_HKItem
        
        Public Property HouseKeepingCodes() As cpmscfg_HKCodes_HKItem()
            Get
                Return Me.houseKeepingCodesField
            End Get
            Set
                Me.houseKeepingCodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetPeriodListItem
        
        ''' <summary>
        ''' Key string carried as given; the class does not build or check it from the other fields.
        ''' </summary>
        Private strKeyField As String
        
        ''' <summary>
        ''' Long rather than Integer, as is iPeriodID, so values above 2,147,483,647 are held
        ''' without overflow.
        ''' </summary>
        Private iPeriodTypeIDField As Long
        
        Private strPeriodDescriptionField As String
        
        ''' <summary>
        ''' Enum written by member name; an unmatched name in incoming XML fails deserialization.
        ''' </summary>
        Private iPeriodTypeField As enm_PeriodTypes
        
        Private iPeriodIDField As Long
        
        ''' <summary>
        ''' Open and close dates are independent: a close date earlier than the open date is stored
        ''' as given, and an unset close date reads as Date.MinValue rather than Nothing.
        ''' </summary>
        Private dtOpenPeriodField As Date
        
        Private dtClosePeriodField As Date
        
        ''' <summary>
        ''' Enum status. If enm_PeriodStatusFlags carries FlagsAttribute, combined values go out as
        ''' space-separated member names; otherwise only single member values can be written.
        ''' </summary>
        Private iStatusField As enm_PeriodStatusFlags
        
        Private strOperatorCodeField As String
        
        Public Property strKey() As String
            Get
                Return Me.strKeyField
            End Get
            Set
                Me.strKeyField = value
            End Set
        End Property
        
        Public Property iPeriodTypeID() As Long
            Get
                Return Me.iPeriodTypeIDField
            End Get
            Set
                Me.iPeriodTypeIDField = value
            End Set
        End Property
        
        Public Property strPeriodDescription() As String
            Get
                Return Me.strPeriodDescriptionField
            End Get
            Set
                Me.strPeriodDescriptionField = value
            End Set
        End Property
        
        Public Property iPeriodType() As enm_PeriodTypes
            Get
                Return Me.iPeriodTypeField
            End Get
            Set
                Me.iPeriodTypeField = value
            End Set
        End Property
        
        Public Property iPeriodID() As Long
            Get
                Return Me.iPeriodIDField
            End Get
            Set
                Me.iPeriodIDField = value
            End Set
        End Property
        
        Public Property dtOpenPeriod() As Date
            Get
                Return Me.dtOpenPeriodField
            End Get
            Set
                Me.dtOpenPeriodField = value
            End Set
        End Property
        
        Public Property dtClosePeriod() As Date
            Get
                Return Me.dtClosePeriodField
            End Get
            Set
                Me.dtClosePeriodField = value
            End Set
        End Property
        
        Public Property iStatus() As enm_PeriodStatusFlags
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        Public Property strOperatorCode() As String
            Get
                Return Me.strOperatorCodeField
            End Get
            Set
                Me.strOperatorCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetPeriodList
        
        ''' <summary>
        ''' Entries are written as &lt;cpmsint_GetPeriodListItem&gt; elements inside a
        ''' &lt;Periods&gt; wrapper, in array order.
        ''' </summary>
        Private periodsField() As cpmsint_GetPeriodListItem
        
        Public Property Periods() As cpmsint_GetPeriodListItem()
            Get
                Return Me.periodsField
            End Get
            Set
                Me.periodsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetFinancialReport
        
        ''' <summary>
        ''' The whole report travels as one string. Any structure inside it is neither parsed nor
        ''' checked here, and markup characters in it are escaped on output.
        ''' </summary>
        Private dataField As String
        
        Public Property Data() As String
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetRoomBalances_RoomBalanceItem
        
        ''' <summary>
        ''' Exact Decimal balance per room, always written; nothing here sums the balances of the
        ''' list.
        ''' </summary>
        Private balanceField As Decimal
        
        Private packageField As String
        
        Private bookRefField As String
        
        ''' <summary>
        ''' BookRef and BookRefRoomRef are two separate strings; the class does not build one from
        ''' the other.
        ''' </summary>
        Private bookRefRoomRefField As String
        
        ''' <summary>
        ''' Arrival and departure are not checked for order, and either defaults to Date.MinValue
        ''' when unset.
        ''' </summary>
        Private arrivalField As Date
        
        Private departureField As Date
        
        Private surnameField As String
        
        Private roomIDField As String
        
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        Public Property Package() As String
            Get
                Return Me.packageField
            End Get
            Set
                Me.packageField = value
            End Set
        End Property
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set
                Me.bookRefRoomRefField = value
            End Set
        End Property
        
        Public Property Arrival() As Date
            Get
                Return Me.arrivalField
            End Get
            Set
                Me.arrivalField = value
            End Set
        End Property
        
        Public Property Departure() As Date
            Get
                Return Me.departureField
            End Get
            Set
                Me.departureField = value
            End Set
        End Property
        
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetRoomBalances
        
        ''' <summary>
        ''' Entries are written as &lt;cpmsint_GetRoomBalances_RoomBalanceItem&gt; elements inside a
        ''' &lt;RoomBalances&gt; wrapper.
        ''' </summary>
        Private roomBalancesField() As cpmsint_GetRoomBalances_RoomBalanceItem
        
        Public Property RoomBalances() As cpmsint_GetRoomBalances_RoomBalanceItem()
            Get
                Return Me.roomBalancesField
            End Get
            Set
                Me.roomBalancesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetResidents_ResidentItem
        
        ''' <summary>
        ''' Deposit paid and due are stored separately; no outstanding amount is worked out. With
        ''' 100 due and 40 paid, a caller must subtract to get 60.
        ''' </summary>
        Private depositPaidField As Decimal
        
        Private depositDueField As Decimal
        
        ''' <summary>
        ''' The guest counts are Integers with no lower bound, so negative values are stored and
        ''' serialized as given.
        ''' </summary>
        Private infantsField As Integer
        
        Private childrenField As Integer
        
        Private adultsField As Integer
        
        Private roomTypeField As String
        
        Private packageField As String
        
        Private companyField As String
        
        Private notesField As String
        
        Private bookRefField As String
        
        Private bookRefRoomRefField As String
        
        ''' <summary>
        ''' ETA is a separate Date from Arrival, with no rule linking the two.
        ''' </summary>
        Private eTAField As Date
        
        Private arrivalField As Date
        
        Private departureField As Date
        
        Private salutationField As String
        
        Private surnameField As String
        
        Private forenameField As String
        
        Private roomIDField As String
        
        ''' <summary>
        ''' Held as a string, not a Boolean, so any text value round-trips unchanged.
        ''' </summary>
        Private movieAccessField As String
        
        ''' <summary>
        ''' The serializer writes every public read/write property, so private, public, custom and
        ''' external notes all appear in the same message; nothing in this class leaves any of them
        ''' out.
        ''' </summary>
        Private privateNotesField As String
        
        Private publicNotesField As String
        
        Private customNotes1Field As String
        
        Private customNotes2Field As String
        
        Private customNotes3Field As String
        
        Private externalNotesField As String
        
        ''' <summary>
        ''' Boolean, default False and always written as "true" or "false"; an unset flag cannot be
        ''' told apart from an explicit False.
        ''' </summary>
        Private masterField As Boolean
        
        ''' <summary>
        ''' Property order in this class is the order the serializer normally writes elements in, so
        ''' reordering properties can change the sequence a reader sees.
        ''' </summary>
        Public Property DepositPaid() As Decimal
            Get
                Return Me.depositPaidField
            End Get
            Set
                Me.depositPaidField = value
            End Set
        End Property
        
        Public Property DepositDue() As Decimal
            Get
                Return Me.depositDueField
            End Get
            Set
                Me.depositDueField = value
            End Set
        End Property
        
        Public Property Infants() As Integer
            Get
                Return Me.infantsField
            End Get
            Set
                Me.infantsField = value
            End Set
        End Property
        
        Public Property Children() As Integer
            Get
                Return Me.childrenField
            End Get
            Set
                Me.childrenField = value
            End Set
        End Property
        
        Public Property Adults() As Integer
            Get
                Return Me.adultsField
            End Get
            Set
                Me.adultsField = value
            End Set
        End Property
        
        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set
                Me.roomTypeField = value
            End Set
        End Property
        
        Public Property Package() As String
            Get
                Return Me.packageField
            End Get
            Set
                Me.packageField = value
            End Set
        End Property
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        Public Property BookRef() As String
            Get
                Return Me.bookRefField
            End Get
            Set
                Me.bookRefField = value
            End Set
        End Property
        
        Public Property BookRefRoomRef() As String
            Get
                Return Me.bookRefRoomRefField
            End Get
            Set
                Me.bookRefRoomRefField = value
            End Set
        End Property
        
        Public Property ETA() As Date
            Get
                Return Me.eTAField
            End Get
            Set
                Me.eTAField = value
            End Set
        End Property
        
        Public Property Arrival() As Date
            Get
                Return Me.arrivalField
            End Get
            Set
                Me.arrivalField = value
            End Set
        End Property
        
        Public Property Departure() As Date
            Get
                Return Me.departureField
            End Get
            Set
                Me.departureField = value
            End Set
        End Property
        
        Public Property Salutation() As String
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property
        
        Public Property Surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        Public Property Forename() As String
            Get
                Return Me.forenameField
            End Get
            Set
                Me.forenameField = value
            End Set
        End Property
        
        Public Property RoomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        Public Property MovieAccess() As String
            Get
                Return Me.movieAccessField
            End Get
            Set
                Me.movieAccessField = value
            End Set
        End Property
        
        Public Property PrivateNotes() As String
            Get
                Return Me.privateNotesField
            End Get
            Set
                Me.privateNotesField = value
            End Set
        End Property
        
        Public Property PublicNotes() As String
            Get
                Return Me.publicNotesField
            End Get
            Set
                Me.publicNotesField = value
            End Set
        End Property
        
        Public Property CustomNotes1() As String
            Get
                Return Me.customNotes1Field
            End Get
            Set
                Me.customNotes1Field = value
            End Set
        End Property
        
        Public Property CustomNotes2() As String
            Get
                Return Me.customNotes2Field
            End Get
            Set
                Me.customNotes2Field = value
            End Set
        End Property
        
        Public Property CustomNotes3() As String
            Get
                Return Me.customNotes3Field
            End Get
            Set
                Me.customNotes3Field = value
            End Set
        End Property
        
        Public Property ExternalNotes() As String
            Get
                Return Me.externalNotesField
            End Get
            Set
                Me.externalNotesField = value
            End Set
        End Property
        
        Public Property Master() As Boolean
            Get
                Return Me.masterField
            End Get
            Set
                Me.masterField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/RLXSOAP19/RLXSOAP19")>  _
    Partial Public Class cpmsint_GetResidents
        
        ''' <summary>
        ''' Entries are written as &lt;cpmsint_GetResidents_ResidentItem&gt; elements inside a
        ''' &lt;Residents&gt; wrapper; an absent wrapper leaves this Nothing.
        ''' </summary>
        Private residentsField() As cpmsint_GetResidents_ResidentItem
        
        ''' <summary>
        ''' Returns the stored array by reference; callers that edit entries change the data this
        ''' object serializes next.
        ''' </summary>
        Public Property Residents() As cpmsint_GetResidents_ResidentItem()
            Get
                Return Me.residentsField
            End Get
            Set
                Me.residentsField = value
            End Set
        End Property
    End Class
    
End Namespace
