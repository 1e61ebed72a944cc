' Defines the XML-serializable data shapes exchanged by the web orders service: order detail
' lines, payments, adjustments, vouchers, footers, customer details, and the result objects
' returned by each operation. Every class is a set of private fields, each exposed through a
' public read/write property with no logic. XmlSerializer maps each property to an element named
' exactly like the property, inside the namespace set by XmlTypeAttribute. Results nest one
' another: cCheckVoucherCodeResult holds a cCalcAdjustmentsResult, which holds
' cCalcAdjustmentsItemResult entries, which in turn hold cCalcAdjustmentsPluInfoResult entries.
' cAddOrderResult reuses the same item type. Most results report failure through a cErrorResult,
' while cCancelOrderResult and cSetLocationStatusResult carry a Boolean flag and a message string
' directly.
Namespace WebOrdersAPI

    ''' <summary>
    ''' One order line. The attribute stack, repeated on every class below, marks the type as
    ''' tool-produced and allows runtime serialization of its private fields. It also makes the
    ''' debugger step over its accessors, keeps the designer from opening it as a component, and
    ''' places its XML type in the service namespace. Changing that namespace on one class alone
    ''' changes the qualified names it reads and writes, so documents in the old namespace would no
    ''' longer bind to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cWebOrderDetailRec

        ''' <summary>
        ''' Backing store for m_lPluNo. The Serializable attribute makes runtime serializers record
        ''' private fields by name, while XmlSerializer looks only at the public properties.
        ''' Renaming a field therefore breaks a different path than renaming a property.
        ''' </summary>
        Private m_lPluNoField As Long

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Kept as a separate value beside m_dQty. Both are Double, so a quantity such as 0.1 is
        ''' stored as the nearest binary fraction, and comparing the two should allow a small
        ''' tolerance rather than use =.
        ''' </summary>
        Private m_dInitQtyField As Double

        Private m_dQtyField As Double

        ''' <summary>
        ''' Gross, net and VAT are three independent Doubles; nothing here keeps m_dGross equal to
        ''' m_dNet plus m_dVat. Any code relying on that must check it itself, rounding first,
        ''' because for example 0.1 + 0.2 as Doubles gives 0.30000000000000004.
        ''' </summary>
        Private m_dGrossField As Double

        Private m_dNetField As Double

        Private m_dVatField As Double

        ''' <summary>
        ''' Nothing in this class fixes the scale of this rate, whether a whole percentage or a
        ''' fraction. It is a Double here, while cAddOrderTax.m_dTaxRate is a Decimal and
        ''' cAddOrderResult.m_iDefaultTaxRate is an Integer, so moving a rate between them needs an
        ''' explicit conversion under Option Strict.
        ''' </summary>
        Private m_dVatRateField As Double

        ''' <summary>
        ''' Same Long type as cAddOrderTax.m_lTaxNo, so a line's tax number can be compared with a
        ''' tax entry without conversion.
        ''' </summary>
        Private m_lTaxNoField As Long

        ''' <summary>
        ''' A 64-bit Long, whereas cAddOrderTax.m_iLineNum is a 32-bit Integer. Matching a tax entry
        ''' to this line needs a conversion, and CInt on a value above 2147483647 throws
        ''' OverflowException.
        ''' </summary>
        Private m_lLineNumField As Long

        ''' <summary>
        ''' Same Long type as m_lLineNum, so it compares against another record's line number
        ''' directly. Because XmlSerializer always writes value-type members, an unset link is sent
        ''' as 0 rather than omitted, and 0 cannot be told apart from a real value of 0.
        ''' </summary>
        Private m_lLinkedLineNumField As Long

        ''' <summary>
        ''' Double held independently of m_dGross and m_dNet; this class does not record whether the
        ''' discount is already deducted from either of them.
        ''' </summary>
        Private m_dDiscField As Double

        ''' <summary>
        ''' Integer (32-bit), unlike the Long identifiers around it, so copying a Long into it needs
        ''' CInt and can overflow.
        ''' </summary>
        Private m_iModifierNoField As Integer

        ''' <summary>
        ''' Defaults to False on a new instance. Since Boolean members are always serialized, a
        ''' record built without setting this is sent as an explicit False.
        ''' </summary>
        Private m_bSalesRecordedField As Boolean

        ''' <summary>
        ''' Each public property below is a pass-through to its backing field. XmlSerializer uses
        ''' the property name, including the m_ prefix, as the element name, so renaming any
        ''' property changes the XML it reads and writes.
        ''' </summary>
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property

        ''' <summary>
        ''' String properties start as Nothing. XmlSerializer omits a Nothing string on output and
        ''' leaves the property Nothing when the element is absent, so readers must handle Nothing
        ''' as well as an empty string.
        ''' </summary>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Paired with m_dQty below. Neither setter checks the other, so a quantity larger than the
        ''' initial quantity, or a negative one, is stored as given.
        ''' </summary>
        Public Property m_dInitQty() As Double
            Get
                Return Me.m_dInitQtyField
            End Get
            Set
                Me.m_dInitQtyField = value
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

        Public Property m_dGross() As Double
            Get
                Return Me.m_dGrossField
            End Get
            Set
                Me.m_dGrossField = value
            End Set
        End Property

        Public Property m_dNet() As Double
            Get
                Return Me.m_dNetField
            End Get
            Set
                Me.m_dNetField = value
            End Set
        End Property

        Public Property m_dVat() As Double
            Get
                Return Me.m_dVatField
            End Get
            Set
                Me.m_dVatField = value
            End Set
        End Property

        Public Property m_dVatRate() As Double
            Get
                Return Me.m_dVatRateField
            End Get
            Set
                Me.m_dVatRateField = value
            End Set
        End Property

        Public Property m_lTaxNo() As Long
            Get
                Return Me.m_lTaxNoField
            End Get
            Set
                Me.m_lTaxNoField = value
            End Set
        End Property

        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property

        Public Property m_lLinkedLineNum() As Long
            Get
                Return Me.m_lLinkedLineNumField
            End Get
            Set
                Me.m_lLinkedLineNumField = value
            End Set
        End Property

        Public Property m_dDisc() As Double
            Get
                Return Me.m_dDiscField
            End Get
            Set
                Me.m_dDiscField = value
            End Set
        End Property

        Public Property m_iModifierNo() As Integer
            Get
                Return Me.m_iModifierNoField
            End Get
            Set
                Me.m_iModifierNoField = value
            End Set
        End Property

        Public Property m_bSalesRecorded() As Boolean
            Get
                Return Me.m_bSalesRecordedField
            End Get
            Set
                Me.m_bSalesRecordedField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One payment line, pairing a media number with a card number string and the amount taken.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cWebOrderPaymentsRec

        ''' <summary>
        ''' Same Long type as other numeric identifiers in this file, so it can be compared or
        ''' stored without conversion.
        ''' </summary>
        Private m_lMediaNoField As Long

        ''' <summary>
        ''' Kept as a String, so leading zeros and spacing survive serialization unchanged, which a
        ''' numeric type would not keep. It is omitted from the XML when Nothing.
        ''' </summary>
        Private m_szCardNoField As String

        ''' <summary>
        ''' Double amount. Summing several payments to compare with an order total can differ in the
        ''' last binary digit, so round both sides to the currency's precision before testing
        ''' equality.
        ''' </summary>
        Private m_dTakingsField As Double

        Public Property m_lMediaNo() As Long
            Get
                Return Me.m_lMediaNoField
            End Get
            Set
                Me.m_lMediaNoField = value
            End Set
        End Property

        Public Property m_szCardNo() As String
            Get
                Return Me.m_szCardNoField
            End Get
            Set
                Me.m_szCardNoField = value
            End Set
        End Property

        Public Property m_dTakings() As Double
            Get
                Return Me.m_dTakingsField
            End Get
            Set
                Me.m_dTakingsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One adjustment applied to an order: a number, a description and a total value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cWebOrderAdjustmentRec

        ''' <summary>
        ''' Spelled m_lAdjustmentNo here but m_lAdjustMentNo, with a capital M, on
        ''' cCalcAdjustmentsItemResult. XML element names are case-sensitive, so the two serialize
        ''' under different names, and mapping code must use each spelling exactly.
        ''' </summary>
        Private m_lAdjustmentNoField As Long

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Double total with no sign rule enforced here; a discount and a charge are told apart
        ''' only by whatever convention the producer applies.
        ''' </summary>
        Private m_dTotalValueField As Double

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

        Public Property m_dTotalValue() As Double
            Get
                Return Me.m_dTotalValueField
            End Get
            Set
                Me.m_dTotalValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One voucher applied to an order, carrying both its numeric voucher number and its string
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cWebOrderVouchersRec

        ''' <summary>
        ''' Same Long type as cWebOrderAdjustmentRec.m_lAdjustmentNo, so the two can be matched
        ''' without conversion.
        ''' </summary>
        Private m_lAdjustmentField As Long

        Private m_lVoucherNoField As Long

        ''' <summary>
        ''' Held separately from m_lVoucherNo; nothing here keeps the code and the number consistent
        ''' with each other.
        ''' </summary>
        Private m_szVoucherCodeField As String

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Double, while cCheckVoucherCodeResult.m_dVal is a Decimal. Copying between them needs
        ''' CDec or CDbl under Option Strict, and CDec of the Double 0.1 yields exactly 0.1 because
        ''' the conversion rounds to 15 significant digits.
        ''' </summary>
        Private m_dDiscountField As Double

        Public Property m_lAdjustment() As Long
            Get
                Return Me.m_lAdjustmentField
            End Get
            Set
                Me.m_lAdjustmentField = value
            End Set
        End Property

        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
            End Set
        End Property

        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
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

        Public Property m_dDiscount() As Double
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One footer line of receipt text with its line number and a flags value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cWebOrderFooterRec

        ''' <summary>
        ''' Named m_lLineNo here but m_lLineNum on cWebOrderDetailRec. Since element names come from
        ''' property names, the two are written under different element names.
        ''' </summary>
        Private m_lLineNoField As Long

        Private m_szReceiptTextField As String

        ''' <summary>
        ''' Long, so it can hold any 64-bit value. This class gives no meaning to individual values
        ''' and performs no masking.
        ''' </summary>
        Private m_lFlags1Field As Long

        Public Property m_lLineNo() As Long
            Get
                Return Me.m_lLineNoField
            End Get
            Set
                Me.m_lLineNoField = value
            End Set
        End Property

        Public Property m_szReceiptText() As String
            Get
                Return Me.m_szReceiptTextField
            End Get
            Set
                Me.m_szReceiptTextField = value
            End Set
        End Property

        Public Property m_lFlags1() As Long
            Get
                Return Me.m_lFlags1Field
            End Get
            Set
                Me.m_lFlags1Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of adding a payment. m_dTotalPayment and m_bComplete are set independently, and
    ''' nothing in this class derives completion from the total.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cAddPaymentResult

        ''' <summary>
        ''' Nothing until assigned. XmlSerializer omits it when Nothing and leaves it Nothing when
        ''' the element is absent, so callers must test for Nothing before reading its members. The
        ''' same holds for every m_objError below.
        ''' </summary>
        Private m_objErrorField As cErrorResult

        Private m_dTotalPaymentField As Double

        ''' <summary>
        ''' Defaults to False, so a result whose producer never set it reads as not complete.
        ''' </summary>
        Private m_bCompleteField As Boolean

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_dTotalPayment() As Double
            Get
                Return Me.m_dTotalPaymentField
            End Get
            Set
                Me.m_dTotalPaymentField = value
            End Set
        End Property

        Public Property m_bComplete() As Boolean
            Get
                Return Me.m_bCompleteField
            End Get
            Set
                Me.m_bCompleteField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of marking orders as polled. It carries no data beyond the error, so the outcome is
    ''' conveyed only through m_objError.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cSetOrdersPolledResult

        Private m_objErrorField As cErrorResult

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of fetching web orders: an error object and an array of order records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cGetWebOrdersResult

        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' The array is written as a wrapper element with one child per record. A Nothing array is
        ''' omitted and stays Nothing after reading, while an empty wrapper gives a zero-length
        ''' array, so callers should treat both as no orders.
        ''' </summary>
        Private m_arrRecsField() As cWebOrderRec

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_arrRecs() As cWebOrderRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Poll result whose only member is the error object, so callers learn the outcome only from
    ''' m_objError.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cPollResult

        Private m_objErrorField As cErrorResult

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of calculating adjustments. Its m_objError reports a failure of the call as a whole,
    ''' while each item in m_arrAdjustmentResult has its own m_bError and m_szError, so individual
    ''' adjustments can fail while others succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cCalcAdjustmentsResult

        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Nothing unless assigned. Iterate with a Nothing check, because a For Each over a Nothing
        ''' array throws NullReferenceException.
        ''' </summary>
        Private m_arrAdjustmentResultField() As cCalcAdjustmentsItemResult

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_arrAdjustmentResult() As cCalcAdjustmentsItemResult()
            Get
                Return Me.m_arrAdjustmentResultField
            End Get
            Set
                Me.m_arrAdjustmentResultField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One calculated adjustment, with its own error flag and message and the per-PLU breakdown in
    ''' m_arrPluInfo. The same type also appears in cAddOrderResult.m_arrAdjustment, so changing it
    ''' changes both results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cCalcAdjustmentsItemResult

        ''' <summary>
        ''' Note the capital M. The element is named m_lAdjustMentNo, not m_lAdjustmentNo as on
        ''' cWebOrderAdjustmentRec.
        ''' </summary>
        Private m_lAdjustMentNoField As Long

        Private m_szDescriptionField As String

        ''' <summary>
        ''' The two Booleans below default to False, and both are always serialized, so an item
        ''' whose producer leaves them unset reads as a normal, taxable adjustment.
        ''' </summary>
        Private m_bServiceChargeField As Boolean

        Private m_bIgnoreInTaxCalculationsField As Boolean

        ''' <summary>
        ''' Double value of the adjustment, separate from the per-PLU m_dDiscVal entries; nothing
        ''' here keeps this value equal to their sum.
        ''' </summary>
        Private m_dValueField As Double

        ''' <summary>
        ''' Integer quantity, whereas order lines use Double quantities. Converting a Double with
        ''' CInt rounds half to even: CInt(1.5) gives 2 and CInt(2.5) also gives 2, so fractional
        ''' quantities do not survive the trip.
        ''' </summary>
        Private m_iQtyField As Integer

        ''' <summary>
        ''' Message for this item only. m_bError defaults to False, so set the flag together with
        ''' the message, otherwise the item still reads as successful.
        ''' </summary>
        Private m_szErrorField As String

        Private m_bErrorField As Boolean

        ''' <summary>
        ''' Per-PLU detail for this adjustment; Nothing unless assigned, so check before iterating.
        ''' </summary>
        Private m_arrPluInfoField() As cCalcAdjustmentsPluInfoResult

        Public Property m_lAdjustMentNo() As Long
            Get
                Return Me.m_lAdjustMentNoField
            End Get
            Set
                Me.m_lAdjustMentNoField = value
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

        Public Property m_bServiceCharge() As Boolean
            Get
                Return Me.m_bServiceChargeField
            End Get
            Set
                Me.m_bServiceChargeField = value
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

        Public Property m_dValue() As Double
            Get
                Return Me.m_dValueField
            End Get
            Set
                Me.m_dValueField = value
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

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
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

        Public Property m_arrPluInfo() As cCalcAdjustmentsPluInfoResult()
            Get
                Return Me.m_arrPluInfoField
            End Get
            Set
                Me.m_arrPluInfoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Breakdown of one adjustment against one PLU: the PLU number, the discount value on it, a key
    ''' string and a description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cCalcAdjustmentsPluInfoResult

        ''' <summary>
        ''' Same Long type as cWebOrderDetailRec.m_lPluNo, so detail lines can be matched to these
        ''' entries without conversion.
        ''' </summary>
        Private m_lPluNoField As Long

        ''' <summary>
        ''' Double discount for this PLU. Summing these entries to reconcile with the parent's
        ''' m_dValue needs rounding, because of binary floating-point error.
        ''' </summary>
        Private m_dDiscValField As Double

        ''' <summary>
        ''' Plain string with no format enforced here; it is omitted from the XML when Nothing.
        ''' </summary>
        Private m_szKeyField As String

        Private m_szDescriptionField As String

        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property

        Public Property m_dDiscVal() As Double
            Get
                Return Me.m_dDiscValField
            End Get
            Set
                Me.m_dDiscValField = value
            End Set
        End Property

        Public Property m_szKey() As String
            Get
                Return Me.m_szKeyField
            End Get
            Set
                Me.m_szKeyField = value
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
    End Class

    ''' <summary>
    ''' Result of checking a voucher code. It holds an error object, the adjustment the voucher
    ''' would produce, the expiry date split into three Integers, usage counters, an offset with its
    ''' type, and the voucher value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cCheckVoucherCodeResult

        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Nested result of the adjustment calculation. It carries its own m_objError, so a voucher
        ''' check can report two separate errors, and both objects may be Nothing.
        ''' </summary>
        Private m_objAdjustmentField As cCalcAdjustmentsResult

        Private m_lVoucherNoField As Long

        ''' <summary>
        ''' Day, month and year are separate Integers that all default to 0. New
        ''' DateTime(m_iExpireYear, m_iExpireMonth, m_iExpireDay) with all three at 0 throws
        ''' ArgumentOutOfRangeException, so check for zeros before building a date.
        ''' </summary>
        Private m_iExpireDayField As Integer

        Private m_iExpireMonthField As Integer

        Private m_iExpireYearField As Integer

        ''' <summary>
        ''' Remaining count as a Long. It is stored independently of m_lUsedCount and
        ''' m_lRedemptionTimesAllowed, and nothing keeps it equal to their difference.
        ''' </summary>
        Private m_lRemainField As Long

        ''' <summary>
        ''' Its values are interpreted only together with m_lOffset below; the two are set
        ''' separately, and neither setter validates the other.
        ''' </summary>
        Private m_eOffsetTypeField As eVoucherOffsetType

        Private m_lOffsetField As Long

        ''' <summary>
        ''' Decimal despite the d prefix that marks Doubles elsewhere in this file. Assigning a
        ''' Double needs CDec under Option Strict, while adding it to a Double in an expression
        ''' yields a Double.
        ''' </summary>
        Private m_dValField As Decimal

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Used count and allowed redemptions are both Long, so comparisons such as m_lUsedCount
        ''' &lt; m_lRedemptionTimesAllowed need no conversion. Both are 0 when unset, which this
        ''' class cannot tell apart from a real 0.
        ''' </summary>
        Private m_lUsedCountField As Long

        Private m_lRedemptionTimesAllowedField As Long

        ''' <summary>
        ''' Typed as eVoucherRedemptionAllowedType, so XmlSerializer writes the member's name rather
        ''' than a number.
        ''' </summary>
        Private m_eAllowedTypeField As eVoucherRedemptionAllowedType

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_objAdjustment() As cCalcAdjustmentsResult
            Get
                Return Me.m_objAdjustmentField
            End Get
            Set
                Me.m_objAdjustmentField = value
            End Set
        End Property

        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
            End Set
        End Property

        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property

        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property

        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property

        Public Property m_lRemain() As Long
            Get
                Return Me.m_lRemainField
            End Get
            Set
                Me.m_lRemainField = value
            End Set
        End Property

        Public Property m_eOffsetType() As eVoucherOffsetType
            Get
                Return Me.m_eOffsetTypeField
            End Get
            Set
                Me.m_eOffsetTypeField = value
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

        Public Property m_dVal() As Decimal
            Get
                Return Me.m_dValField
            End Get
            Set
                Me.m_dValField = value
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

        Public Property m_lUsedCount() As Long
            Get
                Return Me.m_lUsedCountField
            End Get
            Set
                Me.m_lUsedCountField = value
            End Set
        End Property

        Public Property m_lRedemptionTimesAllowed() As Long
            Get
                Return Me.m_lRedemptionTimesAllowedField
            End Get
            Set
                Me.m_lRedemptionTimesAllowedField = value
            End Set
        End Property

        Public Property m_eAllowedType() As eVoucherRedemptionAllowedType
            Get
                Return Me.m_eAllowedTypeField
            End Get
            Set
                Me.m_eAllowedTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One stored voucher: its code, number, description, owning customer number, the issue date
    ''' split into three Integers, and the issue location.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cVoucherCodeRec

        Private m_szVoucherCodeField As String

        Private m_lVoucherNoField As Long

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Same Long type as cAddOrderResult.m_lCustomerNo, so vouchers can be matched to an
        ''' order's customer directly.
        ''' </summary>
        Private m_lCustomerNoField As Long

        ''' <summary>
        ''' Issue day, month and year default to 0 like the expiry fields on
        ''' cCheckVoucherCodeResult, so validate them before passing them to a DateTime constructor,
        ''' which rejects 0 for every part.
        ''' </summary>
        Private m_iIssueDayField As Integer

        Private m_iIssueMonthField As Integer

        Private m_iIssueYearField As Integer

        Private m_szIssueLocationField As String

        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
            End Set
        End Property

        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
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

        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = value
            End Set
        End Property

        Public Property m_iIssueDay() As Integer
            Get
                Return Me.m_iIssueDayField
            End Get
            Set
                Me.m_iIssueDayField = value
            End Set
        End Property

        Public Property m_iIssueMonth() As Integer
            Get
                Return Me.m_iIssueMonthField
            End Get
            Set
                Me.m_iIssueMonthField = value
            End Set
        End Property

        Public Property m_iIssueYear() As Integer
            Get
                Return Me.m_iIssueYearField
            End Get
            Set
                Me.m_iIssueYearField = value
            End Set
        End Property

        Public Property m_szIssueLocation() As String
            Get
                Return Me.m_szIssueLocationField
            End Get
            Set
                Me.m_szIssueLocationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of listing vouchers: an error object and an array of cVoucherCodeRec.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cListVouchersResult

        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Nothing unless assigned. A Nothing array is omitted on output, so treat Nothing the same
        ''' as an empty list.
        ''' </summary>
        Private m_arrVouchersField() As cVoucherCodeRec

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_arrVouchers() As cVoucherCodeRec()
            Get
                Return Me.m_arrVouchersField
            End Get
            Set
                Me.m_arrVouchersField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Cancel result reporting failure through a Boolean and a message instead of a cErrorResult.
    ''' m_bError defaults to False, so a result where only m_szError was filled still reads as
    ''' success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cCancelOrderResult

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

    ''' <summary>
    ''' Same flag-and-message shape as cCancelOrderResult, with the same rule: set m_bError whenever
    ''' m_szError describes a failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cSetLocationStatusResult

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

    ''' <summary>
    ''' One tax entry for an order, tied to a line by an Integer line number and carrying a Decimal
    ''' rate and a Decimal amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cAddOrderTax

        ''' <summary>
        ''' Integer, while cWebOrderDetailRec.m_lLineNum is a Long. Widening the Integer to Long for
        ''' comparison is always safe, but narrowing the Long with CInt can overflow.
        ''' </summary>
        Private m_iLineNumField As Integer

        Private m_lTaxNoField As Long

        ''' <summary>
        ''' Rate and amount are Decimal, so sums of tax entries are exact to the decimal digit,
        ''' unlike the Double VAT fields on order lines.
        ''' </summary>
        Private m_dTaxRateField As Decimal

        Private m_dTaxField As Decimal

        Public Property m_iLineNum() As Integer
            Get
                Return Me.m_iLineNumField
            End Get
            Set
                Me.m_iLineNumField = value
            End Set
        End Property

        Public Property m_lTaxNo() As Long
            Get
                Return Me.m_lTaxNoField
            End Get
            Set
                Me.m_lTaxNoField = value
            End Set
        End Property

        Public Property m_dTaxRate() As Decimal
            Get
                Return Me.m_dTaxRateField
            End Get
            Set
                Me.m_dTaxRateField = value
            End Set
        End Property

        Public Property m_dTax() As Decimal
            Get
                Return Me.m_dTaxField
            End Get
            Set
                Me.m_dTaxField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of adding an order. Besides the error object, it returns the order and batch numbers,
    ''' loyalty figures, the calculated adjustments and taxes, and the tax settings that shaped
    ''' them. Amounts mix Double and Decimal, so combining them needs explicit conversions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cAddOrderResult

        Private m_objErrorField As cErrorResult

        Private m_lOrderNoField As Long

        Private m_lOrderBatchNoField As Long

        ''' <summary>
        ''' VAT number as a String, so any letters or leading zeros in it are kept as given.
        ''' </summary>
        Private m_szVatNoField As String

        ''' <summary>
        ''' Uses an s prefix rather than sz but is an ordinary String. It holds a single value, and
        ''' this class does not define how several addresses would be separated.
        ''' </summary>
        Private m_sLocationEmailsField As String

        ''' <summary>
        ''' Double distance with no unit fixed in this class.
        ''' </summary>
        Private m_dDistanceFromStoreField As Double

        Private m_lReportNoField As Long

        Private m_szMailFromAddressField As String

        Private m_bMailSendResultField As Boolean

        ''' <summary>
        ''' Loyalty scheme and the three point counts are Long values set independently. Nothing
        ''' keeps m_lPointsBalance consistent with gained minus used.
        ''' </summary>
        Private m_lLoyaltySchemeField As Long

        Private m_lPointsGainedField As Long

        Private m_lPointsUsedField As Long

        Private m_lPointsBalanceField As Long

        Private m_lCustomerNoField As Long

        Private m_dLoyaltyCashBalanceField As Double

        ''' <summary>
        ''' Same item type as cCalcAdjustmentsResult.m_arrAdjustmentResult, so each entry carries
        ''' its own error flag, and the whole array may be Nothing.
        ''' </summary>
        Private m_arrAdjustmentField() As cCalcAdjustmentsItemResult

        ''' <summary>
        ''' Double, while m_dSaleTotal below is Decimal. Under Option Strict, subtracting this from
        ''' the sale total and storing the result back needs CDec.
        ''' </summary>
        Private m_dTotalDiscountField As Double

        Private m_dSaleTotalField As Decimal

        ''' <summary>
        ''' Nothing unless assigned. Each entry links to a line through an Integer m_iLineNum.
        ''' </summary>
        Private m_arrTaxesField() As cAddOrderTax

        ''' <summary>
        ''' The tax setting Booleans below default to False and are always serialized, so a producer
        ''' that never sets them reports every option as off.
        ''' </summary>
        Private m_bUseSimpleTaxSystemField As Boolean

        Private m_bTaxCalcOnAdjustedValueField As Boolean

        ''' <summary>
        ''' Integer rate, so it can only express whole values. The rate fields elsewhere are Double
        ''' or Decimal, so a rate such as 17.5 cannot be carried here.
        ''' </summary>
        Private m_iDefaultTaxRateField As Integer

        Private m_bUseTaxRoundingOnEachPLUField As Boolean

        ''' <summary>
        ''' Double total of tips, held separately from m_dSaleTotal; this class does not state
        ''' whether tips are included in it.
        ''' </summary>
        Private m_dTotalTipsField As Double

        ''' <summary>
        ''' Price level and seating area are Integers that default to 0 when unset.
        ''' </summary>
        Private m_iPriceLevelField As Integer

        Private m_iSeatingAreaField As Integer

        Private m_szFeedbackCodeField As String

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_lOrderNo() As Long
            Get
                Return Me.m_lOrderNoField
            End Get
            Set
                Me.m_lOrderNoField = value
            End Set
        End Property

        Public Property m_lOrderBatchNo() As Long
            Get
                Return Me.m_lOrderBatchNoField
            End Get
            Set
                Me.m_lOrderBatchNoField = value
            End Set
        End Property

        Public Property m_szVatNo() As String
            Get
                Return Me.m_szVatNoField
            End Get
            Set
                Me.m_szVatNoField = value
            End Set
        End Property

        Public Property m_sLocationEmails() As String
            Get
                Return Me.m_sLocationEmailsField
            End Get
            Set
                Me.m_sLocationEmailsField = value
            End Set
        End Property

        Public Property m_dDistanceFromStore() As Double
            Get
                Return Me.m_dDistanceFromStoreField
            End Get
            Set
                Me.m_dDistanceFromStoreField = value
            End Set
        End Property

        Public Property m_lReportNo() As Long
            Get
                Return Me.m_lReportNoField
            End Get
            Set
                Me.m_lReportNoField = value
            End Set
        End Property

        Public Property m_szMailFromAddress() As String
            Get
                Return Me.m_szMailFromAddressField
            End Get
            Set
                Me.m_szMailFromAddressField = value
            End Set
        End Property

        Public Property m_bMailSendResult() As Boolean
            Get
                Return Me.m_bMailSendResultField
            End Get
            Set
                Me.m_bMailSendResultField = value
            End Set
        End Property

        Public Property m_lLoyaltyScheme() As Long
            Get
                Return Me.m_lLoyaltySchemeField
            End Get
            Set
                Me.m_lLoyaltySchemeField = value
            End Set
        End Property

        Public Property m_lPointsGained() As Long
            Get
                Return Me.m_lPointsGainedField
            End Get
            Set
                Me.m_lPointsGainedField = value
            End Set
        End Property

        Public Property m_lPointsUsed() As Long
            Get
                Return Me.m_lPointsUsedField
            End Get
            Set
                Me.m_lPointsUsedField = value
            End Set
        End Property

        Public Property m_lPointsBalance() As Long
            Get
                Return Me.m_lPointsBalanceField
            End Get
            Set
                Me.m_lPointsBalanceField = value
            End Set
        End Property

        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = value
            End Set
        End Property

        Public Property m_dLoyaltyCashBalance() As Double
            Get
                Return Me.m_dLoyaltyCashBalanceField
            End Get
            Set
                Me.m_dLoyaltyCashBalanceField = value
            End Set
        End Property

        Public Property m_arrAdjustment() As cCalcAdjustmentsItemResult()
            Get
                Return Me.m_arrAdjustmentField
            End Get
            Set
                Me.m_arrAdjustmentField = value
            End Set
        End Property

        Public Property m_dTotalDiscount() As Double
            Get
                Return Me.m_dTotalDiscountField
            End Get
            Set
                Me.m_dTotalDiscountField = value
            End Set
        End Property

        Public Property m_dSaleTotal() As Decimal
            Get
                Return Me.m_dSaleTotalField
            End Get
            Set
                Me.m_dSaleTotalField = value
            End Set
        End Property

        Public Property m_arrTaxes() As cAddOrderTax()
            Get
                Return Me.m_arrTaxesField
            End Get
            Set
                Me.m_arrTaxesField = value
            End Set
        End Property

        Public Property m_bUseSimpleTaxSystem() As Boolean
            Get
                Return Me.m_bUseSimpleTaxSystemField
            End Get
            Set
                Me.m_bUseSimpleTaxSystemField = value
            End Set
        End Property

        Public Property m_bTaxCalcOnAdjustedValue() As Boolean
            Get
                Return Me.m_bTaxCalcOnAdjustedValueField
            End Get
            Set
                Me.m_bTaxCalcOnAdjustedValueField = value
            End Set
        End Property

        Public Property m_iDefaultTaxRate() As Integer
            Get
                Return Me.m_iDefaultTaxRateField
            End Get
            Set
                Me.m_iDefaultTaxRateField = value
            End Set
        End Property

        Public Property m_bUseTaxRoundingOnEachPLU() As Boolean
            Get
                Return Me.m_bUseTaxRoundingOnEachPLUField
            End Get
            Set
                Me.m_bUseTaxRoundingOnEachPLUField = value
            End Set
        End Property

        Public Property m_dTotalTips() As Double
            Get
                Return Me.m_dTotalTipsField
            End Get
            Set
                Me.m_dTotalTipsField = value
            End Set
        End Property

        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property

        Public Property m_iSeatingArea() As Integer
            Get
                Return Me.m_iSeatingAreaField
            End Get
            Set
                Me.m_iSeatingAreaField = value
            End Set
        End Property

        Public Property m_szFeedbackCode() As String
            Get
                Return Me.m_szFeedbackCodeField
            End Get
            Set
                Me.m_szFeedbackCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Customer name and address for an order. Every member is a String that may be Nothing, and
    ''' each is omitted from the XML when Nothing, so consumers must not assume any part of the
    ''' address is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cOrderCustomerDetails

        Private m_szForenameField As String

        Private m_szSurnameField As String

        Private m_szCompanyNameField As String

        Private m_szBuildingNameField As String

        Private m_szAddress1Field As String

        Private m_szAddress2Field As String

        Private m_szAddress3Field As String

        Private m_szAddress4Field As String

        ''' <summary>
        ''' Postcode, phone and e-mail are plain Strings with no format check in this class.
        ''' </summary>
        Private m_szPostcodeField As String

        Private m_szPhoneField As String

        Private m_szEMailField As String

        Public Property m_szForename() As String
            Get
                Return Me.m_szForenameField
            End Get
            Set
                Me.m_szForenameField = value
            End Set
        End Property

        Public Property m_szSurname() As String
            Get
                Return Me.m_szSurnameField
            End Get
            Set
                Me.m_szSurnameField = value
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

        Public Property m_szBuildingName() As String
            Get
                Return Me.m_szBuildingNameField
            End Get
            Set
                Me.m_szBuildingNameField = value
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

        Public Property m_szPhone() As String
            Get
                Return Me.m_szPhoneField
            End Get
            Set
                Me.m_szPhoneField = value
            End Set
        End Property

        Public Property m_szEMail() As String
            Get
                Return Me.m_szEMailField
            End Get
            Set
                Me.m_szEMailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of adding a delivery location: an error object and the stored address record, both
    ''' Nothing unless the producer sets them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://pos-vendor.example/WebOrdersAPI/")> _
    Public Class cAddDeliveryLocationResult

        Private m_objErrorField As cErrorResult

        ''' <summary>
        ''' Typed as cDeliveryAddressInfo and omitted from the XML when Nothing, so test for Nothing
        ''' before using it even when m_objError reports no failure.
        ''' </summary>
        Private m_objLocationAddressRecField As cDeliveryAddressInfo

        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property

        Public Property m_objLocationAddressRec() As cDeliveryAddressInfo
            Get
                Return Me.m_objLocationAddressRecField
            End Get
            Set
                Me.m_objLocationAddressRecField = value
            End Set
        End Property
    End Class

End Namespace
