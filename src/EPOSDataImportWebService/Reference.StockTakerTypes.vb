' Declares the data classes exchanged as XML with a stock-taking SOAP web service: supplier,
' product, order header, order line and stock count records, plus result wrappers that carry them.
' Every class is a plain set of public read/write properties over private backing fields, so
' XmlSerializer writes each property as an element named exactly after the property, in
' declaration order, inside the namespace set by XmlType. Each result class starts with the same
' m_bError and m_szError pair, and the supplier, order and product list results add m_lLastID and
' m_bEOF beside their record array. The classes hold no logic and call nothing, so they share no
' state and need no call order. Renaming, retyping or reordering a property changes the XML and
' must be matched by the other side of the exchange.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' Each class in this file carries the same attribute set. XmlType puts the type in the
    ''' service's XML namespace, so element and type names resolve against that schema rather than
    ''' an empty namespace. Serializable lets runtime formatters copy the private fields directly.
    ''' DebuggerStepThrough makes the debugger skip the trivial property bodies.
    ''' DesignerCategory("code") stops Visual Studio from opening a designer for the class.
    ''' XmlSerializer also needs a public parameterless constructor, which the implicit default
    ''' constructor of each class provides.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTakerSupplierRec
        
        ''' <summary>
        ''' The string fields of this record start as Nothing. XmlSerializer omits an element for a
        ''' Nothing string when writing, and a missing element on reading leaves the field Nothing,
        ''' so code using these values must allow for Nothing as well as an empty string.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szSupplierField As String
        
        Private m_szDescriptionField As String
        
        Private m_bInUseField As Boolean
        
        ''' <summary>
        ''' Doubles are written by XmlSerializer in culture-invariant form with a dot as the decimal
        ''' separator, so a discount of 12.5 travels as "12.5" whatever the machine's regional
        ''' settings. No range is checked here, so negative or very large values pass through
        ''' unchanged.
        ''' </summary>
        Private m_dDiscountField As Double
        
        ''' <summary>
        ''' The Boolean flags below default to False, and an absent element on reading also leaves
        ''' them False. A record that never had a flag set and one that was explicitly sent False
        ''' therefore look the same after a round trip.
        ''' </summary>
        Private m_bFixedProductDiscountField As Boolean
        
        Private m_bLockPriceField As Boolean
        
        Private m_bIgnoreVATField As Boolean
        
        Private m_bHideDiscountColumnField As Boolean
        
        Private m_bAllowChangeUnitField As Boolean
        
        Private m_bTickDiscountWhenAddingRowField As Boolean
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                ' Getters and setters only read and write the backing field, with no validation,
                ' trimming or change notification. Any value set before serialization is exactly
                ' what appears in the XML.
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSupplier() As String
            Get
                Return Me.m_szSupplierField
            End Get
            Set
                Me.m_szSupplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set
                Me.m_bInUseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDiscount() As Double
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bFixedProductDiscount() As Boolean
            Get
                Return Me.m_bFixedProductDiscountField
            End Get
            Set
                Me.m_bFixedProductDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bLockPrice() As Boolean
            Get
                Return Me.m_bLockPriceField
            End Get
            Set
                Me.m_bLockPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bIgnoreVAT() As Boolean
            Get
                Return Me.m_bIgnoreVATField
            End Get
            Set
                Me.m_bIgnoreVATField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bHideDiscountColumn() As Boolean
            Get
                Return Me.m_bHideDiscountColumnField
            End Get
            Set
                Me.m_bHideDiscountColumnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllowChangeUnit() As Boolean
            Get
                Return Me.m_bAllowChangeUnitField
            End Get
            Set
                Me.m_bAllowChangeUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bTickDiscountWhenAddingRow() As Boolean
            Get
                Return Me.m_bTickDiscountWhenAddingRowField
            End Get
            Set
                Me.m_bTickDiscountWhenAddingRowField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_GetSuppliersResult
        
        ''' <summary>
        ''' The error pair is two independent fields. Nothing here forces m_szError to be filled
        ''' when m_bError is True or cleared when it is False, so callers that read the text must
        ''' tolerate Nothing, and should check the flag before trusting m_arrRecs.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' m_lLastID is a Long and travels as a 64-bit xs:long. Together with m_bEOF it appears
        ''' only on the three list results, but this class itself does nothing with either value, so
        ''' any use of them to request further records is left to the caller.
        ''' </summary>
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        ''' <summary>
        ''' The array is written as one wrapper element named m_arrRecs containing one child element
        ''' per record, each child named after the record type. A Nothing array writes no wrapper at
        ''' all and reads back as Nothing, while a zero-length array writes an empty wrapper and
        ''' reads back as an empty array, so callers must test for Nothing before looping.
        ''' </summary>
        Private m_arrRecsField() As cStockTakerSupplierRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cStockTakerSupplierRec()
            Get
                ' The getter hands back the same array reference the object holds, not a copy, so
                ' changing an element through the returned array changes this result too.
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_GetOrderResult
        
        ''' <summary>
        ''' Unlike the supplier, order and product list results, this result has no m_lLastID or
        ''' m_bEOF, so the type itself carries no marker that more order lines remain.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds the order line records as a wrapped array with the same Nothing-versus-empty
        ''' behavior as the other record arrays: an absent wrapper element reads back as Nothing, an
        ''' empty one as a zero-length array.
        ''' </summary>
        Private m_arrRecsField() As cOrderDetRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cOrderDetRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cOrderDetRec
        
        ''' <summary>
        ''' m_lProdNumField is a Long, so product numbers travel as xs:long. The product record
        ''' below uses the same type for its product number, which keeps the two records matchable
        ''' without conversion.
        ''' </summary>
        Private m_lProdNumField As Long
        
        ''' <summary>
        ''' The category here is a Long, while the stock line record holds its category as an
        ''' Integer; copying a value above 2147483647 from this field into that one would overflow.
        ''' </summary>
        Private m_lCategoryField As Long
        
        Private m_dPriceField As Double
        
        Private m_dQtyField As Double
        
        Private m_szDelUnitField As String
        
        ''' <summary>
        ''' An enum-typed property is written using the name of the enum member rather than its
        ''' number. When reading, an element whose text matches no member name makes XmlSerializer
        ''' throw, so both sides must keep the same member names.
        ''' </summary>
        Private m_eStockTypeField As enumStockType
        
        Private m_dDelSizeField As Double
        
        Private m_dDiscountField As Double
        
        ''' <summary>
        ''' This field is an Integer despite the l prefix, so it travels as a 32-bit xs:int and
        ''' cannot hold values above 2147483647. The product record declares its m_lLineNum as a
        ''' Long, so the two line number properties differ in wire type.
        ''' </summary>
        Private m_lLineNumField As Integer
        
        Private m_dVatField As Double
        
        ''' <summary>
        ''' m_iSupLineNum is kept separately from m_lLineNum; the class relates them in no way, and
        ''' neither is checked for uniqueness across the lines of an order.
        ''' </summary>
        Private m_iSupLineNumField As Integer
        
        ''' <summary>
        ''' m_dDiscount and m_dDiscountPercent are stored side by side with no code deriving one
        ''' from the other. A line can therefore carry values that disagree, and any arithmetic
        ''' between them happens outside this class.
        ''' </summary>
        Private m_dDiscountPercentField As Double
        
        Private m_dTemperatureField As Double
        
        ''' <summary>
        ''' m_bDiscountable is a plain flag; nothing here stops a non-zero discount from being
        ''' stored on a line where the flag is False.
        ''' </summary>
        Private m_bDiscountableField As Boolean
        
        ''' <summary>
        ''' Comment strings are passed through verbatim. XmlSerializer escapes characters such as
        ''' ampersand and less-than when writing, so the text may contain them without breaking the
        ''' XML.
        ''' </summary>
        Private m_szCommentsField As String
        
        Private m_iTaxNoField As Integer
        
        Private m_iReasonCodeField As Integer
        
        ''' <summary>
        ''' The sell-by date is split into three Integer fields rather than a DateTime, and none of
        ''' them is validated. When the elements are absent all three stay 0, and passing year 0,
        ''' month 0, day 0 to New DateTime throws ArgumentOutOfRangeException, so callers must check
        ''' before building a date.
        ''' </summary>
        Private m_iSellByDate_DayField As Integer
        
        Private m_iSellByDate_MonthField As Integer
        
        Private m_iSellByDate_YearField As Integer
        
        Private m_szManagerField As String
        
        ''' <summary>
        ''' The export date uses the same day, month and year split with the same lack of
        ''' validation; a day of 31 with a month of 2 is stored as given and only fails when turned
        ''' into a DateTime.
        ''' </summary>
        Private m_iExportDayField As Integer
        
        Private m_iExportMonthField As Integer
        
        Private m_iExportYearField As Integer
        
        ''' <summary>
        ''' m_lAllocatField is a Long and, like every numeric field here, reads back as 0 when its
        ''' element is absent, so 0 cannot be told apart from a missing value.
        ''' </summary>
        Private m_lAllocatField As Long
        
        ''' <summary>
        ''' The quantity fields are independent Doubles. No relation between ordered, outstanding,
        ''' received and confirmed quantities is enforced or computed here; for example m_dQtyOS of
        ''' 3 with m_dQty of 10 and m_dQtyRec of 2 is stored as given.
        ''' </summary>
        Private m_dQtyOSField As Double
        
        Private m_dQtyRecField As Double
        
        ''' <summary>
        ''' m_bDayFlag defaults to False and reads back False when absent, like the other Boolean
        ''' fields.
        ''' </summary>
        Private m_bDayFlagField As Boolean
        
        Private m_dQtyConfirmedField As Double
        
        ''' <summary>
        ''' m_szEDIComment is a free string, omitted from the XML when Nothing.
        ''' </summary>
        Private m_szEDICommentField As String
        
        '''<remarks/>
        Public Property m_lProdNum() As Long
            Get
                ' The element names come straight from the property names, since no XmlElement
                ' attribute renames them here; renaming m_lProdNum would rename the element and
                ' the other side would no longer fill it.
                Return Me.m_lProdNumField
            End Get
            Set
                Me.m_lProdNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPrice() As Double
            Get
                Return Me.m_dPriceField
            End Get
            Set
                Me.m_dPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dQty() As Double
            Get
                Return Me.m_dQtyField
            End Get
            Set
                Me.m_dQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDelUnit() As String
            Get
                Return Me.m_szDelUnitField
            End Get
            Set
                Me.m_szDelUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eStockType() As enumStockType
            Get
                Return Me.m_eStockTypeField
            End Get
            Set
                Me.m_eStockTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDelSize() As Double
            Get
                Return Me.m_dDelSizeField
            End Get
            Set
                Me.m_dDelSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDiscount() As Double
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLineNum() As Integer
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dVat() As Double
            Get
                Return Me.m_dVatField
            End Get
            Set
                Me.m_dVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSupLineNum() As Integer
            Get
                Return Me.m_iSupLineNumField
            End Get
            Set
                Me.m_iSupLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDiscountPercent() As Double
            Get
                Return Me.m_dDiscountPercentField
            End Get
            Set
                Me.m_dDiscountPercentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTemperature() As Double
            Get
                Return Me.m_dTemperatureField
            End Get
            Set
                Me.m_dTemperatureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDiscountable() As Boolean
            Get
                Return Me.m_bDiscountableField
            End Get
            Set
                Me.m_bDiscountableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szComments() As String
            Get
                Return Me.m_szCommentsField
            End Get
            Set
                Me.m_szCommentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTaxNo() As Integer
            Get
                Return Me.m_iTaxNoField
            End Get
            Set
                Me.m_iTaxNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iReasonCode() As Integer
            Get
                Return Me.m_iReasonCodeField
            End Get
            Set
                Me.m_iReasonCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSellByDate_Day() As Integer
            Get
                Return Me.m_iSellByDate_DayField
            End Get
            Set
                Me.m_iSellByDate_DayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSellByDate_Month() As Integer
            Get
                Return Me.m_iSellByDate_MonthField
            End Get
            Set
                Me.m_iSellByDate_MonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSellByDate_Year() As Integer
            Get
                Return Me.m_iSellByDate_YearField
            End Get
            Set
                Me.m_iSellByDate_YearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szManager() As String
            Get
                Return Me.m_szManagerField
            End Get
            Set
                Me.m_szManagerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExportDay() As Integer
            Get
                Return Me.m_iExportDayField
            End Get
            Set
                Me.m_iExportDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExportMonth() As Integer
            Get
                Return Me.m_iExportMonthField
            End Get
            Set
                Me.m_iExportMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExportYear() As Integer
            Get
                Return Me.m_iExportYearField
            End Get
            Set
                Me.m_iExportYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lAllocat() As Long
            Get
                Return Me.m_lAllocatField
            End Get
            Set
                Me.m_lAllocatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dQtyOS() As Double
            Get
                Return Me.m_dQtyOSField
            End Get
            Set
                Me.m_dQtyOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dQtyRec() As Double
            Get
                Return Me.m_dQtyRecField
            End Get
            Set
                Me.m_dQtyRecField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDayFlag() As Boolean
            Get
                Return Me.m_bDayFlagField
            End Get
            Set
                Me.m_bDayFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dQtyConfirmed() As Double
            Get
                Return Me.m_dQtyConfirmedField
            End Get
            Set
                Me.m_dQtyConfirmedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEDIComment() As String
            Get
                Return Me.m_szEDICommentField
            End Get
            Set
                Me.m_szEDICommentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_GetOrdersResult
        
        ''' <summary>
        ''' Same shape as the supplier list result, but the record array holds order headers. The
        ''' error pair and the m_lLastID and m_bEOF fields behave the same way and are not checked
        ''' against each other.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        ''' <summary>
        ''' An absent m_arrRecs element reads back as Nothing rather than an empty array, even when
        ''' m_bError is False.
        ''' </summary>
        Private m_arrRecsField() As cOrderHeaderRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cOrderHeaderRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cOrderHeaderRec
        
        ''' <summary>
        ''' Order identity is held in strings: location, supplier, order type and order number.
        ''' Keeping the order number as a string preserves any leading zeros or letters, which a
        ''' numeric type would lose.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_szSupplierField As String
        
        Private m_szOrderTypeField As String
        
        Private m_szOrderNoField As String
        
        ''' <summary>
        ''' The order date is stored as three unvalidated Integers, which stay 0 when absent, like
        ''' the other split dates in this file.
        ''' </summary>
        Private m_iOrderDateDayField As Integer
        
        Private m_iOrderDateMonthField As Integer
        
        Private m_iOrderDateYearField As Integer
        
        ''' <summary>
        ''' Nett, VAT and discount totals are independent Doubles. The header does not compute them
        ''' from its lines and nothing checks that they agree with the order line records.
        ''' </summary>
        Private m_dNettField As Double
        
        Private m_dVatField As Double
        
        Private m_dDiscountField As Double
        
        Private m_szCommentsField As String
        
        ''' <summary>
        ''' The charge date uses the same three-Integer split with no validation.
        ''' </summary>
        Private m_iChargeDateDayField As Integer
        
        Private m_iChargeDateMonthField As Integer
        
        Private m_iChargeDateYearField As Integer
        
        ''' <summary>
        ''' The expected date is split the same way; all three parts read back as 0 when the
        ''' elements are missing.
        ''' </summary>
        Private m_iExpectedDateDayField As Integer
        
        Private m_iExpectedDateMonthField As Integer
        
        Private m_iExpectedDateYearField As Integer
        
        ''' <summary>
        ''' m_szPurNo is a plain string passed through as is.
        ''' </summary>
        Private m_szPurNoField As String
        
        ''' <summary>
        ''' m_bPosted, m_bAutoDelivery and m_bLocked are flags only; this class does not refuse
        ''' edits to a record whose m_bLocked or m_bPosted is True.
        ''' </summary>
        Private m_bPostedField As Boolean
        
        Private m_bAutoDeliveryField As Boolean
        
        ''' <summary>
        ''' m_lDeliveryNum is a Long and reads back as 0 when absent.
        ''' </summary>
        Private m_lDeliveryNumField As Long
        
        ''' <summary>
        ''' The four numbered string fields are passed through untouched; this class gives them no
        ''' fixed meaning, so their use depends entirely on the code that fills them.
        ''' </summary>
        Private m_szField1Field As String
        
        Private m_szField2Field As String
        
        Private m_szField3Field As String
        
        Private m_szField4Field As String
        
        Private m_bLockedField As Boolean
        
        ''' <summary>
        ''' m_iHttpStatusCode is an ordinary Integer element inside the record. It is stored data
        ''' and is separate from the status of the web request that carries the record.
        ''' </summary>
        Private m_iHttpStatusCodeField As Integer
        
        ''' <summary>
        ''' m_bDontSendEDI defaults to False, so a record built without setting it has the flag off.
        ''' </summary>
        Private m_bDontSendEDIField As Boolean
        
        ''' <summary>
        ''' m_lEDIConfirmCode is a Long; 0 is both its default and its value when the element is
        ''' missing.
        ''' </summary>
        Private m_lEDIConfirmCodeField As Long
        
        Private m_szEDICommentField As String
        
        ''' <summary>
        ''' m_szToLocation is a second location string alongside m_szLocation; nothing here compares
        ''' or validates the two.
        ''' </summary>
        Private m_szToLocationField As String
        
        Private m_bAutoCompleteField As Boolean
        
        ''' <summary>
        ''' m_szClerkName is the last property, so its element is written last in each header.
        ''' </summary>
        Private m_szClerkNameField As String
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSupplier() As String
            Get
                Return Me.m_szSupplierField
            End Get
            Set
                Me.m_szSupplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szOrderType() As String
            Get
                Return Me.m_szOrderTypeField
            End Get
            Set
                Me.m_szOrderTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szOrderNo() As String
            Get
                Return Me.m_szOrderNoField
            End Get
            Set
                Me.m_szOrderNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iOrderDateDay() As Integer
            Get
                Return Me.m_iOrderDateDayField
            End Get
            Set
                Me.m_iOrderDateDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iOrderDateMonth() As Integer
            Get
                Return Me.m_iOrderDateMonthField
            End Get
            Set
                Me.m_iOrderDateMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iOrderDateYear() As Integer
            Get
                Return Me.m_iOrderDateYearField
            End Get
            Set
                Me.m_iOrderDateYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dNett() As Double
            Get
                Return Me.m_dNettField
            End Get
            Set
                Me.m_dNettField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dVat() As Double
            Get
                Return Me.m_dVatField
            End Get
            Set
                Me.m_dVatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDiscount() As Double
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szComments() As String
            Get
                Return Me.m_szCommentsField
            End Get
            Set
                Me.m_szCommentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iChargeDateDay() As Integer
            Get
                Return Me.m_iChargeDateDayField
            End Get
            Set
                Me.m_iChargeDateDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iChargeDateMonth() As Integer
            Get
                Return Me.m_iChargeDateMonthField
            End Get
            Set
                Me.m_iChargeDateMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iChargeDateYear() As Integer
            Get
                Return Me.m_iChargeDateYearField
            End Get
            Set
                Me.m_iChargeDateYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpectedDateDay() As Integer
            Get
                Return Me.m_iExpectedDateDayField
            End Get
            Set
                Me.m_iExpectedDateDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpectedDateMonth() As Integer
            Get
                Return Me.m_iExpectedDateMonthField
            End Get
            Set
                Me.m_iExpectedDateMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpectedDateYear() As Integer
            Get
                Return Me.m_iExpectedDateYearField
            End Get
            Set
                Me.m_iExpectedDateYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPurNo() As String
            Get
                Return Me.m_szPurNoField
            End Get
            Set
                Me.m_szPurNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPosted() As Boolean
            Get
                Return Me.m_bPostedField
            End Get
            Set
                Me.m_bPostedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAutoDelivery() As Boolean
            Get
                Return Me.m_bAutoDeliveryField
            End Get
            Set
                Me.m_bAutoDeliveryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lDeliveryNum() As Long
            Get
                Return Me.m_lDeliveryNumField
            End Get
            Set
                Me.m_lDeliveryNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szField1() As String
            Get
                Return Me.m_szField1Field
            End Get
            Set
                Me.m_szField1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szField2() As String
            Get
                Return Me.m_szField2Field
            End Get
            Set
                Me.m_szField2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szField3() As String
            Get
                Return Me.m_szField3Field
            End Get
            Set
                Me.m_szField3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szField4() As String
            Get
                Return Me.m_szField4Field
            End Get
            Set
                Me.m_szField4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bLocked() As Boolean
            Get
                Return Me.m_bLockedField
            End Get
            Set
                Me.m_bLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iHttpStatusCode() As Integer
            Get
                Return Me.m_iHttpStatusCodeField
            End Get
            Set
                Me.m_iHttpStatusCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDontSendEDI() As Boolean
            Get
                Return Me.m_bDontSendEDIField
            End Get
            Set
                Me.m_bDontSendEDIField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lEDIConfirmCode() As Long
            Get
                Return Me.m_lEDIConfirmCodeField
            End Get
            Set
                Me.m_lEDIConfirmCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEDIComment() As String
            Get
                Return Me.m_szEDICommentField
            End Get
            Set
                Me.m_szEDICommentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szToLocation() As String
            Get
                Return Me.m_szToLocationField
            End Get
            Set
                Me.m_szToLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAutoComplete() As Boolean
            Get
                Return Me.m_bAutoCompleteField
            End Get
            Set
                Me.m_bAutoCompleteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szClerkName() As String
            Get
                Return Me.m_szClerkNameField
            End Get
            Set
                Me.m_szClerkNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_SendOrderResult
        
        ''' <summary>
        ''' This result has only the error pair and no payload, so m_bError and m_szError are the
        ''' only outcome a caller can read from it.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTakerNextNoResult
        
        ''' <summary>
        ''' Error pair followed by a single Long.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' m_lNextNo reads back as 0 when its element is absent, which a caller cannot tell apart
        ''' from a real value of 0 unless m_bError is also consulted.
        ''' </summary>
        Private m_lNextNoField As Long
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lNextNo() As Long
            Get
                Return Me.m_lNextNoField
            End Get
            Set
                Me.m_lNextNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_GetStockDataResult
        
        ''' <summary>
        ''' Besides the error pair, this result carries a byte payload, two flags and six Integer
        ''' fields for a timestamp.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The XmlElement attribute on the property below sets the schema type to base64Binary, so
        ''' the bytes travel as Base64 text. Base64 turns every 3 bytes into 4 characters, so a
        ''' 300-byte payload becomes 400 characters in the XML.
        ''' </summary>
        Private m_arrBytesField() As Byte
        
        ''' <summary>
        ''' m_bCompressed only travels beside the bytes. Nothing in this class inspects, compresses
        ''' or expands m_arrBytes, so any handling the flag calls for belongs to the caller.
        ''' </summary>
        Private m_bCompressedField As Boolean
        
        ''' <summary>
        ''' m_bAllowedAllLocations is a flag like the others, False by default and when absent.
        ''' </summary>
        Private m_bAllowedAllLocationsField As Boolean
        
        ''' <summary>
        ''' The timestamp is split into year, month, day, hour, minute and second Integers with no
        ''' validation. Missing elements leave all six at 0, and building a DateTime from month 0 or
        ''' day 0 throws.
        ''' </summary>
        Private m_iYearField As Integer
        
        Private m_iMonthField As Integer
        
        Private m_iDayField As Integer
        
        Private m_iHourField As Integer
        
        Private m_iMinField As Integer
        
        Private m_iSecField As Integer
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrBytes() As Byte()
            Get
                ' The getter returns the stored array itself, so changes made through the returned
                ' reference alter this result's payload.
                Return Me.m_arrBytesField
            End Get
            Set
                Me.m_arrBytesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bCompressed() As Boolean
            Get
                Return Me.m_bCompressedField
            End Get
            Set
                Me.m_bCompressedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllowedAllLocations() As Boolean
            Get
                Return Me.m_bAllowedAllLocationsField
            End Get
            Set
                Me.m_bAllowedAllLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iYear() As Integer
            Get
                Return Me.m_iYearField
            End Get
            Set
                Me.m_iYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMonth() As Integer
            Get
                Return Me.m_iMonthField
            End Get
            Set
                Me.m_iMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDay() As Integer
            Get
                Return Me.m_iDayField
            End Get
            Set
                Me.m_iDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iHour() As Integer
            Get
                Return Me.m_iHourField
            End Get
            Set
                Me.m_iHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMin() As Integer
            Get
                Return Me.m_iMinField
            End Get
            Set
                Me.m_iMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSec() As Integer
            Get
                Return Me.m_iSecField
            End Get
            Set
                Me.m_iSecField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTakerProductRec
        
        ''' <summary>
        ''' A product record keyed by location, category, product number and sub-category, followed
        ''' by description, supplier, sizes, cost, barcode and tax number.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_lCategoryField As Long
        
        Private m_lProdNumField As Long
        
        Private m_lSubCatField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Declared Long here, so this m_lLineNum travels as xs:long, unlike the Integer property
        ''' of the same name on the order line record.
        ''' </summary>
        Private m_lLineNumField As Long
        
        Private m_szSupplierField As String
        
        ''' <summary>
        ''' Product size and unit are kept as a Double with a separate unit string; no unit
        ''' conversion happens in this class.
        ''' </summary>
        Private m_dProdSizeField As Double
        
        Private m_szProdUnitField As String
        
        ''' <summary>
        ''' The second size and unit pair is likewise stored as given, with no link to m_dProdSize
        ''' or m_szProdUnit.
        ''' </summary>
        Private m_dRSizeField As Double
        
        Private m_szRUnitField As String
        
        ''' <summary>
        ''' m_dProdCost is a Double, written in culture-invariant form like the other Doubles.
        ''' </summary>
        Private m_dProdCostField As Double
        
        ''' <summary>
        ''' The barcode is a string, so leading zeros survive the round trip; a numeric type would
        ''' turn "0012" into 12.
        ''' </summary>
        Private m_szBarCodeField As String
        
        ''' <summary>
        ''' m_iTaxNo is an Integer, the same type as the tax number on the order line record.
        ''' </summary>
        Private m_iTaxNoField As Integer
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lProdNum() As Long
            Get
                Return Me.m_lProdNumField
            End Get
            Set
                Me.m_lProdNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lSubCat() As Long
            Get
                Return Me.m_lSubCatField
            End Get
            Set
                Me.m_lSubCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSupplier() As String
            Get
                Return Me.m_szSupplierField
            End Get
            Set
                Me.m_szSupplierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dProdSize() As Double
            Get
                Return Me.m_dProdSizeField
            End Get
            Set
                Me.m_dProdSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szProdUnit() As String
            Get
                Return Me.m_szProdUnitField
            End Get
            Set
                Me.m_szProdUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRSize() As Double
            Get
                Return Me.m_dRSizeField
            End Get
            Set
                Me.m_dRSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szRUnit() As String
            Get
                Return Me.m_szRUnitField
            End Get
            Set
                Me.m_szRUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dProdCost() As Double
            Get
                Return Me.m_dProdCostField
            End Get
            Set
                Me.m_dProdCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szBarCode() As String
            Get
                Return Me.m_szBarCodeField
            End Get
            Set
                Me.m_szBarCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTaxNo() As Integer
            Get
                Return Me.m_iTaxNoField
            End Get
            Set
                Me.m_iTaxNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_GetProductsResult
        
        ''' <summary>
        ''' Same shape as the other list results, with product records in the array. The error pair,
        ''' m_lLastID and m_bEOF are not tied to the array's contents.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        ''' <summary>
        ''' Arrays use the wrapper-plus-child layout, so an empty product list and an absent one
        ''' deserialize differently: empty array versus Nothing.
        ''' </summary>
        Private m_arrRecsField() As cStockTakerProductRec
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cStockTakerProductRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_SendStockCountResult
        
        ''' <summary>
        ''' Error pair plus m_lRecordsUpdated, a Long count.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' m_lRecordsUpdated is stored as given, and 0 is also what a missing element yields.
        ''' </summary>
        Private m_lRecordsUpdatedField As Long
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lRecordsUpdated() As Long
            Get
                Return Me.m_lRecordsUpdatedField
            End Get
            Set
                Me.m_lRecordsUpdatedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockLineRec
        
        ''' <summary>
        ''' One counted line of a stock count: product number, category and sub-category, two
        ''' count/size/unit groups, a line number and a line type.
        ''' </summary>
        Private m_lProdNumField As Long
        
        ''' <summary>
        ''' m_iCat and m_iSubCat are Integers, while the enclosing count record and the product
        ''' record hold categories as Long, so values above 2147483647 do not fit here.
        ''' </summary>
        Private m_iCatField As Integer
        
        ''' <summary>
        ''' The SK group is a count and a size as Doubles with a unit string. Nothing multiplies or
        ''' combines them here; for example a count of 2 with size 0.75 stays 2 and 0.75.
        ''' </summary>
        Private m_dSKCountField As Double
        
        Private m_dSKSizeField As Double
        
        Private m_szSKUnitField As String
        
        ''' <summary>
        ''' The RU group mirrors the SK group and is independent of it; no conversion between the
        ''' two groups takes place in this class.
        ''' </summary>
        Private m_dRUCountField As Double
        
        Private m_dRUSizeField As Double
        
        Private m_szRUUnitField As String
        
        ''' <summary>
        ''' m_iLineNo is an Integer and is not checked for uniqueness among the items of a count.
        ''' </summary>
        Private m_iLineNoField As Integer
        
        Private m_iSubCatField As Integer
        
        ''' <summary>
        ''' Serialized by enum member name, so incoming XML with a name the enum lacks makes
        ''' deserialization throw.
        ''' </summary>
        Private m_eLineTypeField As eStockLineType
        
        '''<remarks/>
        Public Property m_lProdNum() As Long
            Get
                Return Me.m_lProdNumField
            End Get
            Set
                Me.m_lProdNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCat() As Integer
            Get
                Return Me.m_iCatField
            End Get
            Set
                Me.m_iCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSKCount() As Double
            Get
                Return Me.m_dSKCountField
            End Get
            Set
                Me.m_dSKCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSKSize() As Double
            Get
                Return Me.m_dSKSizeField
            End Get
            Set
                Me.m_dSKSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSKUnit() As String
            Get
                Return Me.m_szSKUnitField
            End Get
            Set
                Me.m_szSKUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRUCount() As Double
            Get
                Return Me.m_dRUCountField
            End Get
            Set
                Me.m_dRUCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRUSize() As Double
            Get
                Return Me.m_dRUSizeField
            End Get
            Set
                Me.m_dRUSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szRUUnit() As String
            Get
                Return Me.m_szRUUnitField
            End Get
            Set
                Me.m_szRUUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iLineNo() As Integer
            Get
                Return Me.m_iLineNoField
            End Get
            Set
                Me.m_iLineNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSubCat() As Integer
            Get
                Return Me.m_iSubCatField
            End Get
            Set
                Me.m_iSubCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eLineType() As eStockLineType
            Get
                Return Me.m_eLineTypeField
            End Get
            Set
                Me.m_eLineTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockCountRec
        
        ''' <summary>
        ''' Groups stock lines under one location and one category. The category is held again on
        ''' each line, and nothing checks that the two agree.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_lCategoryField As Long
        
        ''' <summary>
        ''' The line items are written as a wrapped array; a Nothing array writes no m_arrItems
        ''' element, so the record then carries only location and category.
        ''' </summary>
        Private m_arrItemsField() As cStockLineRec
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrItems() As cStockLineRec()
            Get
                Return Me.m_arrItemsField
            End Get
            Set
                Me.m_arrItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.stockdata.example/")>  _
    Public Class cStockTaker_SendProductUpdatesResult
        
        ''' <summary>
        ''' Same shape as the stock count result: the error pair plus a Long count of updated
        ''' records, which reads back as 0 when its element is absent.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lRecordsUpdatedField As Long
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lRecordsUpdated() As Long
            Get
                Return Me.m_lRecordsUpdatedField
            End Get
            Set
                Me.m_lRecordsUpdatedField = value
            End Set
        End Property
    End Class
    
End Namespace
