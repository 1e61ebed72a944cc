' Holds the data records passed to and from an XML web service: receipt lines and receipt results,
' journal file processing results, product nutrition data, media voucher, installed font and
' wastage results, and wastage rows. Each class is a set of public read/write properties over
' private backing fields with no logic, so XmlSerializer can write each one as an element whose
' child names are the property names, in the namespace given by XmlTypeAttribute. Results nest
' record arrays. A receipt result holds PLU lines, and each line holds its own discount and tax
' arrays. A nutrition result holds product records that reuse the same info, item and breakdown
' record types. Callers set or read properties in any order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' One receipt line. It is a flat group of counts, amounts, codes, flags and a description,
    ''' plus child arrays of per-line discounts and taxes. Serializable allows runtime
    ''' serialization, and DebuggerStepThrough makes the debugger skip these trivial accessors. The
    ''' XmlType namespace must match the service's schema. Elements in another namespace are treated
    ''' as unknown and ignored, so every property would keep its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingPLURec
        
        ''' <summary>
        ''' Long maps to xs:long, so the full 64-bit range round-trips. Value-type fields like this
        ''' one are always written. A receiver therefore cannot tell a real 0 from a sender that
        ''' never set the field.
        ''' </summary>
        Private m_lLineNumField As Long
        
        Private m_lPluNoField As Long
        
        ''' <summary>
        ''' Integer count, so it cannot hold fractions. A quantity such as 0.5 can only travel in
        ''' m_dStockQty, which is a Double.
        ''' </summary>
        Private m_iQtyField As Integer
        
        Private m_dStockQtyField As Double
        
        ''' <summary>
        ''' A Nothing string is left out of the XML and reads back as Nothing. Any other value
        ''' travels as the element's text.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Money on this line is Double. XmlConvert writes it in round-trip form, so binary
        ''' rounding is carried across unchanged: 0.1 + 0.2 arrives as 0.30000000000000004. Round
        ''' before comparing or adding totals.
        ''' </summary>
        Private m_dTotalValueField As Double
        
        Private m_dWeightField As Double
        
        ''' <summary>
        ''' Adjustments, service charge and the two tax values are stored separately from
        ''' m_dTotalValue. Nothing in this class adds, subtracts or checks them against each other,
        ''' so a caller must derive any net figure itself.
        ''' </summary>
        Private m_dAdjustmentsValueField As Double
        
        Private m_dServiceChargeValueField As Double
        
        Private m_dTaxAddOnValueField As Double
        
        ''' <summary>
        ''' Kept apart from m_dTaxAddOnValue. The class does not decide which tax figure counts
        ''' toward a total.
        ''' </summary>
        Private m_dTaxNonAddValueField As Double
        
        Private m_iSeatingAreaField As Integer
        
        Private m_iCorrectionTypeField As Integer
        
        Private m_iModifierNoField As Integer
        
        Private m_iPriceLevelField As Integer
        
        ''' <summary>
        ''' xs:boolean is written as "true" or "false". On reading, "1" and "0" are also accepted.
        ''' </summary>
        Private m_bIsCondimentField As Boolean
        
        Private m_dCompValueField As Double
        
        Private m_iCompReasonField As Integer
        
        Private m_iCorrectionClerkIDField As Integer
        
        ''' <summary>
        ''' This is an Integer, while m_lLineNum is a Long, so comparing the two widens this value.
        ''' A line number above 2147483647 could be held in m_lLineNum but not here.
        ''' </summary>
        Private m_iLinkedLineNumField As Integer
        
        ''' <summary>
        ''' This holds an Integer code, not a Boolean flag. The spelling is part of the element name
        ''' on the wire and must stay as it is to keep matching the service.
        ''' </summary>
        Private m_iManagerOverideField As Integer
        
        Private m_dRefundValueField As Double
        
        ''' <summary>
        ''' The refund count is an Integer and the refund amount above it is a Double. Neither is
        ''' checked against m_iQty or m_dTotalValue.
        ''' </summary>
        Private m_iRefundQtyField As Integer
        
        Private m_iErrorCorrectReasonField As Integer
        
        Private m_iEmployeePointsUsedField As Integer
        
        Private m_dSetMenuDeductionField As Double
        
        Private m_dSetMenuAdjustmentsField As Double
        
        Private m_iDRSCatField As Integer
        
        ''' <summary>
        ''' This amount is Decimal, unlike the Double amounts around it, so it maps to xs:decimal. A
        ''' value like 0.10 is kept exactly, with no binary rounding.
        ''' </summary>
        Private m_dDRSValueField As Decimal
        
        ''' <summary>
        ''' Written as a wrapper element named after the property, with one child per item. A
        ''' Nothing array writes no element and stays Nothing on reading. An empty wrapper reads
        ''' back as a zero-length array. Readers must handle both cases.
        ''' </summary>
        Private m_arrPLUDiscField() As cReportingPlusDiscRec
        
        Private m_arrPLUTaxField() As cReportingPlusTaxRec
        
        '''<remarks/>
        Public Property m_lLineNum() As Long
            Get
                ' Each accessor only reads or writes its backing field. There is no validation,
                ' range check or change notification, so negatives and any other value are stored
                ' exactly as given.
                Return Me.m_lLineNumField
            End Get
            Set
                ' The setter is also how XmlSerializer fills the object while reading, once for
                ' each element it finds. Missing elements leave the field at its default.
                Me.m_lLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPluNo() As Long
            Get
                Return Me.m_lPluNoField
            End Get
            Set
                Me.m_lPluNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dStockQty() As Double
            Get
                Return Me.m_dStockQtyField
            End Get
            Set
                Me.m_dStockQtyField = value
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
        Public Property m_dTotalValue() As Double
            Get
                Return Me.m_dTotalValueField
            End Get
            Set
                Me.m_dTotalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dWeight() As Double
            Get
                Return Me.m_dWeightField
            End Get
            Set
                Me.m_dWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dAdjustmentsValue() As Double
            Get
                Return Me.m_dAdjustmentsValueField
            End Get
            Set
                Me.m_dAdjustmentsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dServiceChargeValue() As Double
            Get
                Return Me.m_dServiceChargeValueField
            End Get
            Set
                Me.m_dServiceChargeValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTaxAddOnValue() As Double
            Get
                Return Me.m_dTaxAddOnValueField
            End Get
            Set
                Me.m_dTaxAddOnValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTaxNonAddValue() As Double
            Get
                Return Me.m_dTaxNonAddValueField
            End Get
            Set
                Me.m_dTaxNonAddValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSeatingArea() As Integer
            Get
                Return Me.m_iSeatingAreaField
            End Get
            Set
                Me.m_iSeatingAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iModifierNo() As Integer
            Get
                Return Me.m_iModifierNoField
            End Get
            Set
                Me.m_iModifierNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bIsCondiment() As Boolean
            Get
                Return Me.m_bIsCondimentField
            End Get
            Set
                Me.m_bIsCondimentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCompValue() As Double
            Get
                Return Me.m_dCompValueField
            End Get
            Set
                Me.m_dCompValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCompReason() As Integer
            Get
                Return Me.m_iCompReasonField
            End Get
            Set
                Me.m_iCompReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iCorrectionClerkID() As Integer
            Get
                Return Me.m_iCorrectionClerkIDField
            End Get
            Set
                Me.m_iCorrectionClerkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iLinkedLineNum() As Integer
            Get
                Return Me.m_iLinkedLineNumField
            End Get
            Set
                Me.m_iLinkedLineNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iManagerOveride() As Integer
            Get
                Return Me.m_iManagerOverideField
            End Get
            Set
                Me.m_iManagerOverideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRefundValue() As Double
            Get
                Return Me.m_dRefundValueField
            End Get
            Set
                Me.m_dRefundValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRefundQty() As Integer
            Get
                Return Me.m_iRefundQtyField
            End Get
            Set
                Me.m_iRefundQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iErrorCorrectReason() As Integer
            Get
                Return Me.m_iErrorCorrectReasonField
            End Get
            Set
                Me.m_iErrorCorrectReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iEmployeePointsUsed() As Integer
            Get
                Return Me.m_iEmployeePointsUsedField
            End Get
            Set
                Me.m_iEmployeePointsUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSetMenuDeduction() As Double
            Get
                Return Me.m_dSetMenuDeductionField
            End Get
            Set
                Me.m_dSetMenuDeductionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSetMenuAdjustments() As Double
            Get
                Return Me.m_dSetMenuAdjustmentsField
            End Get
            Set
                Me.m_dSetMenuAdjustmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iDRSCat() As Integer
            Get
                Return Me.m_iDRSCatField
            End Get
            Set
                Me.m_iDRSCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDRSValue() As Decimal
            Get
                Return Me.m_dDRSValueField
            End Get
            Set
                Me.m_dDRSValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrPLUDisc() As cReportingPlusDiscRec()
            Get
                ' Returns the array the field holds, not a copy, so changing its elements changes
                ' this record too.
                Return Me.m_arrPLUDiscField
            End Get
            Set
                Me.m_arrPLUDiscField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrPLUTax() As cReportingPlusTaxRec()
            Get
                Return Me.m_arrPLUTaxField
            End Get
            Set
                Me.m_arrPLUTaxField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cGetReceiptResult
        
        ''' <summary>
        ''' Result of one receipt request. It carries an error flag and message, one transaction
        ''' header, and separate arrays of lines, adjustments, medias, others, taxes, card types,
        ''' customers and fiscal info. The class keeps no link between m_bError and the other
        ''' members, so check the flag before relying on the arrays, any of which may be Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Error text travels separately from the flag. It is not cleared or set automatically when
        ''' m_bError changes.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A single header object rather than an array. It is Nothing when its element is missing.
        ''' </summary>
        Private m_objTransactionField As cReportingTransRec
        
        ''' <summary>
        ''' Each cReportingPLURec brings its own discount and tax arrays. The nesting therefore goes
        ''' result, then line, then discount or tax record. Nothing matches these lines to the
        ''' entries of the other arrays by index.
        ''' </summary>
        Private m_arrPlusField() As cReportingPLURec
        
        Private m_arrAdjustmentsField() As cReportingAdjustmentsRec
        
        Private m_arrMediasField() As cReportingMediasRec
        
        Private m_arrOthersField() As cReportingOthersRec
        
        Private m_arrTaxField() As cReportingTaxRec
        
        Private m_arrCardTypesField() As cReportingCardTypesRec
        
        Private m_arrCustomersField() As cReportingCustomersRec
        
        Private m_arrFiscalInfoField() As cReportingFiscalRec
        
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
        Public Property m_objTransaction() As cReportingTransRec
            Get
                Return Me.m_objTransactionField
            End Get
            Set
                Me.m_objTransactionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrPlus() As cReportingPLURec()
            Get
                Return Me.m_arrPlusField
            End Get
            Set
                ' Assigning replaces the whole array reference. Items from an earlier array are
                ' not merged in.
                Me.m_arrPlusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAdjustments() As cReportingAdjustmentsRec()
            Get
                Return Me.m_arrAdjustmentsField
            End Get
            Set
                Me.m_arrAdjustmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrMedias() As cReportingMediasRec()
            Get
                Return Me.m_arrMediasField
            End Get
            Set
                Me.m_arrMediasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrOthers() As cReportingOthersRec()
            Get
                Return Me.m_arrOthersField
            End Get
            Set
                Me.m_arrOthersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrTax() As cReportingTaxRec()
            Get
                Return Me.m_arrTaxField
            End Get
            Set
                Me.m_arrTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrCardTypes() As cReportingCardTypesRec()
            Get
                Return Me.m_arrCardTypesField
            End Get
            Set
                Me.m_arrCardTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrCustomers() As cReportingCustomersRec()
            Get
                Return Me.m_arrCustomersField
            End Get
            Set
                Me.m_arrCustomersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrFiscalInfo() As cReportingFiscalRec()
            Get
                Return Me.m_arrFiscalInfoField
            End Get
            Set
                Me.m_arrFiscalInfoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cProcessFilesRec
        
        ''' <summary>
        ''' Status of one journal file in a batch. It holds the file name, business date, location,
        ''' till number, a processed flag and its own error text, so a batch can partly succeed, one
        ''' file at a time.
        ''' </summary>
        Private m_szFileNameField As String
        
        ''' <summary>
        ''' Written as xs:dateTime. A value whose Kind is Local is written with the sender's UTC
        ''' offset, which the reading side may shift into its own time zone. A value with
        ''' Unspecified Kind is written with no offset.
        ''' </summary>
        Private m_dtBusDateField As Date
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' This is an Integer and the value is not checked. Any number, including 0 or a negative,
        ''' is stored and sent as given.
        ''' </summary>
        Private m_iTillnoField As Integer
        
        ''' <summary>
        ''' This flag and m_szError are independent. A record can be marked processed and still
        ''' carry error text, so check both.
        ''' </summary>
        Private m_bProcessedField As Boolean
        
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_szFileName() As String
            Get
                Return Me.m_szFileNameField
            End Get
            Set
                Me.m_szFileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtBusDate() As Date
            Get
                Return Me.m_dtBusDateField
            End Get
            Set
                Me.m_dtBusDateField = value
            End Set
        End Property
        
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
        Public Property m_iTillno() As Integer
            Get
                Return Me.m_iTillnoField
            End Get
            Set
                Me.m_iTillnoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bProcessed() As Boolean
            Get
                Return Me.m_bProcessedField
            End Get
            Set
                Me.m_bProcessedField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cPopulateJournalTransactionTableResult
        
        ''' <summary>
        ''' Batch outcome. It uses an eNumErrorStatus code in place of a Boolean flag, plus a
        ''' message and one cProcessFilesRec per file. Enum values are written by member name. A
        ''' name that the receiving side's eNumErrorStatus does not define makes deserialization
        ''' throw, so both sides need the same members.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Per-file results. The overall code does not say which files failed, so scan each entry's
        ''' m_bProcessed and m_szError.
        ''' </summary>
        Private m_arrProcessedField() As cProcessFilesRec
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        Public Property m_arrProcessed() As cProcessFilesRec()
            Get
                Return Me.m_arrProcessedField
            End Get
            Set
                Me.m_arrProcessedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cPLUNutritionRec
        
        ''' <summary>
        ''' One nutrient for a PLU, with item number, description, quantity, reference-intake
        ''' percentage, per-100g value and adult RDI. All are stored values. Nothing here divides
        ''' m_dQty by m_dAdultRDI. If a sender supplies 6 and 90, the record keeps whatever
        ''' percentage it was given rather than working out 6.67.
        ''' </summary>
        Private m_iNutItemField As Integer
        
        Private m_szDescriptionField As String
        
        Private m_dQtyField As Double
        
        Private m_dReferenceIntakePercField As Double
        
        ''' <summary>
        ''' The per-100g figure is stored on its own. Nothing relates it to m_dQty, since no portion
        ''' weight is held in this record.
        ''' </summary>
        Private m_dPer100gField As Double
        
        Private m_dAdultRDIField As Double
        
        '''<remarks/>
        Public Property m_iNutItem() As Integer
            Get
                Return Me.m_iNutItemField
            End Get
            Set
                Me.m_iNutItemField = value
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
        Public Property m_dQty() As Double
            Get
                Return Me.m_dQtyField
            End Get
            Set
                Me.m_dQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dReferenceIntakePerc() As Double
            Get
                Return Me.m_dReferenceIntakePercField
            End Get
            Set
                Me.m_dReferenceIntakePercField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPer100g() As Double
            Get
                Return Me.m_dPer100gField
            End Get
            Set
                Me.m_dPer100gField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dAdultRDI() As Double
            Get
                Return Me.m_dAdultRDIField
            End Get
            Set
                Me.m_dAdultRDIField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cGetNutritionResult
        
        ''' <summary>
        ''' Result for one product's nutrition. It holds an error flag and message, a PLU
        ''' description, a nutrition category number and text, a system value, and five record
        ''' arrays. The arrays are independent: nothing requires them to be the same length or
        ''' ordered alike.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szPluDescField As String
        
        Private m_lNutCatField As Long
        
        Private m_szNutCatDescField As String
        
        ''' <summary>
        ''' An enum, so its member name is written. A name unknown to the reader's enumNutSystem
        ''' makes reading fail.
        ''' </summary>
        Private m_eSystemField As enumNutSystem
        
        ''' <summary>
        ''' The same cNutritionInfoRec type is also used inside cProductNutritionRec, so the same
        ''' records can appear at both levels of one result.
        ''' </summary>
        Private m_arrRecsField() As cNutritionInfoRec
        
        Private m_arrNutRecsField() As cProdNutRec
        
        Private m_arrBreakDownRecsField() As cBreakDownRec
        
        Private m_arrProductNutritionRecField() As cProductNutritionRec
        
        ''' <summary>
        ''' Per-nutrient figures in the cPLUNutritionRec form. This array appears only in this
        ''' result class and not in cGetNutritionForPLUSResult.
        ''' </summary>
        Private m_arrPLUNutritionRecField() As cPLUNutritionRec
        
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
        Public Property m_szPluDesc() As String
            Get
                Return Me.m_szPluDescField
            End Get
            Set
                Me.m_szPluDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lNutCat() As Long
            Get
                Return Me.m_lNutCatField
            End Get
            Set
                Me.m_lNutCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNutCatDesc() As String
            Get
                Return Me.m_szNutCatDescField
            End Get
            Set
                Me.m_szNutCatDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eSystem() As enumNutSystem
            Get
                Return Me.m_eSystemField
            End Get
            Set
                Me.m_eSystemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cNutritionInfoRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrNutRecs() As cProdNutRec()
            Get
                Return Me.m_arrNutRecsField
            End Get
            Set
                Me.m_arrNutRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBreakDownRecs() As cBreakDownRec()
            Get
                Return Me.m_arrBreakDownRecsField
            End Get
            Set
                Me.m_arrBreakDownRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrProductNutritionRec() As cProductNutritionRec()
            Get
                Return Me.m_arrProductNutritionRecField
            End Get
            Set
                Me.m_arrProductNutritionRecField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrPLUNutritionRec() As cPLUNutritionRec()
            Get
                Return Me.m_arrPLUNutritionRecField
            End Get
            Set
                Me.m_arrPLUNutritionRecField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cNutritionInfoRec
        
        ''' <summary>
        ''' One nutrition-information entry. It holds a type code, an applies-to-all flag, an
        ''' offset, a description, thumbnail and icon URLs, a tooltip and an in-use flag. The URLs
        ''' are plain strings that are neither checked nor resolved here.
        ''' </summary>
        Private m_eNutTypeField As eNutritionType
        
        Private m_bAppliesToAllField As Boolean
        
        ''' <summary>
        ''' A Long. Nothing in this record checks it against any array or category.
        ''' </summary>
        Private m_lOffsetField As Long
        
        Private m_sDescriptionField As String
        
        ''' <summary>
        ''' Stored as text only. Whether it is relative or absolute is left to whoever loads it.
        ''' </summary>
        Private m_sThumbURLField As String
        
        Private m_sIconURLField As String
        
        Private m_sTooltipField As String
        
        ''' <summary>
        ''' Independent of m_bAppliesToAll. The class does not stop an entry from being marked for
        ''' everything yet not in use.
        ''' </summary>
        Private m_bInUseField As Boolean
        
        '''<remarks/>
        Public Property m_eNutType() As eNutritionType
            Get
                Return Me.m_eNutTypeField
            End Get
            Set
                Me.m_eNutTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAppliesToAll() As Boolean
            Get
                Return Me.m_bAppliesToAllField
            End Get
            Set
                Me.m_bAppliesToAllField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_sDescription() As String
            Get
                Return Me.m_sDescriptionField
            End Get
            Set
                Me.m_sDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_sThumbURL() As String
            Get
                Return Me.m_sThumbURLField
            End Get
            Set
                Me.m_sThumbURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_sIconURL() As String
            Get
                Return Me.m_sIconURLField
            End Get
            Set
                Me.m_sIconURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_sTooltip() As String
            Get
                Return Me.m_sTooltipField
            End Get
            Set
                Me.m_sTooltipField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cProdNutRec
        
        ''' <summary>
        ''' A short nutrient record with item number, quantity and description. It uses the same
        ''' property names as three members of cPLUNutritionRec, but it is a separate type with no
        ''' conversion between the two.
        ''' </summary>
        Private m_iNutItemField As Integer
        
        ''' <summary>
        ''' Quantity is a Double and may be fractional or negative. The class imposes no unit.
        ''' </summary>
        Private m_dQtyField As Double
        
        Private m_szDescriptionField As String
        
        '''<remarks/>
        Public Property m_iNutItem() As Integer
            Get
                Return Me.m_iNutItemField
            End Get
            Set
                Me.m_iNutItemField = value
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
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cBreakDownRec
        
        ''' <summary>
        ''' One breakdown component, with category, product number, quantity, cost, VAT, unit, size,
        ''' description and alternative description. Cost and VAT are separate Doubles. Nothing
        ''' computes a gross figure from them or scales cost by quantity.
        ''' </summary>
        Private m_lCategoryField As Long
        
        ''' <summary>
        ''' A Long product number. Combined with m_lCategory it may identify the item, but the class
        ''' enforces no uniqueness.
        ''' </summary>
        Private m_lProdNumField As Long
        
        Private m_dQuantityField As Double
        
        Private m_dCostField As Double
        
        Private m_dVatField As Double
        
        ''' <summary>
        ''' The unit is free text and is not parsed. m_dSize is a bare number whose meaning depends
        ''' on this string.
        ''' </summary>
        Private m_sUnitField As String
        
        Private m_dSizeField As Double
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Sent alongside m_szDescription. Either one may be Nothing, in which case its element is
        ''' left out.
        ''' </summary>
        Private m_szAltDescriptionField As String
        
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
        Public Property m_dQuantity() As Double
            Get
                Return Me.m_dQuantityField
            End Get
            Set
                Me.m_dQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCost() As Double
            Get
                Return Me.m_dCostField
            End Get
            Set
                Me.m_dCostField = value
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
        Public Property m_sUnit() As String
            Get
                Return Me.m_sUnitField
            End Get
            Set
                Me.m_sUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSize() As Double
            Get
                Return Me.m_dSizeField
            End Get
            Set
                Me.m_dSizeField = value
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
        Public Property m_szAltDescription() As String
            Get
                Return Me.m_szAltDescriptionField
            End Get
            Set
                Me.m_szAltDescriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cProductNutritionRec
        
        ''' <summary>
        ''' Nutrition data for one product. It holds product number, category and description, plus
        ''' the same three array types that cGetNutritionResult carries at its top level. This lets
        ''' a single result describe several products, each with its own lists.
        ''' </summary>
        Private m_lProductNoField As Long
        
        Private m_lProductCatField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Each product carries its own copy of these arrays. The class does not require them to
        ''' match the top-level arrays in the enclosing result.
        ''' </summary>
        Private m_arrRecsField() As cNutritionInfoRec
        
        Private m_arrNutRecsField() As cProdNutRec
        
        Private m_arrBreakDownRecsField() As cBreakDownRec
        
        '''<remarks/>
        Public Property m_lProductNo() As Long
            Get
                Return Me.m_lProductNoField
            End Get
            Set
                Me.m_lProductNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lProductCat() As Long
            Get
                Return Me.m_lProductCatField
            End Get
            Set
                Me.m_lProductCatField = value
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
        Public Property m_arrRecs() As cNutritionInfoRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrNutRecs() As cProdNutRec()
            Get
                Return Me.m_arrNutRecsField
            End Get
            Set
                Me.m_arrNutRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBreakDownRecs() As cBreakDownRec()
            Get
                Return Me.m_arrBreakDownRecsField
            End Get
            Set
                Me.m_arrBreakDownRecsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cGetNutritionForPLUSResult
        
        ''' <summary>
        ''' Result for several products at once. Its first ten members have the same names and types
        ''' as those of cGetNutritionResult, but it has no m_arrPLUNutritionRec. The two classes
        ''' share no base type, so moving data between them means copying member by member.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szPluDescField As String
        
        Private m_lNutCatField As Long
        
        Private m_szNutCatDescField As String
        
        ''' <summary>
        ''' Same enum as cGetNutritionResult.m_eSystem, under the same rule: unknown member names
        ''' make reading fail.
        ''' </summary>
        Private m_eSystemField As enumNutSystem
        
        Private m_arrRecsField() As cNutritionInfoRec
        
        Private m_arrNutRecsField() As cProdNutRec
        
        Private m_arrBreakDownRecsField() As cBreakDownRec
        
        Private m_arrProductNutritionRecField() As cProductNutritionRec
        
        ''' <summary>
        ''' One full cGetNutritionResult per requested PLU, each with its own m_bError and
        ''' m_szError. If the outer flag is False, that does not mean every inner result succeeded,
        ''' so check each entry.
        ''' </summary>
        Private m_arrPlusField() As cGetNutritionResult
        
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
        Public Property m_szPluDesc() As String
            Get
                Return Me.m_szPluDescField
            End Get
            Set
                Me.m_szPluDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lNutCat() As Long
            Get
                Return Me.m_lNutCatField
            End Get
            Set
                Me.m_lNutCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNutCatDesc() As String
            Get
                Return Me.m_szNutCatDescField
            End Get
            Set
                Me.m_szNutCatDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eSystem() As enumNutSystem
            Get
                Return Me.m_eSystemField
            End Get
            Set
                Me.m_eSystemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrRecs() As cNutritionInfoRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrNutRecs() As cProdNutRec()
            Get
                Return Me.m_arrNutRecsField
            End Get
            Set
                Me.m_arrNutRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrBreakDownRecs() As cBreakDownRec()
            Get
                Return Me.m_arrBreakDownRecsField
            End Get
            Set
                Me.m_arrBreakDownRecsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrProductNutritionRec() As cProductNutritionRec()
            Get
                Return Me.m_arrProductNutritionRecField
            End Get
            Set
                Me.m_arrProductNutritionRecField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrPlus() As cGetNutritionResult()
            Get
                ' Returns the stored array itself, so changing its inner results changes this
                ' object.
                Return Me.m_arrPlusField
            End Get
            Set
                Me.m_arrPlusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cAddMediaVoucherResult
        
        ''' <summary>
        ''' Outcome of adding a media voucher: an error flag, a message and a Long ID.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' An ID of 0 is also what an absent element gives. A caller cannot tell an unset ID from a
        ''' real 0 using this record alone.
        ''' </summary>
        Private m_lIDField As Long
        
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
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cGetInstalledFontsResult
        
        ''' <summary>
        ''' A font listing with an error pair and two string arrays. Nothing pairs m_arrFonts with
        ''' m_arrFontFiles by index or requires equal lengths, so do not assume item n in one
        ''' belongs to item n in the other.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A String array is written as a wrapper holding one "string" child per item. A Nothing
        ''' item inside the array may be written as a nil element rather than left out.
        ''' </summary>
        Private m_arrFontsField() As String
        
        Private m_arrFontFilesField() As String
        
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
        Public Property m_arrFonts() As String()
            Get
                Return Me.m_arrFontsField
            End Get
            Set
                Me.m_arrFontsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrFontFiles() As String()
            Get
                Return Me.m_arrFontFilesField
            End Get
            Set
                Me.m_arrFontFilesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cPosLinkWastageResult
        
        ''' <summary>
        ''' Outcome of posting wastage: an error pair, an already-processing flag and a wastage
        ''' number. The flags are independent, so a result may set both m_bError and
        ''' m_bAlreadyProcessing. Read each one.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_bAlreadyProcessingField As Boolean
        
        ''' <summary>
        ''' A Long. On any path that does not set it, it stays 0 once the object has been read.
        ''' </summary>
        Private m_lWastageNoField As Long
        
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
        Public Property m_bAlreadyProcessing() As Boolean
            Get
                Return Me.m_bAlreadyProcessingField
            End Get
            Set
                Me.m_bAlreadyProcessingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lWastageNo() As Long
            Get
                Return Me.m_lWastageNoField
            End Get
            Set
                Me.m_lWastageNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cPosLinkWastageRow
        
        ''' <summary>
        ''' One wastage line to post. It holds a type string, offset, category, description,
        ''' quantity, weight, total, size, unit, nett, VAT, comments, manager, reason code, price
        ''' level, retail price, clerk and modifier values. No figure is derived here. With quantity
        ''' 2, retail price 3.50 and factor 1, m_dTotalVal is not set to 7.00 for you; the sender
        ''' must fill it in.
        ''' </summary>
        Private m_szTypeField As String
        
        Private m_lOffsetField As Long
        
        Private m_lCategoryField As Long
        
        Private m_szDescField As String
        
        ''' <summary>
        ''' Holds a Double, as does the m_lQty property, so a quantity such as 1.5 round-trips
        ''' without truncation.
        ''' </summary>
        Private m_lQtyField As Double
        
        Private m_dWeightField As Double
        
        Private m_dTotalValField As Double
        
        Private m_dSizeField As Double
        
        Private m_szUnitField As String
        
        ''' <summary>
        ''' Nett and VAT are stored apart from m_dTotalVal. The class never checks that nett plus
        ''' VAT equals the total.
        ''' </summary>
        Private m_dNettField As Double
        
        Private m_dVatField As Double
        
        Private m_szCommentsField As String
        
        Private m_szManagerField As String
        
        Private m_lReasonCodeField As Long
        
        ''' <summary>
        ''' The price level is a Long here, while cReportingPLURec.m_iPriceLevel is an Integer. A
        ''' caller copying from this row to that line must narrow the value, which overflows above
        ''' 2147483647.
        ''' </summary>
        Private m_lPriceLevelField As Long
        
        Private m_dRetailPriceField As Double
        
        ''' <summary>
        ''' A Long clerk number. It has no link to m_szManager, which is free text.
        ''' </summary>
        Private m_lClerkNoField As Long
        
        ''' <summary>
        ''' The modifier number is an Integer, and the factor that follows is a Double. The class
        ''' does not apply the factor to quantity, price or total.
        ''' </summary>
        Private m_iModifierNoField As Integer
        
        Private m_dModifierFactorField As Double
        
        '''<remarks/>
        Public Property m_szType() As String
            Get
                Return Me.m_szTypeField
            End Get
            Set
                Me.m_szTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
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
        Public Property m_szDesc() As String
            Get
                Return Me.m_szDescField
            End Get
            Set
                Me.m_szDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lQty() As Double
            Get
                ' Returns the stored Double unchanged. No rounding or unit conversion happens on
                ' read.
                Return Me.m_lQtyField
            End Get
            Set
                Me.m_lQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dWeight() As Double
            Get
                Return Me.m_dWeightField
            End Get
            Set
                Me.m_dWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalVal() As Double
            Get
                Return Me.m_dTotalValField
            End Get
            Set
                Me.m_dTotalValField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSize() As Double
            Get
                Return Me.m_dSizeField
            End Get
            Set
                Me.m_dSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szUnit() As String
            Get
                Return Me.m_szUnitField
            End Get
            Set
                Me.m_szUnitField = value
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
        Public Property m_szComments() As String
            Get
                Return Me.m_szCommentsField
            End Get
            Set
                Me.m_szCommentsField = value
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
        Public Property m_lReasonCode() As Long
            Get
                Return Me.m_lReasonCodeField
            End Get
            Set
                Me.m_lReasonCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPriceLevel() As Long
            Get
                Return Me.m_lPriceLevelField
            End Get
            Set
                Me.m_lPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRetailPrice() As Double
            Get
                Return Me.m_dRetailPriceField
            End Get
            Set
                Me.m_dRetailPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lClerkNo() As Long
            Get
                Return Me.m_lClerkNoField
            End Get
            Set
                Me.m_lClerkNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iModifierNo() As Integer
            Get
                Return Me.m_iModifierNoField
            End Get
            Set
                Me.m_iModifierNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dModifierFactor() As Double
            Get
                Return Me.m_dModifierFactorField
            End Get
            Set
                ' Stores any Double, including 0 or negative. A factor of 0 is not rejected, so
                ' any code that multiplies by it would produce zero.
                Me.m_dModifierFactorField = value
            End Set
        End Property
    End Class
    
End Namespace
