' Defines plain data classes for XML web service messages: record lists wrapped in result objects
' with a status code and text, location settings, Plu stock breakdowns, pre-sales booking headers
' and details, and sales validation rows. Each class only keeps values in private fields behind
' public read/write properties, which XmlSerializer reads and writes by name within one XML
' namespace. Result classes nest record classes through arrays or single references. For example,
' cGetClerkRecordsResult holds cClerkRec items, and each of those holds cJobRatesRec items. No
' member validates or derives a value, and nothing here links a status code to whether the
' accompanying arrays or headers are filled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cGetEmployeeRecordsResult
        
        ''' <summary>
        ''' This is the free text that travels with the status. The stock, booking and validation
        ''' results name their text m_szError, while the employee, clerk and location results call
        ''' it m_szMessage, so shared handling code cannot read both through one member name. A
        ''' missing element leaves the field Nothing rather than an empty string.
        ''' </summary>
        Private m_szMessageField As String
        
        ''' <summary>
        ''' Holds the call status, typed by the eNumErrorStatus enumeration, which is declared
        ''' outside this file. XmlSerializer writes an enum by member name and throws on
        ''' deserialization if the incoming text matches no member, so adding a member on one side
        ''' only can stop the whole result from being read. When the element is absent, the field
        ''' keeps the enum value 0.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' The setter stores the caller's array reference and the getter hands back that same
        ''' reference, so editing elements after assignment changes what will be serialized. An
        ''' absent element leaves Nothing, while an empty element yields a zero-length array, so
        ''' loops should test for Nothing before reading Length.
        ''' </summary>
        Private m_arrRecsField() As cEmployeeRec
        
        ''' <summary>
        ''' XmlSerializer maps each public read/write property to an XML element of the same name.
        ''' Renaming a property changes the element name it writes and expects, so the other side
        ''' would no longer match. Names must therefore stay as they are, even where they carry an
        ''' m_ prefix.
        ''' </summary>
        Public Property m_szMessage() As String
            Get
                ' Accessors only read or write their backing field. The class-level
                ' DebuggerStepThrough attribute makes the debugger step over them, so stepping
                ' into a property access returns straight to the calling code.
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element type cEmployeeRec is declared outside this file. Assigning Nothing is
        ''' allowed, and the serializer then omits the element instead of writing an empty one.
        ''' </summary>
        Public Property m_arrRecs() As cEmployeeRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cJobRatesRec
        
        ''' <summary>
        ''' Pairs one Long code with one Double rate. In this file these pairs are held by
        ''' cClerkRec.m_arrJobCodesRates, and no member checks that codes in one array are distinct,
        ''' so duplicates pass through unchanged. Both fields read 0 when their elements are
        ''' missing, which cannot be told apart from an explicit zero.
        ''' </summary>
        Private m_lCodeField As Long
        
        Private m_dRateField As Double
        
        ''' <summary>
        ''' Long in Visual Basic is a 64-bit integer, serialized as xs:long. With Option Strict Off
        ''' at the top, assigning a Double such as 12.5 compiles and rounds to 12 with banker's
        ''' rounding. A String such as "12" is converted at run time, while "abc" throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property m_lCode() As Long
            Get
                Return Me.m_lCodeField
            End Get
            Set
                Me.m_lCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double is binary floating point: storing 0.1 and adding 0.2 gives 0.30000000000000004,
        ''' so comparing rates for exact equality can fail. The validation totals further down use
        ''' Decimal instead, which keeps such values exact.
        ''' </summary>
        Public Property m_dRate() As Double
            Get
                Return Me.m_dRateField
            End Get
            Set
                Me.m_dRateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cClerkRec
        
        ''' <summary>
        ''' Holds a clerk record with a location code, a numeric ID, a description, an employee ID
        ''' and job code rate pairs. It travels inside cGetClerkRecordsResult.m_arrRecs.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_lClerkIDField As Long
        
        Private m_szDescriptionField As String
        
        Private m_szEmployeeIDField As String
        
        ''' <summary>
        ''' The array is shared by reference with whoever set it. Elements may themselves be Nothing
        ''' if the array was built that way, since nothing here checks its contents.
        ''' </summary>
        Private m_arrJobCodesRatesField() As cJobRatesRec
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ID is kept as Long while m_szEmployeeID is a String. Under Option Strict Off,
        ''' comparing the two compiles and converts the string to a number at run time, which throws
        ''' InvalidCastException if it is not numeric, for example "A12".
        ''' </summary>
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_szEmployeeID() As String
            Get
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
            End Set
        End Property
        
        Public Property m_arrJobCodesRates() As cJobRatesRec()
            Get
                Return Me.m_arrJobCodesRatesField
            End Get
            Set
                Me.m_arrJobCodesRatesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cGetClerkRecordsResult
        
        ''' <summary>
        ''' Has the same status, text and records shape as the employee result, with cClerkRec as
        ''' the record type. The result classes share no base type or interface here, so code that
        ''' handles several result kinds repeats its checks per class. An interface could be added
        ''' through a separate partial declaration without touching this file.
        ''' </summary>
        Private m_szMessageField As String
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_arrRecsField() As cClerkRec
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property replaces the whole list, and there is no add method. To add one
        ''' clerk, build a larger array, for example with ReDim Preserve on a local copy, and assign
        ''' it back.
        ''' </summary>
        Public Property m_arrRecs() As cClerkRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cGetLocationRecordsResult
        
        ''' <summary>
        ''' Follows the same three-part result shape. Its record class cLocationRec, below, is the
        ''' widest type in this file and uses PascalCase property names, so location elements follow
        ''' a different naming style from the m_-prefixed elements used elsewhere.
        ''' </summary>
        Private m_szMessageField As String
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_arrRecsField() As cLocationRec
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cLocationRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cLocationRec
        
        ''' <summary>
        ''' Holds the settings for one location, with one private field per property. The
        ''' Serializable attribute lets runtime serializers work from these private field names,
        ''' while XmlSerializer works from the public property names. Renaming either side can
        ''' therefore break a different kind of stored or transmitted data.
        ''' </summary>
        Private locationField As String
        
        Private allowedField As Boolean
        
        Private descriptionField As String
        
        Private locationTypeField As String
        
        ''' <summary>
        ''' LocationGroup, the report numbers and the charge rules are Long, so an absent element
        ''' reads back as 0. If 0 is also a real group or rule number, callers cannot tell a missing
        ''' value from a real zero.
        ''' </summary>
        Private locationGroupField As Long
        
        Private tillTypeField As String
        
        Private fullNameField As String
        
        Private addressField As String
        
        Private postcodeField As String
        
        Private contactField As String
        
        Private telephoneField As String
        
        Private faxField As String
        
        Private siteReferenceField As String
        
        Private excludeFromHomeLocationField As Boolean
        
        Private remoteSalesURLField As String
        
        Private mergeToLocationField As String
        
        ''' <summary>
        ''' CostPercent and the two service charge percentages are plain Doubles. Nothing here fixes
        ''' whether 10 percent is held as 10 or as 0.1, so the convention must be confirmed from the
        ''' code that fills or reads these values before adding any arithmetic.
        ''' </summary>
        Private costPercentField As Double
        
        Private isPremiumField As Boolean
        
        Private purchaseOrderReportNumField As Long
        
        Private deliveryReportNumField As Long
        
        Private returnReportNumField As Long
        
        Private wastageReportNumField As Long
        
        Private transfersInReportNumField As Long
        
        Private transfersOutReportNumField As Long
        
        Private customerOrderReportNumField As Long
        
        Private pelviVioLocationField As String
        
        Private areaField As String
        
        Private wRBDLayoutNumField As Long
        
        Private screenResField As Long
        
        Private updateVersionField As String
        
        Private updateHourField As Long
        
        ''' <summary>
        ''' Date fields cannot hold a null, so an absent UpdateDate or LastBAACheck stays at
        ''' Date.MinValue. That is also what Nothing converts to for a Date in Visual Basic, so "=
        ''' Nothing" tests for the default value. XmlSerializer writes Dates as xs:dateTime, and the
        ''' Kind of the stored value affects the time zone offset written.
        ''' </summary>
        Private updateDateField As Date
        
        Private payCodeField As String
        
        ''' <summary>
        ''' Longitude and Latitude are Doubles with no range check, so values outside -180 to 180 or
        ''' -90 to 90 are stored and sent as given. A missing pair reads as 0, 0, which is a real
        ''' coordinate rather than an empty position.
        ''' </summary>
        Private longitudeField As Double
        
        Private latitudeField As Double
        
        Private bAASiteCodeField As String
        
        Private lastBAACheckField As Date
        
        Private shopPicField As String
        
        Private customerWebOrderReportNumField As Long
        
        Private reportingAreaField As Long
        
        Private voucherCodeField As String
        
        Private exportRefField As String
        
        Private webOrderingPriceLevelField As Long
        
        Private deliveryMilesField As Double
        
        Private allowWebOrderDeliveryField As Boolean
        
        Private deliveryChargeRuleField As Long
        
        Private deliveryMinSpendField As Double
        
        Private deliveryChargeThresholdField As Double
        
        Private deliveryChargeAmountField As Double
        
        Private deliveryNotAllowedUnderField As Double
        
        Private allowWebOrderCollectionField As Boolean
        
        Private collectChargeRuleField As Long
        
        Private collectMinSpendField As Double
        
        Private collectChargeThresholdField As Double
        
        Private collectChargeAmountField As Double
        
        Private collectNotAllowedUnderField As Double
        
        Private delServChgPercField As Double
        
        Private colServChgPercField As Double
        
        Private maxDeliveriesPerTimeSlotField As Long
        
        Private maxCollectionsPerTimeSlotField As Long
        
        ''' <summary>
        ''' Location is a String code, while LocationGroup and ReportingArea are Long. Other classes
        ''' here also carry a String location: m_szLocation in cClerkRec, cPluStockResult,
        ''' cPreSalesHeader and cValidateSalesResultDet. Nothing in this file links those values to
        ''' this property.
        ''' </summary>
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean elements default to False when absent. Allowed, IsPremium,
        ''' ExcludeFromHomeLocation and the two web order flags therefore read as False for a
        ''' location sent without them, and a consumer cannot tell an omitted flag from an explicit
        ''' False.
        ''' </summary>
        Public Property Allowed() As Boolean
            Get
                Return Me.allowedField
            End Get
            Set
                Me.allowedField = value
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
        
        Public Property LocationType() As String
            Get
                Return Me.locationTypeField
            End Get
            Set
                Me.locationTypeField = value
            End Set
        End Property
        
        Public Property LocationGroup() As Long
            Get
                Return Me.locationGroupField
            End Get
            Set
                Me.locationGroupField = value
            End Set
        End Property
        
        Public Property TillType() As String
            Get
                Return Me.tillTypeField
            End Get
            Set
                Me.tillTypeField = value
            End Set
        End Property
        
        Public Property FullName() As String
            Get
                Return Me.fullNameField
            End Get
            Set
                Me.fullNameField = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property Postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
        
        Public Property Contact() As String
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        Public Property Telephone() As String
            Get
                Return Me.telephoneField
            End Get
            Set
                Me.telephoneField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property SiteReference() As String
            Get
                Return Me.siteReferenceField
            End Get
            Set
                Me.siteReferenceField = value
            End Set
        End Property
        
        Public Property ExcludeFromHomeLocation() As Boolean
            Get
                Return Me.excludeFromHomeLocationField
            End Get
            Set
                Me.excludeFromHomeLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The address is kept as a String and is not parsed as a Uri here, so a malformed value is
        ''' stored and sent unchanged.
        ''' </summary>
        Public Property RemoteSalesURL() As String
            Get
                Return Me.remoteSalesURLField
            End Get
            Set
                Me.remoteSalesURLField = value
            End Set
        End Property
        
        Public Property MergeToLocation() As String
            Get
                Return Me.mergeToLocationField
            End Get
            Set
                Me.mergeToLocationField = value
            End Set
        End Property
        
        Public Property CostPercent() As Double
            Get
                Return Me.costPercentField
            End Get
            Set
                Me.costPercentField = value
            End Set
        End Property
        
        Public Property IsPremium() As Boolean
            Get
                Return Me.isPremiumField
            End Get
            Set
                Me.isPremiumField = value
            End Set
        End Property
        
        Public Property PurchaseOrderReportNum() As Long
            Get
                Return Me.purchaseOrderReportNumField
            End Get
            Set
                Me.purchaseOrderReportNumField = value
            End Set
        End Property
        
        Public Property DeliveryReportNum() As Long
            Get
                Return Me.deliveryReportNumField
            End Get
            Set
                Me.deliveryReportNumField = value
            End Set
        End Property
        
        Public Property ReturnReportNum() As Long
            Get
                Return Me.returnReportNumField
            End Get
            Set
                Me.returnReportNumField = value
            End Set
        End Property
        
        Public Property WastageReportNum() As Long
            Get
                Return Me.wastageReportNumField
            End Get
            Set
                Me.wastageReportNumField = value
            End Set
        End Property
        
        Public Property TransfersInReportNum() As Long
            Get
                Return Me.transfersInReportNumField
            End Get
            Set
                Me.transfersInReportNumField = value
            End Set
        End Property
        
        Public Property TransfersOutReportNum() As Long
            Get
                Return Me.transfersOutReportNumField
            End Get
            Set
                Me.transfersOutReportNumField = value
            End Set
        End Property
        
        Public Property CustomerOrderReportNum() As Long
            Get
                Return Me.customerOrderReportNumField
            End Get
            Set
                Me.customerOrderReportNumField = value
            End Set
        End Property
        
        Public Property PelviVioLocation() As String
            Get
                Return Me.pelviVioLocationField
            End Get
            Set
                Me.pelviVioLocationField = value
            End Set
        End Property
        
        Public Property Area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        Public Property WRBDLayoutNum() As Long
            Get
                Return Me.wRBDLayoutNumField
            End Get
            Set
                Me.wRBDLayoutNumField = value
            End Set
        End Property
        
        Public Property ScreenRes() As Long
            Get
                Return Me.screenResField
            End Get
            Set
                Me.screenResField = value
            End Set
        End Property
        
        Public Property UpdateVersion() As String
            Get
                Return Me.updateVersionField
            End Get
            Set
                Me.updateVersionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpdateHour is a Long kept apart from UpdateDate, so the time part of UpdateDate and this
        ''' hour can disagree. Nothing here limits its range or reconciles the two.
        ''' </summary>
        Public Property UpdateHour() As Long
            Get
                Return Me.updateHourField
            End Get
            Set
                Me.updateHourField = value
            End Set
        End Property
        
        Public Property UpdateDate() As Date
            Get
                Return Me.updateDateField
            End Get
            Set
                Me.updateDateField = value
            End Set
        End Property
        
        Public Property PayCode() As String
            Get
                Return Me.payCodeField
            End Get
            Set
                Me.payCodeField = value
            End Set
        End Property
        
        Public Property Longitude() As Double
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        Public Property Latitude() As Double
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        Public Property BAASiteCode() As String
            Get
                Return Me.bAASiteCodeField
            End Get
            Set
                Me.bAASiteCodeField = value
            End Set
        End Property
        
        Public Property LastBAACheck() As Date
            Get
                Return Me.lastBAACheckField
            End Get
            Set
                Me.lastBAACheckField = value
            End Set
        End Property
        
        Public Property ShopPic() As String
            Get
                Return Me.shopPicField
            End Get
            Set
                Me.shopPicField = value
            End Set
        End Property
        
        Public Property CustomerWebOrderReportNum() As Long
            Get
                Return Me.customerWebOrderReportNumField
            End Get
            Set
                Me.customerWebOrderReportNumField = value
            End Set
        End Property
        
        Public Property ReportingArea() As Long
            Get
                Return Me.reportingAreaField
            End Get
            Set
                Me.reportingAreaField = value
            End Set
        End Property
        
        Public Property VoucherCode() As String
            Get
                Return Me.voucherCodeField
            End Get
            Set
                Me.voucherCodeField = value
            End Set
        End Property
        
        Public Property ExportRef() As String
            Get
                Return Me.exportRefField
            End Get
            Set
                Me.exportRefField = value
            End Set
        End Property
        
        Public Property WebOrderingPriceLevel() As Long
            Get
                Return Me.webOrderingPriceLevelField
            End Get
            Set
                Me.webOrderingPriceLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DeliveryMiles and the delivery money values are independent Doubles. DeliveryMinSpend,
        ''' DeliveryChargeThreshold, DeliveryChargeAmount and DeliveryNotAllowedUnder are not
        ''' checked against each other, so a threshold below the minimum spend, or a negative
        ''' amount, is stored and sent unchanged. This class applies no rule that combines them.
        ''' </summary>
        Public Property DeliveryMiles() As Double
            Get
                Return Me.deliveryMilesField
            End Get
            Set
                Me.deliveryMilesField = value
            End Set
        End Property
        
        Public Property AllowWebOrderDelivery() As Boolean
            Get
                Return Me.allowWebOrderDeliveryField
            End Get
            Set
                Me.allowWebOrderDeliveryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DeliveryChargeRule and CollectChargeRule are Long numbers whose meanings are not defined
        ''' in this file. Unlike the enum-typed fields elsewhere, an unknown number deserializes
        ''' without error, so unexpected values pass through silently.
        ''' </summary>
        Public Property DeliveryChargeRule() As Long
            Get
                Return Me.deliveryChargeRuleField
            End Get
            Set
                Me.deliveryChargeRuleField = value
            End Set
        End Property
        
        Public Property DeliveryMinSpend() As Double
            Get
                Return Me.deliveryMinSpendField
            End Get
            Set
                Me.deliveryMinSpendField = value
            End Set
        End Property
        
        Public Property DeliveryChargeThreshold() As Double
            Get
                Return Me.deliveryChargeThresholdField
            End Get
            Set
                Me.deliveryChargeThresholdField = value
            End Set
        End Property
        
        Public Property DeliveryChargeAmount() As Double
            Get
                Return Me.deliveryChargeAmountField
            End Get
            Set
                Me.deliveryChargeAmountField = value
            End Set
        End Property
        
        Public Property DeliveryNotAllowedUnder() As Double
            Get
                Return Me.deliveryNotAllowedUnderField
            End Get
            Set
                Me.deliveryNotAllowedUnderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The collection settings mirror the delivery settings one for one, each Collect property
        ''' matching a Delivery property of the same type. Keeping the two groups parallel means
        ''' editing both together.
        ''' </summary>
        Public Property AllowWebOrderCollection() As Boolean
            Get
                Return Me.allowWebOrderCollectionField
            End Get
            Set
                Me.allowWebOrderCollectionField = value
            End Set
        End Property
        
        Public Property CollectChargeRule() As Long
            Get
                Return Me.collectChargeRuleField
            End Get
            Set
                Me.collectChargeRuleField = value
            End Set
        End Property
        
        Public Property CollectMinSpend() As Double
            Get
                Return Me.collectMinSpendField
            End Get
            Set
                Me.collectMinSpendField = value
            End Set
        End Property
        
        Public Property CollectChargeThreshold() As Double
            Get
                Return Me.collectChargeThresholdField
            End Get
            Set
                Me.collectChargeThresholdField = value
            End Set
        End Property
        
        Public Property CollectChargeAmount() As Double
            Get
                Return Me.collectChargeAmountField
            End Get
            Set
                Me.collectChargeAmountField = value
            End Set
        End Property
        
        Public Property CollectNotAllowedUnder() As Double
            Get
                Return Me.collectNotAllowedUnderField
            End Get
            Set
                Me.collectNotAllowedUnderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DelServChgPerc and ColServChgPerc are Doubles like CostPercent. 12.5 percent of 20 comes
        ''' out exactly as 2.5, but fractions such as 0.1 are not exact in binary, so money figures
        ''' computed from these can carry tiny rounding remainders.
        ''' </summary>
        Public Property DelServChgPerc() As Double
            Get
                Return Me.delServChgPercField
            End Get
            Set
                Me.delServChgPercField = value
            End Set
        End Property
        
        Public Property ColServChgPerc() As Double
            Get
                Return Me.colServChgPercField
            End Get
            Set
                Me.colServChgPercField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaxDeliveriesPerTimeSlot and MaxCollectionsPerTimeSlot are Long with no lower bound, so
        ''' 0 or a negative value is stored as given. This class assigns no special meaning to 0.
        ''' </summary>
        Public Property MaxDeliveriesPerTimeSlot() As Long
            Get
                Return Me.maxDeliveriesPerTimeSlotField
            End Get
            Set
                Me.maxDeliveriesPerTimeSlotField = value
            End Set
        End Property
        
        Public Property MaxCollectionsPerTimeSlot() As Long
            Get
                Return Me.maxCollectionsPerTimeSlotField
            End Get
            Set
                Me.maxCollectionsPerTimeSlotField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPluStockLevelBreakDown
        
        ''' <summary>
        ''' Holds one line of a Plu stock breakdown: a product category and number, a description,
        ''' an SK size with its unit text, and a quantity. This class does not combine m_dQty with
        ''' m_dSKSize.
        ''' </summary>
        Private m_lProdCatField As Long
        
        Private m_lProdNumField As Long
        
        Private m_szProdDescField As String
        
        ''' <summary>
        ''' The unit is held separately as text in m_szSKUnit, and nothing here converts between
        ''' units. Sizes from two rows can only be compared when their m_szSKUnit strings are equal.
        ''' </summary>
        Private m_dSKSizeField As Double
        
        Private m_szSKUnitField As String
        
        ''' <summary>
        ''' m_dQty is a Double, so fractional quantities such as 2.5 are allowed, whereas the
        ''' pre-sales detail quantity is an Integer. Under Option Strict Off, moving a value into
        ''' that Integer rounds implicitly with banker's rounding: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private m_dQtyField As Double
        
        Public Property m_lProdCat() As Long
            Get
                Return Me.m_lProdCatField
            End Get
            Set
                Me.m_lProdCatField = value
            End Set
        End Property
        
        Public Property m_lProdNum() As Long
            Get
                Return Me.m_lProdNumField
            End Get
            Set
                Me.m_lProdNumField = value
            End Set
        End Property
        
        Public Property m_szProdDesc() As String
            Get
                Return Me.m_szProdDescField
            End Get
            Set
                Me.m_szProdDescField = value
            End Set
        End Property
        
        Public Property m_dSKSize() As Double
            Get
                Return Me.m_dSKSizeField
            End Get
            Set
                Me.m_dSKSizeField = value
            End Set
        End Property
        
        Public Property m_szSKUnit() As String
            Get
                Return Me.m_szSKUnitField
            End Get
            Set
                Me.m_szSKUnitField = value
            End Set
        End Property
        
        Public Property m_dQty() As Double
            Get
                Return Me.m_dQtyField
            End Get
            Set
                Me.m_dQtyField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPluStockResult
        
        ''' <summary>
        ''' Holds stock for one location: the location code and description and a Plu description,
        ''' alongside an array of breakdown rows. The array stays Nothing when its element is
        ''' absent, and becomes a zero-length array when it arrives as an empty element.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szLocationDescField As String
        
        Private m_szPluDescField As String
        
        Private m_arrStockBreakDownField() As cPluStockLevelBreakDown
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_szLocationDesc() As String
            Get
                Return Me.m_szLocationDescField
            End Get
            Set
                Me.m_szLocationDescField = value
            End Set
        End Property
        
        Public Property m_szPluDesc() As String
            Get
                Return Me.m_szPluDescField
            End Get
            Set
                Me.m_szPluDescField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the caller's array, and the getter returns it directly. Sorting or
        ''' filtering the returned array in place therefore changes this object's own data, so work
        ''' on a copy, made for example with Array.Copy, when the original order must be kept.
        ''' </summary>
        Public Property m_arrStockBreakDown() As cPluStockLevelBreakDown()
            Get
                Return Me.m_arrStockBreakDownField
            End Get
            Set
                Me.m_arrStockBreakDownField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cGetPluStockLevelsResult
        
        ''' <summary>
        ''' Holds an array of cPluStockResult items, each carrying its own location. The status text
        ''' is named m_szError, not m_szMessage as in the record list results above, so code written
        ''' against one shape needs edits to read the other.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Private m_arrRecsField() As cPluStockResult
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cPluStockResult()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPreSalesDetail
        
        ''' <summary>
        ''' Holds one item within a pre-sales booking. m_lID, m_lOffset and m_lUpgradeOffset are
        ''' Long values with no rule in this class tying them together. A detail can carry an
        ''' upgrade value alongside an upgrade offset of 0, and nothing here objects.
        ''' </summary>
        Private m_lIDField As Long
        
        ''' <summary>
        ''' m_eItemType uses the enumPreSalesItemType enumeration declared outside this file.
        ''' XmlSerializer matches it by member name, so an item type name unknown to this side makes
        ''' deserialization of the whole booking fail, not just this detail.
        ''' </summary>
        Private m_eItemTypeField As enumPreSalesItemType
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' m_iQty is a 32-bit Integer serialized as xs:int, so the largest quantity it can hold is
        ''' 2147483647. With Option Strict Off, assigning a larger Long compiles but throws
        ''' OverflowException at run time.
        ''' </summary>
        Private m_iQtyField As Integer
        
        ''' <summary>
        ''' m_dTotalValue, m_dUpgradeValue and m_dTotalValueUsed are Doubles. Nothing here keeps
        ''' m_dTotalValueUsed at or below m_dTotalValue, so a remainder worked out by a caller can
        ''' go negative. For example, 20 minus 7.5 gives 12.5, but 7.5 minus 20 gives -12.5.
        ''' </summary>
        Private m_dTotalValueField As Double
        
        Private m_lUpgradeOffsetField As Long
        
        Private m_dUpgradeValueField As Double
        
        Private m_dTotalValueUsedField As Double
        
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        Public Property m_eItemType() As enumPreSalesItemType
            Get
                Return Me.m_eItemTypeField
            End Get
            Set
                Me.m_eItemTypeField = value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
        
        Public Property m_dTotalValue() As Double
            Get
                Return Me.m_dTotalValueField
            End Get
            Set
                Me.m_dTotalValueField = value
            End Set
        End Property
        
        Public Property m_lUpgradeOffset() As Long
            Get
                Return Me.m_lUpgradeOffsetField
            End Get
            Set
                Me.m_lUpgradeOffsetField = value
            End Set
        End Property
        
        Public Property m_dUpgradeValue() As Double
            Get
                Return Me.m_dUpgradeValueField
            End Get
            Set
                Me.m_dUpgradeValueField = value
            End Set
        End Property
        
        Public Property m_dTotalValueUsed() As Double
            Get
                Return Me.m_dTotalValueUsedField
            End Get
            Set
                Me.m_dTotalValueUsedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPreSalesBooking
        
        ''' <summary>
        ''' Represents a full pre-sales booking: status, error text, one header and an array of
        ''' details. The header is a single reference that may be Nothing. Reading fields such as
        ''' m_szBookingRef without testing it first throws NullReferenceException.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Private m_objHeaderField As cPreSalesHeader
        
        ''' <summary>
        ''' Details carry no booking reference of their own in this class. The array belongs to a
        ''' booking only through the containing cPreSalesBooking, so moving details between bookings
        ''' means moving them between these arrays.
        ''' </summary>
        Private m_arrDetailsField() As cPreSalesDetail
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_objHeader() As cPreSalesHeader
            Get
                Return Me.m_objHeaderField
            End Get
            Set
                Me.m_objHeaderField = value
            End Set
        End Property
        
        Public Property m_arrDetails() As cPreSalesDetail()
            Get
                Return Me.m_arrDetailsField
            End Get
            Set
                Me.m_arrDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPreSalesHeader
        
        ''' <summary>
        ''' Holds the header fields for one booking. When absent, Strings default to Nothing,
        ''' Integers and Longs to 0, Booleans to False and Dates to Date.MinValue. An m_iNoInParty
        ''' of 0, or an m_dtDepartDateTime at Date.MinValue, can therefore mean either "not sent" or
        ''' a real value.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szBookingRefField As String
        
        Private m_szFirstNameField As String
        
        Private m_szLastNameField As String
        
        ''' <summary>
        ''' m_dtPartyDateTime and m_dtDepartDateTime are separate Dates, and nothing requires the
        ''' departure to be later. A duration computed as depart minus party, such as 19:00 to 22:30
        ''' giving 3.5 hours, turns negative if the two are swapped.
        ''' </summary>
        Private m_dtPartyDateTimeField As Date
        
        Private m_lPriceLevelField As Long
        
        Private m_lSeatingAreaField As Long
        
        Private m_iNoInPartyField As Integer
        
        Private m_bIsCompletedField As Boolean
        
        Private m_dtDepartDateTimeField As Date
        
        ''' <summary>
        ''' m_iTimeFrom and m_iTimeTo are Integers stored next to the two Date fields. Their unit
        ''' and their relation to m_dtPartyDateTime are not defined in this class, and no check
        ''' keeps m_iTimeFrom at or below m_iTimeTo.
        ''' </summary>
        Private m_iTimeFromField As Integer
        
        Private m_iTimeToField As Integer
        
        ''' <summary>
        ''' m_bHasUpgradeItems is a stored flag, not computed from any details. A header can travel
        ''' without details, as in cGetPreSalesHeaderResult, so this flag can be True while no
        ''' detail is present to match it.
        ''' </summary>
        Private m_bHasUpgradeItemsField As Boolean
        
        Private m_bAllowPartialTransField As Boolean
        
        ''' <summary>
        ''' m_eStatus uses ePrePaidBookingStatus, an enumeration separate from the eNumErrorStatus
        ''' result code. A booking therefore carries its own status independently of whether the
        ''' call that returned it succeeded, and the two are checked separately.
        ''' </summary>
        Private m_eStatusField As ePrePaidBookingStatus
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_szBookingRef() As String
            Get
                Return Me.m_szBookingRefField
            End Get
            Set
                Me.m_szBookingRefField = value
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
        
        Public Property m_dtPartyDateTime() As Date
            Get
                Return Me.m_dtPartyDateTimeField
            End Get
            Set
                Me.m_dtPartyDateTimeField = value
            End Set
        End Property
        
        Public Property m_lPriceLevel() As Long
            Get
                Return Me.m_lPriceLevelField
            End Get
            Set
                Me.m_lPriceLevelField = value
            End Set
        End Property
        
        Public Property m_lSeatingArea() As Long
            Get
                Return Me.m_lSeatingAreaField
            End Get
            Set
                Me.m_lSeatingAreaField = value
            End Set
        End Property
        
        Public Property m_iNoInParty() As Integer
            Get
                Return Me.m_iNoInPartyField
            End Get
            Set
                Me.m_iNoInPartyField = value
            End Set
        End Property
        
        Public Property m_bIsCompleted() As Boolean
            Get
                Return Me.m_bIsCompletedField
            End Get
            Set
                Me.m_bIsCompletedField = value
            End Set
        End Property
        
        Public Property m_dtDepartDateTime() As Date
            Get
                Return Me.m_dtDepartDateTimeField
            End Get
            Set
                Me.m_dtDepartDateTimeField = value
            End Set
        End Property
        
        Public Property m_iTimeFrom() As Integer
            Get
                Return Me.m_iTimeFromField
            End Get
            Set
                Me.m_iTimeFromField = value
            End Set
        End Property
        
        Public Property m_iTimeTo() As Integer
            Get
                Return Me.m_iTimeToField
            End Get
            Set
                Me.m_iTimeToField = value
            End Set
        End Property
        
        Public Property m_bHasUpgradeItems() As Boolean
            Get
                Return Me.m_bHasUpgradeItemsField
            End Get
            Set
                Me.m_bHasUpgradeItemsField = value
            End Set
        End Property
        
        Public Property m_bAllowPartialTrans() As Boolean
            Get
                Return Me.m_bAllowPartialTransField
            End Get
            Set
                Me.m_bAllowPartialTransField = value
            End Set
        End Property
        
        Public Property m_eStatus() As ePrePaidBookingStatus
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cPreSalesBookingResult
        
        ''' <summary>
        ''' Holds the result of a booking operation: status, error text and a count in
        ''' m_iDetailsAdded. The count is a plain Integer set by whoever builds the result. Nothing
        ''' here guarantees it equals the number of details sent, so comparing the two is up to the
        ''' caller.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Private m_iDetailsAddedField As Integer
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_iDetailsAdded() As Integer
            Get
                Return Me.m_iDetailsAddedField
            End Get
            Set
                Me.m_iDetailsAddedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cGetPreSalesHeaderResult
        
        ''' <summary>
        ''' Returns a header alone with status and error text, without the details array that
        ''' cPreSalesBooking carries. m_objHeader may be Nothing, so test it before reading its
        ''' fields.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Private m_objHeaderField As cPreSalesHeader
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_objHeader() As cPreSalesHeader
            Get
                Return Me.m_objHeaderField
            End Get
            Set
                Me.m_objHeaderField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cValidateSalesResultDet
        
        ''' <summary>
        ''' Holds one validation row: a location, a date split into day, month and year Integers,
        ''' and a till number. Because the date is split, invalid combinations such as day 31 with
        ''' month 2 are stored without complaint. Building a Date from such a row with New
        ''' Date(year, month, day) throws ArgumentOutOfRangeException.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_iDayField As Integer
        
        Private m_iMonthField As Integer
        
        Private m_iYearField As Integer
        
        Private m_iTillNoField As Integer
        
        ''' <summary>
        ''' The totals are Decimal, which holds base-10 values exactly. Sums such as 0.10 + 0.20
        ''' give exactly 0.30, so a zero difference can be tested with equality. This differs from
        ''' the Double money fields in the location and pre-sales classes.
        ''' </summary>
        Private m_dPluTotal_JournalField As Decimal
        
        Private m_dPluTotal_DailySalesField As Decimal
        
        ''' <summary>
        ''' m_dPluTotal_Difference and m_dMediaTotal_Difference are stored values, not computed from
        ''' the journal and daily sales totals here, so they can disagree with those totals. For
        ''' example, a journal total of 105.50 and daily sales of 100.00 do not force a difference
        ''' of 5.50 in this class.
        ''' </summary>
        Private m_dPluTotal_DifferenceField As Decimal
        
        Private m_dMediaTotal_JournalField As Decimal
        
        Private m_dMediaTotal_DailySalesField As Decimal
        
        Private m_dMediaTotal_DifferenceField As Decimal
        
        ''' <summary>
        ''' m_bError is an independent flag that nothing here sets from the differences. A row can
        ''' carry a nonzero difference with m_bError False, or the reverse, depending only on the
        ''' values supplied.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_iDay() As Integer
            Get
                Return Me.m_iDayField
            End Get
            Set
                Me.m_iDayField = value
            End Set
        End Property
        
        Public Property m_iMonth() As Integer
            Get
                Return Me.m_iMonthField
            End Get
            Set
                Me.m_iMonthField = value
            End Set
        End Property
        
        Public Property m_iYear() As Integer
            Get
                Return Me.m_iYearField
            End Get
            Set
                Me.m_iYearField = value
            End Set
        End Property
        
        Public Property m_iTillNo() As Integer
            Get
                Return Me.m_iTillNoField
            End Get
            Set
                Me.m_iTillNoField = value
            End Set
        End Property
        
        Public Property m_dPluTotal_Journal() As Decimal
            Get
                Return Me.m_dPluTotal_JournalField
            End Get
            Set
                Me.m_dPluTotal_JournalField = value
            End Set
        End Property
        
        Public Property m_dPluTotal_DailySales() As Decimal
            Get
                Return Me.m_dPluTotal_DailySalesField
            End Get
            Set
                Me.m_dPluTotal_DailySalesField = value
            End Set
        End Property
        
        Public Property m_dPluTotal_Difference() As Decimal
            Get
                Return Me.m_dPluTotal_DifferenceField
            End Get
            Set
                Me.m_dPluTotal_DifferenceField = value
            End Set
        End Property
        
        Public Property m_dMediaTotal_Journal() As Decimal
            Get
                Return Me.m_dMediaTotal_JournalField
            End Get
            Set
                Me.m_dMediaTotal_JournalField = value
            End Set
        End Property
        
        Public Property m_dMediaTotal_DailySales() As Decimal
            Get
                Return Me.m_dMediaTotal_DailySalesField
            End Get
            Set
                Me.m_dMediaTotal_DailySalesField = value
            End Set
        End Property
        
        Public Property m_dMediaTotal_Difference() As Decimal
            Get
                Return Me.m_dMediaTotal_DifferenceField
            End Get
            Set
                Me.m_dMediaTotal_DifferenceField = value
            End Set
        End Property
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Partial Public Class cValidateSalesResult
        
        ''' <summary>
        ''' Holds the validation rows plus status and error text. The array is named m_arrRes rather
        ''' than m_arrRecs as in the other result classes, so code written for those names needs
        ''' changing to read it. An absent element leaves it Nothing.
        ''' </summary>
        Private m_arrResField() As cValidateSalesResultDet
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Public Property m_arrRes() As cValidateSalesResultDet()
            Get
                Return Me.m_arrResField
            End Get
            Set
                Me.m_arrResField = value
            End Set
        End Property
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
End Namespace
