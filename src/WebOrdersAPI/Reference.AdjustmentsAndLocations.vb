' Declares plain data records that XmlSerializer converts to and from XML in the namespace named
' by each XmlTypeAttribute, for exchange with a web ordering service. The records cover
' adjustments, locations with their time categories and slots, an at-store status reply,
' transaction lines, and sales comparison rows. Result classes pair an error value with an array
' of records. A location holds an array of time categories, each holding its own slot array, plus
' two flat slot arrays of its own. No class has logic, constructors or checks: every property
' reads and writes one private field, so callers may set properties in any order and any value
' passes through unchanged.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    ''' <summary>
    ''' One adjustment record made of forty-eight private fields, each exposed by a property that
    ''' returns or stores the field with no checks or conversion. XmlSerializer writes the public
    ''' properties, not the private fields, as elements named after each property and in the order
    ''' the properties are declared. Renaming or reordering a property therefore changes the XML the
    ''' service sees. SerializableAttribute separately allows runtime serialization of the fields.
    ''' DebuggerStepThroughAttribute makes the debugger step over the accessors, and
    ''' DesignerCategoryAttribute("code") opens the file as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cAdjustmentRec
        
        ''' <summary>
        ''' Null until set. XmlSerializer leaves a Nothing string out of its output, and reading XML
        ''' that lacks the element leaves the property Nothing rather than empty.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Declared Long (64-bit, xs:long), while m_lPriorityField below is Integer (32-bit)
        ''' despite the same prefix. The declared type, not the prefix, sets the accepted range when
        ''' XML is read.
        ''' </summary>
        Private m_lAdjustmentNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' A bare Integer with no enumeration attached, so any Int32 value is stored and sent. This
        ''' class gives none of its values a meaning.
        ''' </summary>
        Private m_iApplyMethodField As Integer
        
        Private m_bOnlyOncePerSaleField As Boolean
        
        Private m_bOnlyOncePerCardField As Boolean
        
        ''' <summary>
        ''' Unlike its neighbours, this field and its property have no type prefix. The XML element
        ''' name is taken from the property name exactly as spelled, so renaming it changes the wire
        ''' format.
        ''' </summary>
        Private m_LoyaltySchemeField As Integer
        
        Private m_bServiceChargeField As Boolean
        
        Private m_iDiscountUsingField As Integer
        
        Private m_iRewardMethodField As Integer
        
        ''' <summary>
        ''' The reward value and its minimum and maximum are three independent Doubles. Nothing here
        ''' requires minimum ≤ value ≤ maximum: setting m_RewardMinValue to 5 and m_RewardMaxValue
        ''' to 2 stores both as given.
        ''' </summary>
        Private m_RewardValueField As Double
        
        Private m_RewardMinValueField As Double
        
        Private m_RewardMaxValueField As Double
        
        ''' <summary>
        ''' Integer, so XML text beyond the Int32 range fails when read. For example, 3000000000
        ''' fits m_lAdjustmentNo but not this field.
        ''' </summary>
        Private m_lPriorityField As Integer
        
        ''' <summary>
        ''' The flag and the two Date fields that follow are stored separately. The dates are value
        ''' types and are written to XML even when this flag is False.
        ''' </summary>
        Private m_bUseDatesField As Boolean
        
        ''' <summary>
        ''' An unset Date holds DateTime.MinValue, and XmlSerializer writes it as an xs:dateTime
        ''' like any other date.
        ''' </summary>
        Private m_dtRunFromField As Date
        
        Private m_dtRunToField As Date
        
        Private m_bExtraReceiptField As Boolean
        
        Private m_bPrintBoldField As Boolean
        
        Private m_bPrintDBLHeightField As Boolean
        
        ''' <summary>
        ''' The property and element name below repeat this field's spelling character for
        ''' character. Any consumer must match it exactly.
        ''' </summary>
        Private m_bIncludeDiscountPercInDesciptionField As Boolean
        
        Private m_bDiscountMostExpensiveItemsFirstField As Boolean
        
        Private m_lRoomChargeCodeField As Long
        
        Private m_bPromptForReasonField As Boolean
        
        ''' <summary>
        ''' Integer, while m_lAdjustmentNoField is Long. This class does not check that a linked
        ''' value names an adjustment that exists.
        ''' </summary>
        Private m_iLinkedAdjustmentField As Integer
        
        Private m_bNotToBeUsedWithOtherAdjustmentsField As Boolean
        
        ''' <summary>
        ''' Minimum and maximum covers are separate Integers with no ordering check. Zero is the
        ''' default for both, and so is what a record holds when the XML omits them.
        ''' </summary>
        Private m_iMinCoversField As Integer
        
        Private m_iMaxCoversField As Integer
        
        ''' <summary>
        ''' The lower-priority and higher-priority removal flags are independent Booleans. Both may
        ''' be True at once, and this class does not prevent it.
        ''' </summary>
        Private m_bRemoveLowerPriorityAdjustmentsField As Boolean
        
        Private m_bNoQtyLessThan2Field As Boolean
        
        Private m_bRemoveHigherPriorityAdjustmentsField As Boolean
        
        Private m_bRemoveAdjustmentsinOtherSchemesField As Boolean
        
        Private m_bOnlyOncePerItemField As Boolean
        
        ''' <summary>
        ''' Long, like m_lRoomChargeCodeField. These codes accept the full 64-bit range, unlike the
        ''' Integer fields in this class.
        ''' </summary>
        Private m_lReasonCodeField As Long
        
        Private m_bOnlyAvailableAfterLoyaltySwipeField As Boolean
        
        ''' <summary>
        ''' A plain string that the setter stores without trimming or validation. Nothing here
        ''' compares it against anything.
        ''' </summary>
        Private m_szValidationCodeField As String
        
        Private m_szReceiptDescriptionField As String
        
        ''' <summary>
        ''' Every Boolean in this record defaults to False. Because XmlSerializer always writes
        ''' value-type properties, each one appears in the output even when it was never set.
        ''' </summary>
        Private m_bRewardValueIsSubTotalIfGreaterThanSubTotalField As Boolean
        
        Private m_bOnlyDiscountNonDiscountedItemsField As Boolean
        
        Private m_bDontDiscountZeroValueItemsField As Boolean
        
        Private m_bIgnoreInTaxCalculationsField As Boolean
        
        Private m_bDontIncludeOtherDiscountValuesField As Boolean
        
        ''' <summary>
        ''' The subtotal bounds are two Doubles with no check that the minimum is below the maximum.
        ''' Binary floating point stores values such as 0.1 inexactly, so equality tests on them may
        ''' not behave as they would in decimal.
        ''' </summary>
        Private m_dMinSubtotalField As Double
        
        Private m_dMaxSubTotalField As Double
        
        Private m_bLinkCondimentsToMainPluItemsField As Boolean
        
        Private m_bIgnoreCondimentsInBasketField As Boolean
        
        ''' <summary>
        ''' Only a stored flag. This record applies no subtotal check before or after an adjustment.
        ''' </summary>
        Private m_bCheckSubtotalMinMaxAfterAdjustmentField As Boolean
        
        ''' <summary>
        ''' Long, serialized as xs:long. This is the last field, so its property is the last element
        ''' XmlSerializer writes for the record.
        ''' </summary>
        Private m_lReportingGroupField As Long
        
        ''' <summary>
        ''' Each of the forty-eight properties follows this shape: Get returns the backing field and
        ''' Set assigns value with no side effects.
        ''' </summary>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XML holding a number outside the Long range, or non-numeric text, makes the
        ''' XmlSerializer read fail for the whole document, not just this property.
        ''' </summary>
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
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
        
        Public Property m_iApplyMethod() As Integer
            Get
                Return Me.m_iApplyMethodField
            End Get
            Set
                Me.m_iApplyMethodField = value
            End Set
        End Property
        
        Public Property m_bOnlyOncePerSale() As Boolean
            Get
                Return Me.m_bOnlyOncePerSaleField
            End Get
            Set
                Me.m_bOnlyOncePerSaleField = value
            End Set
        End Property
        
        Public Property m_bOnlyOncePerCard() As Boolean
            Get
                Return Me.m_bOnlyOncePerCardField
            End Get
            Set
                Me.m_bOnlyOncePerCardField = value
            End Set
        End Property
        
        Public Property m_LoyaltyScheme() As Integer
            Get
                Return Me.m_LoyaltySchemeField
            End Get
            Set
                Me.m_LoyaltySchemeField = value
            End Set
        End Property
        
        Public Property m_bServiceCharge() As Boolean
            Get
                Return Me.m_bServiceChargeField
            End Get
            Set
                Me.m_bServiceChargeField = value
            End Set
        End Property
        
        Public Property m_iDiscountUsing() As Integer
            Get
                Return Me.m_iDiscountUsingField
            End Get
            Set
                Me.m_iDiscountUsingField = value
            End Set
        End Property
        
        Public Property m_iRewardMethod() As Integer
            Get
                Return Me.m_iRewardMethodField
            End Get
            Set
                Me.m_iRewardMethodField = value
            End Set
        End Property
        
        Public Property m_RewardValue() As Double
            Get
                Return Me.m_RewardValueField
            End Get
            Set
                Me.m_RewardValueField = value
            End Set
        End Property
        
        Public Property m_RewardMinValue() As Double
            Get
                Return Me.m_RewardMinValueField
            End Get
            Set
                Me.m_RewardMinValueField = value
            End Set
        End Property
        
        Public Property m_RewardMaxValue() As Double
            Get
                Return Me.m_RewardMaxValueField
            End Get
            Set
                Me.m_RewardMaxValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed as Integer to match its field. Widening it to Long would change both the .NET
        ''' type and the XML schema type the service expects.
        ''' </summary>
        Public Property m_lPriority() As Integer
            Get
                Return Me.m_lPriorityField
            End Get
            Set
                Me.m_lPriorityField = value
            End Set
        End Property
        
        Public Property m_bUseDates() As Boolean
            Get
                Return Me.m_bUseDatesField
            End Get
            Set
                Me.m_bUseDatesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A time-of-day part, if present, is kept. The setter does not truncate to the date alone.
        ''' </summary>
        Public Property m_dtRunFrom() As Date
            Get
                Return Me.m_dtRunFromField
            End Get
            Set
                Me.m_dtRunFromField = value
            End Set
        End Property
        
        Public Property m_dtRunTo() As Date
            Get
                Return Me.m_dtRunToField
            End Get
            Set
                Me.m_dtRunToField = value
            End Set
        End Property
        
        Public Property m_bExtraReceipt() As Boolean
            Get
                Return Me.m_bExtraReceiptField
            End Get
            Set
                Me.m_bExtraReceiptField = value
            End Set
        End Property
        
        Public Property m_bPrintBold() As Boolean
            Get
                Return Me.m_bPrintBoldField
            End Get
            Set
                Me.m_bPrintBoldField = value
            End Set
        End Property
        
        Public Property m_bPrintDBLHeight() As Boolean
            Get
                Return Me.m_bPrintDBLHeightField
            End Get
            Set
                Me.m_bPrintDBLHeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The public name, and so the XML element name, keeps this exact spelling.
        ''' </summary>
        Public Property m_bIncludeDiscountPercInDesciption() As Boolean
            Get
                Return Me.m_bIncludeDiscountPercInDesciptionField
            End Get
            Set
                Me.m_bIncludeDiscountPercInDesciptionField = value
            End Set
        End Property
        
        Public Property m_bDiscountMostExpensiveItemsFirst() As Boolean
            Get
                Return Me.m_bDiscountMostExpensiveItemsFirstField
            End Get
            Set
                Me.m_bDiscountMostExpensiveItemsFirstField = value
            End Set
        End Property
        
        Public Property m_lRoomChargeCode() As Long
            Get
                Return Me.m_lRoomChargeCodeField
            End Get
            Set
                Me.m_lRoomChargeCodeField = value
            End Set
        End Property
        
        Public Property m_bPromptForReason() As Boolean
            Get
                Return Me.m_bPromptForReasonField
            End Get
            Set
                Me.m_bPromptForReasonField = value
            End Set
        End Property
        
        Public Property m_iLinkedAdjustment() As Integer
            Get
                Return Me.m_iLinkedAdjustmentField
            End Get
            Set
                Me.m_iLinkedAdjustmentField = value
            End Set
        End Property
        
        Public Property m_bNotToBeUsedWithOtherAdjustments() As Boolean
            Get
                Return Me.m_bNotToBeUsedWithOtherAdjustmentsField
            End Get
            Set
                Me.m_bNotToBeUsedWithOtherAdjustmentsField = value
            End Set
        End Property
        
        Public Property m_iMinCovers() As Integer
            Get
                Return Me.m_iMinCoversField
            End Get
            Set
                Me.m_iMinCoversField = value
            End Set
        End Property
        
        Public Property m_iMaxCovers() As Integer
            Get
                Return Me.m_iMaxCoversField
            End Get
            Set
                Me.m_iMaxCoversField = value
            End Set
        End Property
        
        Public Property m_bRemoveLowerPriorityAdjustments() As Boolean
            Get
                Return Me.m_bRemoveLowerPriorityAdjustmentsField
            End Get
            Set
                Me.m_bRemoveLowerPriorityAdjustmentsField = value
            End Set
        End Property
        
        Public Property m_bNoQtyLessThan2() As Boolean
            Get
                Return Me.m_bNoQtyLessThan2Field
            End Get
            Set
                Me.m_bNoQtyLessThan2Field = value
            End Set
        End Property
        
        Public Property m_bRemoveHigherPriorityAdjustments() As Boolean
            Get
                Return Me.m_bRemoveHigherPriorityAdjustmentsField
            End Get
            Set
                Me.m_bRemoveHigherPriorityAdjustmentsField = value
            End Set
        End Property
        
        Public Property m_bRemoveAdjustmentsinOtherSchemes() As Boolean
            Get
                Return Me.m_bRemoveAdjustmentsinOtherSchemesField
            End Get
            Set
                Me.m_bRemoveAdjustmentsinOtherSchemesField = value
            End Set
        End Property
        
        Public Property m_bOnlyOncePerItem() As Boolean
            Get
                Return Me.m_bOnlyOncePerItemField
            End Get
            Set
                Me.m_bOnlyOncePerItemField = value
            End Set
        End Property
        
        Public Property m_lReasonCode() As Long
            Get
                Return Me.m_lReasonCodeField
            End Get
            Set
                Me.m_lReasonCodeField = value
            End Set
        End Property
        
        Public Property m_bOnlyAvailableAfterLoyaltySwipe() As Boolean
            Get
                Return Me.m_bOnlyAvailableAfterLoyaltySwipeField
            End Get
            Set
                Me.m_bOnlyAvailableAfterLoyaltySwipeField = value
            End Set
        End Property
        
        Public Property m_szValidationCode() As String
            Get
                Return Me.m_szValidationCodeField
            End Get
            Set
                Me.m_szValidationCodeField = value
            End Set
        End Property
        
        Public Property m_szReceiptDescription() As String
            Get
                Return Me.m_szReceiptDescriptionField
            End Get
            Set
                Me.m_szReceiptDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter only stores the flag. This class never compares the reward value with any
        ''' subtotal.
        ''' </summary>
        Public Property m_bRewardValueIsSubTotalIfGreaterThanSubTotal() As Boolean
            Get
                Return Me.m_bRewardValueIsSubTotalIfGreaterThanSubTotalField
            End Get
            Set
                Me.m_bRewardValueIsSubTotalIfGreaterThanSubTotalField = value
            End Set
        End Property
        
        Public Property m_bOnlyDiscountNonDiscountedItems() As Boolean
            Get
                Return Me.m_bOnlyDiscountNonDiscountedItemsField
            End Get
            Set
                Me.m_bOnlyDiscountNonDiscountedItemsField = value
            End Set
        End Property
        
        Public Property m_bDontDiscountZeroValueItems() As Boolean
            Get
                Return Me.m_bDontDiscountZeroValueItemsField
            End Get
            Set
                Me.m_bDontDiscountZeroValueItemsField = value
            End Set
        End Property
        
        Public Property m_bIgnoreInTaxCalculations() As Boolean
            Get
                Return Me.m_bIgnoreInTaxCalculationsField
            End Get
            Set
                Me.m_bIgnoreInTaxCalculationsField = value
            End Set
        End Property
        
        Public Property m_bDontIncludeOtherDiscountValues() As Boolean
            Get
                Return Me.m_bDontIncludeOtherDiscountValuesField
            End Get
            Set
                Me.m_bDontIncludeOtherDiscountValuesField = value
            End Set
        End Property
        
        Public Property m_dMinSubtotal() As Double
            Get
                Return Me.m_dMinSubtotalField
            End Get
            Set
                Me.m_dMinSubtotalField = value
            End Set
        End Property
        
        Public Property m_dMaxSubTotal() As Double
            Get
                Return Me.m_dMaxSubTotalField
            End Get
            Set
                Me.m_dMaxSubTotalField = value
            End Set
        End Property
        
        Public Property m_bLinkCondimentsToMainPluItems() As Boolean
            Get
                Return Me.m_bLinkCondimentsToMainPluItemsField
            End Get
            Set
                Me.m_bLinkCondimentsToMainPluItemsField = value
            End Set
        End Property
        
        Public Property m_bIgnoreCondimentsInBasket() As Boolean
            Get
                Return Me.m_bIgnoreCondimentsInBasketField
            End Get
            Set
                Me.m_bIgnoreCondimentsInBasketField = value
            End Set
        End Property
        
        Public Property m_bCheckSubtotalMinMaxAfterAdjustment() As Boolean
            Get
                Return Me.m_bCheckSubtotalMinMaxAfterAdjustmentField
            End Get
            Set
                Me.m_bCheckSubtotalMinMaxAfterAdjustmentField = value
            End Set
        End Property
        
        Public Property m_lReportingGroup() As Long
            Get
                Return Me.m_lReportingGroupField
            End Get
            Set
                Me.m_lReportingGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply shape for a request for adjustments, pairing an error value with an array of
    ''' cAdjustmentRec. A new instance has both members Nothing, and nothing here sets either by
    ''' default. A caller must therefore allow for the array being Nothing as well as zero-length,
    ''' and read the error member independently of the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cGetAdjustmentsResult
        
        ''' <summary>
        ''' Typed as cErrorResult. It is not tied to the array, so an instance may carry both an
        ''' error and records, or neither.
        ''' </summary>
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' Nothing until assigned. When the array element is absent from the XML, reading leaves it
        ''' Nothing. An empty wrapper element gives a zero-length array instead.
        ''' </summary>
        Private m_arrAdjustmentsField() As cAdjustmentRec
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' the property changes what this result holds.
        ''' </summary>
        Public Property m_arrAdjustments() As cAdjustmentRec()
            Get
                Return Me.m_arrAdjustmentsField
            End Get
            Set
                Me.m_arrAdjustmentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One time slot made of six Integer fields, each with a pass-through property. No field is
    ''' given a unit or range here, and none of the values are checked against each other. For
    ''' example, m_iTimeFrom can be set greater than m_iTimeTo and both are kept as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cWebOrderTimeSlot
        
        ''' <summary>
        ''' Nothing here requires this number to be unique within any array of slots.
        ''' </summary>
        Private m_iSlotNoField As Integer
        
        ''' <summary>
        ''' An Integer holding a category number. Nothing checks it against the m_iCatNo of the
        ''' cWebOrderTimeCat that may contain this slot.
        ''' </summary>
        Private m_iTimeCatField As Integer
        
        ''' <summary>
        ''' Day-of-week value as a bare Integer. This class fixes no numbering and accepts any
        ''' Int32.
        ''' </summary>
        Private m_iDOWField As Integer
        
        ''' <summary>
        ''' Start and end are two separate Integers, stored without conversion.
        ''' </summary>
        Private m_iTimeFromField As Integer
        
        Private m_iTimeToField As Integer
        
        ''' <summary>
        ''' A separate Integer day value for a cutoff. It is not derived from m_iDOWField and can
        ''' differ from it.
        ''' </summary>
        Private m_iCutoffDayOfWeekField As Integer
        
        Public Property m_iSlotNo() As Integer
            Get
                Return Me.m_iSlotNoField
            End Get
            Set
                Me.m_iSlotNoField = value
            End Set
        End Property
        
        Public Property m_iTimeCat() As Integer
            Get
                Return Me.m_iTimeCatField
            End Get
            Set
                Me.m_iTimeCatField = value
            End Set
        End Property
        
        Public Property m_iDOW() As Integer
            Get
                Return Me.m_iDOWField
            End Get
            Set
                Me.m_iDOWField = value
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
        
        Public Property m_iCutoffDayOfWeek() As Integer
            Get
                Return Me.m_iCutoffDayOfWeekField
            End Get
            Set
                Me.m_iCutoffDayOfWeekField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A time category: a number, a description and the array of cWebOrderTimeSlot entries grouped
    ''' under it. A location refers to these through its m_arrOrderTimes array, which forms a
    ''' two-level nesting of location, then categories, then slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cWebOrderTimeCat
        
        ''' <summary>
        ''' The category number. Nothing ties it to the m_iTimeCat values of the slots in
        ''' m_arrTimeSlotsField.
        ''' </summary>
        Private m_iCatNoField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Nothing until assigned. The getter below hands out this same array reference.
        ''' </summary>
        Private m_arrTimeSlotsField() As cWebOrderTimeSlot
        
        Public Property m_iCatNo() As Integer
            Get
                Return Me.m_iCatNoField
            End Get
            Set
                Me.m_iCatNoField = value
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
        
        Public Property m_arrTimeSlots() As cWebOrderTimeSlot()
            Get
                Return Me.m_arrTimeSlotsField
            End Get
            Set
                Me.m_arrTimeSlotsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One trading location with forty fields covering identity, address, coordinates, availability
    ''' flags for delivery and collection, charge and spend limits, and three arrays of time data.
    ''' Every property passes its field straight through, so the class applies no limit, rule or
    ''' charge itself. The delivery and collection settings are kept as parallel pairs of fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cWebOrderLocation
        
        ''' <summary>
        ''' The location key as a string. Nothing here ties it to the m_szLocation value on
        ''' cAdjustmentRec or cErrorRec.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szDescriptionField As String
        
        Private m_szSiteReferenceField As String
        
        Private m_szContactField As String
        
        ''' <summary>
        ''' The four address lines, postcode, telephone and fax are independent strings. Any of them
        ''' may be Nothing, and a Nothing string is omitted from the written XML.
        ''' </summary>
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        Private m_szPostcodeField As String
        
        Private m_szTelephoneField As String
        
        Private m_szFaxField As String
        
        Private m_szCountryCodeField As String
        
        ''' <summary>
        ''' Longitude and latitude are plain Doubles with no range check. A default record carries 0
        ''' for both, which XmlSerializer writes like any other value.
        ''' </summary>
        Private m_dLongitudeField As Double
        
        Private m_dLatitudeField As Double
        
        ''' <summary>
        ''' The delivery and collection offline flags are separate from the allow flags further
        ''' down. All four Booleans are stored independently, so any combination can be held.
        ''' </summary>
        Private m_bWebOrderDeliveryOffLineField As Boolean
        
        Private m_bWebOrderCollectionOfflineField As Boolean
        
        ''' <summary>
        ''' The time of the last web poll. It holds DateTime.MinValue until assigned and is still
        ''' written to XML.
        ''' </summary>
        Private m_dtLastWebPollDateTimeField As Date
        
        Private m_iWebOrderingPriceLevelField As Integer
        
        ''' <summary>
        ''' The collection and delivery distances are separate Doubles. The class does not compare
        ''' them to any coordinates.
        ''' </summary>
        Private m_dCollectionMilesField As Double
        
        Private m_dDeliveryMilesField As Double
        
        ''' <summary>
        ''' Minutes as a bare Integer. Nothing here checks it against any slot time.
        ''' </summary>
        Private m_iAllowedMinsBeforeDelSlotField As Integer
        
        ''' <summary>
        ''' The per-slot capacities for collection and delivery are independent Integers. Zero is
        ''' the default for both.
        ''' </summary>
        Private m_iMaxCollectionsPerTimeSlotField As Integer
        
        Private m_iMaxDeliveriesPerTimeSlotField As Integer
        
        ''' <summary>
        ''' The not-allowed-under amount, charge amount, charge threshold, charge rule and minimum
        ''' spend appear once for collection and once for delivery. Changing one mode's field leaves
        ''' the other mode's copy untouched.
        ''' </summary>
        Private m_dCollectNotAllowedUnderField As Double
        
        Private m_dDeliveryNotAllowedUnderField As Double
        
        ''' <summary>
        ''' Charge amount and threshold are stored as given. This class computes no charge from
        ''' them.
        ''' </summary>
        Private m_dCollectChargeAmountField As Double
        
        Private m_dCollectChargeThresholdField As Double
        
        Private m_dDeliveryChargeAmountField As Double
        
        Private m_dDeliveryChargeThresholdField As Double
        
        ''' <summary>
        ''' Typed as eChargeRule. An unset field holds the zero value of that type, and
        ''' XmlSerializer writes the value's name.
        ''' </summary>
        Private m_eCollectChargeRuleField As eChargeRule
        
        Private m_eDeliveryChargeRuleField As eChargeRule
        
        Private m_dCollectMinSpendField As Double
        
        Private m_dDeliveryMinSpendField As Double
        
        ''' <summary>
        ''' The allow flags default to False, like every Boolean field here.
        ''' </summary>
        Private m_bAllowWebOrderDeliveryField As Boolean
        
        Private m_bAllowWebOrderCollectionField As Boolean
        
        ''' <summary>
        ''' The delivery and collection service charge percentages are separate Doubles, stored
        ''' exactly as the caller supplies them, with no scaling.
        ''' </summary>
        Private m_dDelServChgPercField As Double
        
        Private m_dColServChgPercField As Double
        
        ''' <summary>
        ''' Time categories, each carrying its own slot array. The two flat slot arrays below are
        ''' separate arrays, so the same times can be reached through more than one path.
        ''' </summary>
        Private m_arrOrderTimesField() As cWebOrderTimeCat
        
        ''' <summary>
        ''' XmlSerializer does not keep object identity. A slot object placed in two arrays is
        ''' written twice and read back as two distinct objects.
        ''' </summary>
        Private m_arrDeliverySlotsField() As cWebOrderTimeSlot
        
        Private m_arrCollectionSlotsField() As cWebOrderTimeSlot
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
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
        
        Public Property m_szSiteReference() As String
            Get
                Return Me.m_szSiteReferenceField
            End Get
            Set
                Me.m_szSiteReferenceField = value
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
        
        Public Property m_szPostcode() As String
            Get
                Return Me.m_szPostcodeField
            End Get
            Set
                Me.m_szPostcodeField = value
            End Set
        End Property
        
        Public Property m_szTelephone() As String
            Get
                Return Me.m_szTelephoneField
            End Get
            Set
                Me.m_szTelephoneField = value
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
        
        Public Property m_szCountryCode() As String
            Get
                Return Me.m_szCountryCodeField
            End Get
            Set
                Me.m_szCountryCodeField = value
            End Set
        End Property
        
        Public Property m_dLongitude() As Double
            Get
                Return Me.m_dLongitudeField
            End Get
            Set
                Me.m_dLongitudeField = value
            End Set
        End Property
        
        Public Property m_dLatitude() As Double
            Get
                Return Me.m_dLatitudeField
            End Get
            Set
                Me.m_dLatitudeField = value
            End Set
        End Property
        
        Public Property m_bWebOrderDeliveryOffLine() As Boolean
            Get
                Return Me.m_bWebOrderDeliveryOffLineField
            End Get
            Set
                Me.m_bWebOrderDeliveryOffLineField = value
            End Set
        End Property
        
        Public Property m_bWebOrderCollectionOffline() As Boolean
            Get
                Return Me.m_bWebOrderCollectionOfflineField
            End Get
            Set
                Me.m_bWebOrderCollectionOfflineField = value
            End Set
        End Property
        
        Public Property m_dtLastWebPollDateTime() As Date
            Get
                Return Me.m_dtLastWebPollDateTimeField
            End Get
            Set
                Me.m_dtLastWebPollDateTimeField = value
            End Set
        End Property
        
        Public Property m_iWebOrderingPriceLevel() As Integer
            Get
                Return Me.m_iWebOrderingPriceLevelField
            End Get
            Set
                Me.m_iWebOrderingPriceLevelField = value
            End Set
        End Property
        
        Public Property m_dCollectionMiles() As Double
            Get
                Return Me.m_dCollectionMilesField
            End Get
            Set
                Me.m_dCollectionMilesField = value
            End Set
        End Property
        
        Public Property m_dDeliveryMiles() As Double
            Get
                Return Me.m_dDeliveryMilesField
            End Get
            Set
                Me.m_dDeliveryMilesField = value
            End Set
        End Property
        
        Public Property m_iAllowedMinsBeforeDelSlot() As Integer
            Get
                Return Me.m_iAllowedMinsBeforeDelSlotField
            End Get
            Set
                Me.m_iAllowedMinsBeforeDelSlotField = value
            End Set
        End Property
        
        Public Property m_iMaxCollectionsPerTimeSlot() As Integer
            Get
                Return Me.m_iMaxCollectionsPerTimeSlotField
            End Get
            Set
                Me.m_iMaxCollectionsPerTimeSlotField = value
            End Set
        End Property
        
        Public Property m_iMaxDeliveriesPerTimeSlot() As Integer
            Get
                Return Me.m_iMaxDeliveriesPerTimeSlotField
            End Get
            Set
                Me.m_iMaxDeliveriesPerTimeSlotField = value
            End Set
        End Property
        
        Public Property m_dCollectNotAllowedUnder() As Double
            Get
                Return Me.m_dCollectNotAllowedUnderField
            End Get
            Set
                Me.m_dCollectNotAllowedUnderField = value
            End Set
        End Property
        
        Public Property m_dDeliveryNotAllowedUnder() As Double
            Get
                Return Me.m_dDeliveryNotAllowedUnderField
            End Get
            Set
                Me.m_dDeliveryNotAllowedUnderField = value
            End Set
        End Property
        
        Public Property m_dCollectChargeAmount() As Double
            Get
                Return Me.m_dCollectChargeAmountField
            End Get
            Set
                Me.m_dCollectChargeAmountField = value
            End Set
        End Property
        
        Public Property m_dCollectChargeThreshold() As Double
            Get
                Return Me.m_dCollectChargeThresholdField
            End Get
            Set
                Me.m_dCollectChargeThresholdField = value
            End Set
        End Property
        
        Public Property m_dDeliveryChargeAmount() As Double
            Get
                Return Me.m_dDeliveryChargeAmountField
            End Get
            Set
                Me.m_dDeliveryChargeAmountField = value
            End Set
        End Property
        
        Public Property m_dDeliveryChargeThreshold() As Double
            Get
                Return Me.m_dDeliveryChargeThresholdField
            End Get
            Set
                Me.m_dDeliveryChargeThresholdField = value
            End Set
        End Property
        
        Public Property m_eCollectChargeRule() As eChargeRule
            Get
                Return Me.m_eCollectChargeRuleField
            End Get
            Set
                Me.m_eCollectChargeRuleField = value
            End Set
        End Property
        
        Public Property m_eDeliveryChargeRule() As eChargeRule
            Get
                Return Me.m_eDeliveryChargeRuleField
            End Get
            Set
                Me.m_eDeliveryChargeRuleField = value
            End Set
        End Property
        
        Public Property m_dCollectMinSpend() As Double
            Get
                Return Me.m_dCollectMinSpendField
            End Get
            Set
                Me.m_dCollectMinSpendField = value
            End Set
        End Property
        
        Public Property m_dDeliveryMinSpend() As Double
            Get
                Return Me.m_dDeliveryMinSpendField
            End Get
            Set
                Me.m_dDeliveryMinSpendField = value
            End Set
        End Property
        
        Public Property m_bAllowWebOrderDelivery() As Boolean
            Get
                Return Me.m_bAllowWebOrderDeliveryField
            End Get
            Set
                Me.m_bAllowWebOrderDeliveryField = value
            End Set
        End Property
        
        Public Property m_bAllowWebOrderCollection() As Boolean
            Get
                Return Me.m_bAllowWebOrderCollectionField
            End Get
            Set
                Me.m_bAllowWebOrderCollectionField = value
            End Set
        End Property
        
        Public Property m_dDelServChgPerc() As Double
            Get
                Return Me.m_dDelServChgPercField
            End Get
            Set
                Me.m_dDelServChgPercField = value
            End Set
        End Property
        
        Public Property m_dColServChgPerc() As Double
            Get
                Return Me.m_dColServChgPercField
            End Get
            Set
                Me.m_dColServChgPercField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other array properties, Get returns the stored array reference and Set replaces
        ''' it without copying.
        ''' </summary>
        Public Property m_arrOrderTimes() As cWebOrderTimeCat()
            Get
                Return Me.m_arrOrderTimesField
            End Get
            Set
                Me.m_arrOrderTimesField = value
            End Set
        End Property
        
        Public Property m_arrDeliverySlots() As cWebOrderTimeSlot()
            Get
                Return Me.m_arrDeliverySlotsField
            End Get
            Set
                Me.m_arrDeliverySlotsField = value
            End Set
        End Property
        
        Public Property m_arrCollectionSlots() As cWebOrderTimeSlot()
            Get
                Return Me.m_arrCollectionSlotsField
            End Get
            Set
                Me.m_arrCollectionSlotsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply shape for a request for locations, pairing an error value with an array of
    ''' cWebOrderLocation. As with cGetAdjustmentsResult, both members start as Nothing, and the two
    ''' are not linked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cGetLocationsResult
        
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' When the array element is absent from the XML, this remains Nothing after reading, so
        ''' callers must check for Nothing before iterating.
        ''' </summary>
        Private m_arrLocationsField() As cWebOrderLocation
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_arrLocations() As cWebOrderLocation()
            Get
                Return Me.m_arrLocationsField
            End Get
            Set
                Me.m_arrLocationsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to an at-store status update, carrying an error value, a flag and two status values.
    ''' The flag and both statuses are value types, so they are always written even when an error is
    ''' present. Readers must decide from the error member whether the other three are meaningful.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cUpdateAtStoreStatusResult
        
        Private m_objErrorField As cErrorResult
        
        ''' <summary>
        ''' A plain flag stored as given. This class does not set it.
        ''' </summary>
        Private m_bAPITriggeredField As Boolean
        
        ''' <summary>
        ''' The accept status and order status are separate fields of different types,
        ''' eNumAcceptStatus and eOrderStatus. Nothing here keeps them consistent with each other.
        ''' </summary>
        Private m_eAcceptStatusField As eNumAcceptStatus
        
        Private m_eOrderStatusField As eOrderStatus
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_bAPITriggered() As Boolean
            Get
                Return Me.m_bAPITriggeredField
            End Get
            Set
                Me.m_bAPITriggeredField = value
            End Set
        End Property
        
        Public Property m_eAcceptStatus() As eNumAcceptStatus
            Get
                Return Me.m_eAcceptStatusField
            End Get
            Set
                Me.m_eAcceptStatusField = value
            End Set
        End Property
        
        Public Property m_eOrderStatus() As eOrderStatus
            Get
                Return Me.m_eOrderStatusField
            End Get
            Set
                Me.m_eOrderStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of a web transaction: position values, a description, a line type, quantities, a
    ''' value and a code. Quantity is an Integer while stock quantity and gross value are Decimal,
    ''' which is serialized as xs:decimal and holds decimal fractions exactly. Nothing relates the
    ''' fields: m_iQty 3 with m_dStockQty 1.5 is stored as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cWebTransItem
        
        ''' <summary>
        ''' Long, so it is written as xs:long. The class gives the number no meaning and does not
        ''' check it.
        ''' </summary>
        Private m_lOffsetField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Typed as eWebOrderLineType. A default instance holds the zero value of that type.
        ''' </summary>
        Private m_eLineTypeField As eWebOrderLineType
        
        Private m_iQtyField As Integer
        
        Private m_dStockQtyField As Decimal
        
        ''' <summary>
        ''' Decimal, so an amount such as 2.10 is held exactly and written as a decimal literal.
        ''' Nothing here derives it from the quantity fields.
        ''' </summary>
        Private m_dGrossValueField As Decimal
        
        ''' <summary>
        ''' The line number and the linked line number are independent Integers. Nothing checks that
        ''' a linked number matches another line's m_iLineNum, and 0 is the default for both.
        ''' </summary>
        Private m_iLineNumField As Integer
        
        Private m_iLinkedLineNumField As Integer
        
        Private m_szCodeField As String
        
        ''' <summary>
        ''' An Integer stored without any range or lookup check.
        ''' </summary>
        Private m_iModifierField As Integer
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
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
        
        Public Property m_eLineType() As eWebOrderLineType
            Get
                Return Me.m_eLineTypeField
            End Get
            Set
                Me.m_eLineTypeField = value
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
        
        Public Property m_dStockQty() As Decimal
            Get
                Return Me.m_dStockQtyField
            End Get
            Set
                Me.m_dStockQtyField = value
            End Set
        End Property
        
        Public Property m_dGrossValue() As Decimal
            Get
                Return Me.m_dGrossValueField
            End Get
            Set
                Me.m_dGrossValueField = value
            End Set
        End Property
        
        Public Property m_iLineNum() As Integer
            Get
                Return Me.m_iLineNumField
            End Get
            Set
                Me.m_iLineNumField = value
            End Set
        End Property
        
        Public Property m_iLinkedLineNum() As Integer
            Get
                Return Me.m_iLinkedLineNumField
            End Get
            Set
                Me.m_iLinkedLineNumField = value
            End Set
        End Property
        
        Public Property m_szCode() As String
            Get
                Return Me.m_szCodeField
            End Get
            Set
                Me.m_szCodeField = value
            End Set
        End Property
        
        Public Property m_iModifier() As Integer
            Get
                Return Me.m_iModifierField
            End Get
            Set
                Me.m_iModifierField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of a sales comparison: location, date, till number and three Double figures. It is
    ''' used as the element type of the array in cCompareWebOrderSalesResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cErrorRec
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' A Date that holds DateTime.MinValue until set. Any time-of-day part is kept as given.
        ''' </summary>
        Private m_dtDateField As Date
        
        Private m_iTillNoField As Integer
        
        ''' <summary>
        ''' The three Double figures are stored independently. Nothing computes m_dPLUDiffField from
        ''' the other two: after setting m_dDailySalesPLU to 10 and m_dWebOrderDetPLU to 8,
        ''' m_dPLUDiff stays at 0 until assigned. Whoever fills the row must set all three.
        ''' </summary>
        Private m_dDailySalesPLUField As Double
        
        Private m_dWebOrderDetPLUField As Double
        
        Private m_dPLUDiffField As Double
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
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
        
        Public Property m_dDailySalesPLU() As Double
            Get
                Return Me.m_dDailySalesPLUField
            End Get
            Set
                Me.m_dDailySalesPLUField = value
            End Set
        End Property
        
        Public Property m_dWebOrderDetPLU() As Double
            Get
                Return Me.m_dWebOrderDetPLUField
            End Get
            Set
                Me.m_dWebOrderDetPLUField = value
            End Set
        End Property
        
        Public Property m_dPLUDiff() As Double
            Get
                Return Me.m_dPLUDiffField
            End Get
            Set
                Me.m_dPLUDiffField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of a sales comparison: an error flag, an error message and an array of cErrorRec
    ''' rows. The three members are not linked, so a caller should check the flag and allow for a
    ''' Nothing array as separate conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cCompareWebOrderSalesResult
        
        ''' <summary>
        ''' Defaults to False and is always written to XML. m_szErrorField is Nothing by default and
        ''' is left out of the XML while Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing until assigned. An absent element reads back as Nothing and an empty wrapper
        ''' element reads back as a zero-length array.
        ''' </summary>
        Private m_arrErrorsField() As cErrorRec
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
        
        Public Property m_arrErrors() As cErrorRec()
            Get
                Return Me.m_arrErrorsField
            End Get
            Set
                Me.m_arrErrorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of a sales fix, with only an error flag and message and no rows. The flag and message
    ''' are set independently, so a True flag with a Nothing message can occur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://weborders.example/WebOrdersAPI/")>  _
    Public Class cFixWebOrderSalesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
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
