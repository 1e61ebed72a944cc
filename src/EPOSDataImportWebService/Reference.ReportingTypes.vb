' Defines the record types that carry point-of-sale reporting data for the import web service: one
' type holds a transaction's header values, and the others hold line-level details such as fiscal,
' customer, card, tax, media, adjustment, per-line tax and per-line discount values. Each class is
' only private fields behind public read/write properties, with no logic. XmlSerializer can
' therefore map each property to an XML element of the same name in the service's namespace. No
' class refers to another. Any link between records, such as a shared transaction ID or line
' number, exists only in the values callers assign. Nothing validates ranges or nulls, so whatever
' is set is what gets serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' Holds one transaction's header values. The implicit public parameterless constructor is what
    ''' XmlSerializer needs to rebuild an instance. XmlTypeAttribute ties the type to the service's
    ''' namespace. Serializable lets runtime serialization copy the private ...Field members by
    ''' name. Renaming a public property changes its XML element name, while renaming a private
    ''' field only affects runtime-serialized copies. DebuggerStepThrough makes the debugger step
    ''' over every accessor in the class.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingTransRec
        
        ''' <summary>
        ''' Like every backing field here, this starts at its type default (0, False or Nothing)
        ''' until a setter runs. There is no companion "Specified" flag, so an ID that was never set
        ''' is still written as 0 rather than left out.
        ''' </summary>
        Private m_lTransIDField As Long
        
        Private m_lTransNoField As Long
        
        Private m_iSalesModeField As Integer
        
        Private m_iSalesTypeField As Integer
        
        Private m_iRefundTypeField As Integer
        
        ''' <summary>
        ''' Declared Double, while the transaction total and discount below are Decimal. An amount
        ''' such as 0.10 is therefore held as a binary approximation here but exactly there, and
        ''' mixing the two in arithmetic needs an explicit conversion.
        ''' </summary>
        Private m_dTotalServiceChargeField As Double
        
        ''' <summary>
        ''' The sale time is kept as six separate Integer parts rather than one DateTime. Combining
        ''' them is up to the caller, and nothing checks that the parts form a real moment.
        ''' </summary>
        Private m_iSalDateDayField As Integer
        
        Private m_iSalDateMonthField As Integer
        
        Private m_iSalDateYearField As Integer
        
        Private m_iSalDateHourField As Integer
        
        Private m_iSalDateMinField As Integer
        
        Private m_iSalDateSecField As Integer
        
        Private m_lClerkIDField As Long
        
        Private m_iTrackTypeField As Integer
        
        ''' <summary>
        ''' Decimal keeps base-10 amounts exact. For example, adding 0.10 three times gives exactly
        ''' 0.30, which a Double total would only approximate.
        ''' </summary>
        Private m_dTotalField As Decimal
        
        Private m_dDiscountField As Decimal
        
        Private m_lTrackOffsetField As Long
        
        Private m_iCoversField As Integer
        
        Private m_iBillNoField As Integer
        
        Private m_lCustomerNoField As Long
        
        Private m_iSeatingAreaField As Integer
        
        Private m_iTransactionReasonField As Integer
        
        Private m_iTransPosField As Integer
        
        Private m_bSplitTransField As Boolean
        
        Private m_bRecalledField As Boolean
        
        ''' <summary>
        ''' String fields default to Nothing. XmlSerializer omits a null string element by default,
        ''' so an unset value is sent as a missing element, whereas an empty string is written as an
        ''' empty element.
        ''' </summary>
        Private m_szExternalLoyaltyCardField As String
        
        Private m_iTerminalNoField As Integer
        
        Private m_szReceiptRefField As String
        
        Private m_szResbookingRefField As String
        
        Private m_szEmployeeIDField As String
        
        Private m_lOriginalTransIDField As Long
        
        Private m_szOrderNoField As String
        
        Private m_szTransactionGUIDField As String
        
        Private m_szIntegratorIdField As String
        
        Private m_iOrderTypeField As Integer
        
        Private m_iWebOrderTypeField As Integer
        
        ''' <summary>
        ''' The serialized element takes this property's name. cReportingPlusTaxRec and
        ''' cReportingPlusDiscRec also expose m_lTransID, but nothing in these classes checks that
        ''' their values match this one.
        ''' </summary>
        Public Property m_lTransID() As Long
            Get
                Return Me.m_lTransIDField
            End Get
            Set
                ' The setter stores the value as given, with no check. A negative or zero ID is
                ' accepted and serialized unchanged.
                Me.m_lTransIDField = value
            End Set
        End Property
        
        Public Property m_lTransNo() As Long
            Get
                Return Me.m_lTransNoField
            End Get
            Set
                Me.m_lTransNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sales mode, sales type and refund type are bare Integers. Which numbers are meaningful
        ''' is not defined in this code, so any Int32 passes through.
        ''' </summary>
        Public Property m_iSalesMode() As Integer
            Get
                Return Me.m_iSalesModeField
            End Get
            Set
                Me.m_iSalesModeField = value
            End Set
        End Property
        
        Public Property m_iSalesType() As Integer
            Get
                Return Me.m_iSalesTypeField
            End Get
            Set
                Me.m_iSalesTypeField = value
            End Set
        End Property
        
        Public Property m_iRefundType() As Integer
            Get
                Return Me.m_iRefundTypeField
            End Get
            Set
                Me.m_iRefundTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the Double stored above unchanged. Converting it to Decimal for comparison with
        ''' m_dTotal may show tiny differences. For example, 0.1 + 0.2 in Double is not exactly 0.3.
        ''' </summary>
        Public Property m_dTotalServiceCharge() As Double
            Get
                Return Me.m_dTotalServiceChargeField
            End Get
            Set
                Me.m_dTotalServiceChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any Integer, including 0 or 32. Callers building a DateTime from these parts
        ''' must validate first, or the DateTime constructor will throw.
        ''' </summary>
        Public Property m_iSalDateDay() As Integer
            Get
                Return Me.m_iSalDateDayField
            End Get
            Set
                Me.m_iSalDateDayField = value
            End Set
        End Property
        
        Public Property m_iSalDateMonth() As Integer
            Get
                Return Me.m_iSalDateMonthField
            End Get
            Set
                Me.m_iSalDateMonthField = value
            End Set
        End Property
        
        Public Property m_iSalDateYear() As Integer
            Get
                Return Me.m_iSalDateYearField
            End Get
            Set
                Me.m_iSalDateYearField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hour, minute and second are combined by the reader. For example, 14, 5 and 9 stand for
        ''' 14:05:09. Nothing limits the hour to 0 to 23 or the minute and second to 0 to 59.
        ''' </summary>
        Public Property m_iSalDateHour() As Integer
            Get
                Return Me.m_iSalDateHourField
            End Get
            Set
                Me.m_iSalDateHourField = value
            End Set
        End Property
        
        Public Property m_iSalDateMin() As Integer
            Get
                Return Me.m_iSalDateMinField
            End Get
            Set
                Me.m_iSalDateMinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the six time parts. The class offers no helper to compose or split a
        ''' DateTime, so any code that sets the parts must set all six together.
        ''' </summary>
        Public Property m_iSalDateSec() As Integer
            Get
                Return Me.m_iSalDateSecField
            End Get
            Set
                Me.m_iSalDateSecField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Long here, while cReportingCustomersRec holds its clerk value as Integer.
        ''' Copying from this property into that one narrows the value and fails beyond
        ''' 2,147,483,647.
        ''' </summary>
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        Public Property m_iTrackType() As Integer
            Get
                Return Me.m_iTrackTypeField
            End Get
            Set
                Me.m_iTrackTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The total is independent of m_dDiscount and m_dTotalServiceCharge. No property
        ''' recomputes one from the others, so keeping them consistent is the caller's job.
        ''' </summary>
        Public Property m_dTotal() As Decimal
            Get
                Return Me.m_dTotalField
            End Get
            Set
                Me.m_dTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The sign is not enforced. A discount can be set to a positive or a negative figure, and
        ''' either is serialized unchanged.
        ''' </summary>
        Public Property m_dDiscount() As Decimal
            Get
                Return Me.m_dDiscountField
            End Get
            Set
                Me.m_dDiscountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Long. cReportingOthersRec has a similar m_lOffset, but no code here relates the
        ''' two.
        ''' </summary>
        Public Property m_lTrackOffset() As Long
            Get
                Return Me.m_lTrackOffsetField
            End Get
            Set
                Me.m_lTrackOffsetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Covers, bill number and seating area are plain Integers with no lower bound, so 0 or a
        ''' negative count is serialized as given.
        ''' </summary>
        Public Property m_iCovers() As Integer
            Get
                Return Me.m_iCoversField
            End Get
            Set
                Me.m_iCoversField = value
            End Set
        End Property
        
        Public Property m_iBillNo() As Integer
            Get
                Return Me.m_iBillNoField
            End Get
            Set
                Me.m_iBillNoField = value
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
        
        Public Property m_iSeatingArea() As Integer
            Get
                Return Me.m_iSeatingAreaField
            End Get
            Set
                Me.m_iSeatingAreaField = value
            End Set
        End Property
        
        Public Property m_iTransactionReason() As Integer
            Get
                Return Me.m_iTransactionReasonField
            End Get
            Set
                Me.m_iTransactionReasonField = value
            End Set
        End Property
        
        Public Property m_iTransPos() As Integer
            Get
                Return Me.m_iTransPosField
            End Get
            Set
                Me.m_iTransPosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both flags default to False. Because a Boolean is always written, an unset flag cannot
        ''' be told apart from one deliberately set to False.
        ''' </summary>
        Public Property m_bSplitTrans() As Boolean
            Get
                Return Me.m_bSplitTransField
            End Get
            Set
                Me.m_bSplitTransField = value
            End Set
        End Property
        
        Public Property m_bRecalled() As Boolean
            Get
                Return Me.m_bRecalledField
            End Get
            Set
                Me.m_bRecalledField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing until the field is set. Callers reading it must allow for a null string
        ''' before calling members such as Length.
        ''' </summary>
        Public Property m_szExternalLoyaltyCard() As String
            Get
                Return Me.m_szExternalLoyaltyCardField
            End Get
            Set
                Me.m_szExternalLoyaltyCardField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Integer, while cReportingFiscalRec holds its terminal number as a String. The
        ''' two cannot be assigned to each other without conversion, and the String form keeps
        ''' leading zeros that this one loses.
        ''' </summary>
        Public Property m_iTerminalNo() As Integer
            Get
                Return Me.m_iTerminalNoField
            End Get
            Set
                Me.m_iTerminalNoField = value
            End Set
        End Property
        
        Public Property m_szReceiptRef() As String
            Get
                Return Me.m_szReceiptRefField
            End Get
            Set
                Me.m_szReceiptRefField = value
            End Set
        End Property
        
        Public Property m_szResbookingRef() As String
            Get
                Return Me.m_szResbookingRefField
            End Get
            Set
                Me.m_szResbookingRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The employee value is a String, unlike the numeric clerk ID above. Both can be set
        ''' independently, and nothing ties one to the other.
        ''' </summary>
        Public Property m_szEmployeeID() As String
            Get
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 when no original transaction is set. Readers cannot tell "no original"
        ''' from an ID of 0 except by convention outside this class.
        ''' </summary>
        Public Property m_lOriginalTransID() As Long
            Get
                Return Me.m_lOriginalTransIDField
            End Get
            Set
                Me.m_lOriginalTransIDField = value
            End Set
        End Property
        
        Public Property m_szOrderNo() As String
            Get
                Return Me.m_szOrderNoField
            End Get
            Set
                Me.m_szOrderNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The GUID is kept as text and never parsed. Any string, including a malformed one or
        ''' Nothing, is accepted and serialized as is.
        ''' </summary>
        Public Property m_szTransactionGUID() As String
            Get
                Return Me.m_szTransactionGUIDField
            End Get
            Set
                Me.m_szTransactionGUIDField = value
            End Set
        End Property
        
        Public Property m_szIntegratorId() As String
            Get
                Return Me.m_szIntegratorIdField
            End Get
            Set
                Me.m_szIntegratorIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Order type and web order type are separate Integers. Setting one does not affect the
        ''' other.
        ''' </summary>
        Public Property m_iOrderType() As Integer
            Get
                Return Me.m_iOrderTypeField
            End Get
            Set
                Me.m_iOrderTypeField = value
            End Set
        End Property
        
        Public Property m_iWebOrderType() As Integer
            Get
                Return Me.m_iWebOrderTypeField
            End Get
            Set
                ' This is the final setter of the header record. Like all the others, it only
                ' stores the value, so adding a property here means adding both a backing field
                ' and a matching public property for it to serialize.
                Me.m_iWebOrderTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one fiscal line's document details. It shares the same attribute set as the header
    ''' record, so XML element names come from the properties and runtime serialization uses the
    ''' private fields.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingFiscalRec
        
        ''' <summary>
        ''' Several record types start with a Long line number. Nothing here keeps line numbers
        ''' unique or in sequence within a transaction.
        ''' </summary>
        Private m_lLineNumField As Long
        
        Private m_iItemTypeField As Integer
        
        Private m_iCorrectionTypeField As Integer
        
        Private m_lPositionNumberField As Long
        
        ''' <summary>
        ''' Store and terminal numbers are Strings, so a value such as "007" keeps its leading
        ''' zeros. An Integer would store that value as 7.
        ''' </summary>
        Private m_szStoreNumberField As String
        
        Private m_szTerminalNumberField As String
        
        Private m_iDocumentTypeField As Integer
        
        Private m_szDocumentNumberField As String
        
        Private m_szFiscalDocumentNumberField As String
        
        Private m_szDocumentGuidField As String
        
        Private m_szDocumentIdField As String
        
        ''' <summary>
        ''' The book date is a Long, not a DateTime, so no date parsing or range check happens here.
        ''' How the number encodes a date is left to the code that fills or reads it.
        ''' </summary>
        Private m_lDocumentBookDateField As Long
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_iItemType() As Integer
            Get
                Return Me.m_iItemTypeField
            End Get
            Set
                Me.m_iItemTypeField = value
            End Set
        End Property
        
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
            End Set
        End Property
        
        Public Property m_lPositionNumber() As Long
            Get
                Return Me.m_lPositionNumberField
            End Get
            Set
                Me.m_lPositionNumberField = value
            End Set
        End Property
        
        Public Property m_szStoreNumber() As String
            Get
                Return Me.m_szStoreNumberField
            End Get
            Set
                Me.m_szStoreNumberField = value
            End Set
        End Property
        
        Public Property m_szTerminalNumber() As String
            Get
                Return Me.m_szTerminalNumberField
            End Get
            Set
                Me.m_szTerminalNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The document type is a bare Integer. Any value is stored and serialized without mapping
        ''' to a named set.
        ''' </summary>
        Public Property m_iDocumentType() As Integer
            Get
                Return Me.m_iDocumentTypeField
            End Get
            Set
                Me.m_iDocumentTypeField = value
            End Set
        End Property
        
        Public Property m_szDocumentNumber() As String
            Get
                Return Me.m_szDocumentNumberField
            End Get
            Set
                Me.m_szDocumentNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The document number and fiscal document number are two separate strings. Setting one
        ''' leaves the other as Nothing, which XmlSerializer omits.
        ''' </summary>
        Public Property m_szFiscalDocumentNumber() As String
            Get
                Return Me.m_szFiscalDocumentNumberField
            End Get
            Set
                Me.m_szFiscalDocumentNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The document GUID and document ID are plain strings, with no format check and no link to
        ''' m_szTransactionGUID in the header record.
        ''' </summary>
        Public Property m_szDocumentGuid() As String
            Get
                Return Me.m_szDocumentGuidField
            End Get
            Set
                Me.m_szDocumentGuidField = value
            End Set
        End Property
        
        Public Property m_szDocumentId() As String
            Get
                Return Me.m_szDocumentIdField
            End Get
            Set
                Me.m_szDocumentIdField = value
            End Set
        End Property
        
        Public Property m_lDocumentBookDate() As Long
            Get
                Return Me.m_lDocumentBookDateField
            End Get
            Set
                Me.m_lDocumentBookDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one customer-related line. It covers both the original event and any correction of it,
    ''' with card details carried as text and a separate hash string.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingCustomersRec
        
        Private m_lLineNumField As Long
        
        Private m_lBusDateIDField As Long
        
        Private m_iItemTypeField As Integer
        
        ''' <summary>
        ''' Declared Integer, whereas cReportingCardTypesRec holds m_lTimeID as Long. Values past
        ''' 2,147,483,647 fit there but not here.
        ''' </summary>
        Private m_iTimeIDField As Integer
        
        ''' <summary>
        ''' The clerk ID in this record is Integer, unlike the Long clerk IDs in the header and
        ''' card-type records. Assigning from those needs a narrowing conversion, which throws on
        ''' overflow under checked arithmetic.
        ''' </summary>
        Private m_iClerkIDField As Integer
        
        Private m_iEcrIDField As Integer
        
        Private m_szDescriptionField As String
        
        Private m_iCardTypeUsedField As Integer
        
        ''' <summary>
        ''' Both the card number and its hash are held as strings side by side. Nothing here derives
        ''' one from the other, so the caller sets each one.
        ''' </summary>
        Private m_szCardNoUsedField As String
        
        Private m_szCardNoHashField As String
        
        Private m_iCorrectionTypeField As Integer
        
        ''' <summary>
        ''' Declared Integer despite sitting beside Long fields such as m_lBusDateCorrectedField.
        ''' The property below is Integer too, so the XML element is an int.
        ''' </summary>
        Private m_lCorrectionClerkIDField As Integer
        
        ''' <summary>
        ''' This is also Integer, and defaults to 0 when no override is recorded.
        ''' </summary>
        Private m_lManagerOverideField As Integer
        
        ''' <summary>
        ''' The corrected business date, the corrected item and the corrected time are only
        ''' meaningful alongside m_iCorrectionType, but nothing enforces that pairing.
        ''' </summary>
        Private m_lBusDateCorrectedField As Long
        
        Private m_iEcrCorrectedItemField As Integer
        
        Private m_iTimeCorrectedField As Integer
        
        ''' <summary>
        ''' The total value and the opening balance are Doubles, so currency amounts here are binary
        ''' approximations rather than the exact Decimal used by the header total.
        ''' </summary>
        Private m_dTotalValueField As Double
        
        Private m_lCustomerNoField As Long
        
        Private m_dOpeningBalanceField As Double
        
        ''' <summary>
        ''' The user, tab and order IDs are free-form strings, and each defaults to Nothing.
        ''' </summary>
        Private m_szUserIDField As String
        
        Private m_szTabIDField As String
        
        Private m_szOrderIDField As String
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_lBusDateID() As Long
            Get
                Return Me.m_lBusDateIDField
            End Get
            Set
                Me.m_lBusDateIDField = value
            End Set
        End Property
        
        Public Property m_iItemType() As Integer
            Get
                Return Me.m_iItemTypeField
            End Get
            Set
                Me.m_iItemTypeField = value
            End Set
        End Property
        
        Public Property m_iTimeID() As Integer
            Get
                Return Me.m_iTimeIDField
            End Get
            Set
                Me.m_iTimeIDField = value
            End Set
        End Property
        
        Public Property m_iClerkID() As Integer
            Get
                Return Me.m_iClerkIDField
            End Get
            Set
                Me.m_iClerkIDField = value
            End Set
        End Property
        
        Public Property m_iEcrID() As Integer
            Get
                Return Me.m_iEcrIDField
            End Get
            Set
                Me.m_iEcrIDField = value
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
        
        Public Property m_iCardTypeUsed() As Integer
            Get
                Return Me.m_iCardTypeUsedField
            End Get
            Set
                Me.m_iCardTypeUsedField = value
            End Set
        End Property
        
        Public Property m_szCardNoUsed() As String
            Get
                Return Me.m_szCardNoUsedField
            End Get
            Set
                Me.m_szCardNoUsedField = value
            End Set
        End Property
        
        Public Property m_szCardNoHash() As String
            Get
                Return Me.m_szCardNoHashField
            End Get
            Set
                Me.m_szCardNoHashField = value
            End Set
        End Property
        
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type is Integer, so the XML schema type is int even though neighbouring IDs are
        ''' long. Changing it to Long would change the serialized type.
        ''' </summary>
        Public Property m_lCorrectionClerkID() As Integer
            Get
                Return Me.m_lCorrectionClerkIDField
            End Get
            Set
                Me.m_lCorrectionClerkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns 0 unless set. The class has no Boolean form of this value, so readers interpret
        ''' the number themselves.
        ''' </summary>
        Public Property m_lManagerOveride() As Integer
            Get
                Return Me.m_lManagerOverideField
            End Get
            Set
                Me.m_lManagerOverideField = value
            End Set
        End Property
        
        Public Property m_lBusDateCorrected() As Long
            Get
                Return Me.m_lBusDateCorrectedField
            End Get
            Set
                Me.m_lBusDateCorrectedField = value
            End Set
        End Property
        
        Public Property m_iEcrCorrectedItem() As Integer
            Get
                Return Me.m_iEcrCorrectedItemField
            End Get
            Set
                Me.m_iEcrCorrectedItemField = value
            End Set
        End Property
        
        Public Property m_iTimeCorrected() As Integer
            Get
                Return Me.m_iTimeCorrectedField
            End Get
            Set
                Me.m_iTimeCorrectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A negative value is accepted. The record has no separate refund fields, unlike
        ''' cReportingOthersRec and cReportingMediasRec.
        ''' </summary>
        Public Property m_dTotalValue() As Double
            Get
                Return Me.m_dTotalValueField
            End Get
            Set
                Me.m_dTotalValueField = value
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
        
        ''' <summary>
        ''' The opening balance is stored independently of m_dTotalValue, and neither property
        ''' adjusts the other.
        ''' </summary>
        Public Property m_dOpeningBalance() As Double
            Get
                Return Me.m_dOpeningBalanceField
            End Get
            Set
                Me.m_dOpeningBalanceField = value
            End Set
        End Property
        
        Public Property m_szUserID() As String
            Get
                Return Me.m_szUserIDField
            End Get
            Set
                Me.m_szUserIDField = value
            End Set
        End Property
        
        Public Property m_szTabID() As String
            Get
                Return Me.m_szTabIDField
            End Get
            Set
                Me.m_szTabIDField = value
            End Set
        End Property
        
        Public Property m_szOrderID() As String
            Get
                Return Me.m_szOrderIDField
            End Get
            Set
                Me.m_szOrderIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one card-type line. It carries a card number and a hash of it, plus time, business
    ''' date, clerk and ID values, all as Long except the type.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingCardTypesRec
        
        Private m_lLineNumField As Long
        
        Private m_iCardTypeField As Integer
        
        ''' <summary>
        ''' Both the raw card number and m_szCardNoHash are kept, and both are serialized whenever
        ''' they are non-null strings.
        ''' </summary>
        Private m_szCardNoField As String
        
        ''' <summary>
        ''' This is a Long here but Integer (m_iTimeID) in cReportingCustomersRec, so copying this
        ''' value there can overflow above 2,147,483,647.
        ''' </summary>
        Private m_lTimeIDField As Long
        
        Private m_lBusDateIDField As Long
        
        Private m_lClerkIDField As Long
        
        Private m_lECRIDField As Long
        
        Private m_szCardNoHashField As String
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_iCardType() As Integer
            Get
                Return Me.m_iCardTypeField
            End Get
            Set
                Me.m_iCardTypeField = value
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
        
        Public Property m_lTimeID() As Long
            Get
                Return Me.m_lTimeIDField
            End Get
            Set
                Me.m_lTimeIDField = value
            End Set
        End Property
        
        Public Property m_lBusDateID() As Long
            Get
                Return Me.m_lBusDateIDField
            End Get
            Set
                Me.m_lBusDateIDField = value
            End Set
        End Property
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Long, whereas cReportingCustomersRec stores m_iEcrID as Integer.
        ''' </summary>
        Public Property m_lECRID() As Long
            Get
                Return Me.m_lECRIDField
            End Get
            Set
                Me.m_lECRIDField = value
            End Set
        End Property
        
        Public Property m_szCardNoHash() As String
            Get
                Return Me.m_szCardNoHashField
            End Get
            Set
                Me.m_szCardNoHashField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one tax line. It has a line number, an Integer tax number and three Double amounts,
    ''' with no computed totals.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingTaxRec
        
        Private m_lLineNumField As Long
        
        ''' <summary>
        ''' Declared Integer, and the property below matches that. cReportingPlusTaxRec names its
        ''' equivalent m_iTaxNo, so the element names differ between the two records.
        ''' </summary>
        Private m_lTaxNoField As Integer
        
        ''' <summary>
        ''' The add-on value, the non-add value and the sales total are stored separately. Setting
        ''' add-on to 1.50 and non-add to 2.00 leaves m_dSalesTotal at whatever it was, with no
        ''' summing done here.
        ''' </summary>
        Private m_dAddOnValField As Double
        
        Private m_dNonAddValField As Double
        
        Private m_dSalesTotalField As Double
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_lTaxNo() As Integer
            Get
                Return Me.m_lTaxNoField
            End Get
            Set
                Me.m_lTaxNoField = value
            End Set
        End Property
        
        Public Property m_dAddOnVal() As Double
            Get
                Return Me.m_dAddOnValField
            End Get
            Set
                Me.m_dAddOnValField = value
            End Set
        End Property
        
        Public Property m_dNonAddVal() As Double
            Get
                Return Me.m_dNonAddValField
            End Get
            Set
                Me.m_dNonAddValField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored total as is. Because the three amounts are Doubles, a sum computed
        ''' elsewhere may differ from this value in the last digits.
        ''' </summary>
        Public Property m_dSalesTotal() As Double
            Get
                Return Me.m_dSalesTotalField
            End Get
            Set
                Me.m_dSalesTotalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one line of "other" items. The value and quantity sit beside separate refund value and
    ''' refund quantity fields.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingOthersRec
        
        Private m_lLineNumField As Long
        
        Private m_iItemTypeField As Integer
        
        Private m_dTotalValueField As Double
        
        Private m_iReasonCodeField As Integer
        
        Private m_iCorrectionTypeField As Integer
        
        ''' <summary>
        ''' Quantities are whole numbers only. A fractional quantity must be rounded or scaled
        ''' before it is stored here.
        ''' </summary>
        Private m_iQtyField As Integer
        
        Private m_szDescriptionField As String
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' The refund value and refund quantity are independent of m_dTotalValue and m_iQty. A full
        ''' refund is not inferred, so callers set both pairs.
        ''' </summary>
        Private m_dRefundValueField As Double
        
        Private m_iRefundQtyField As Integer
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_iItemType() As Integer
            Get
                Return Me.m_iItemTypeField
            End Get
            Set
                Me.m_iItemTypeField = value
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
        
        Public Property m_iReasonCode() As Integer
            Get
                Return Me.m_iReasonCodeField
            End Get
            Set
                Me.m_iReasonCodeField = value
            End Set
        End Property
        
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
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
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The offset is a Long with no range check. It defaults to 0 when unset.
        ''' </summary>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dRefundValue() As Double
            Get
                Return Me.m_dRefundValueField
            End Get
            Set
                Me.m_dRefundValueField = value
            End Set
        End Property
        
        Public Property m_iRefundQty() As Integer
            Get
                Return Me.m_iRefundQtyField
            End Get
            Set
                Me.m_iRefundQtyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one media line. It carries value and base value, change and voucher details, a card
    ''' hash and a token, each with its own refund counterpart.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingMediasRec
        
        Private m_lLineNumField As Long
        
        Private m_iMediaNoField As Integer
        
        Private m_dTotalValueField As Double
        
        Private m_iCorrectionTypeField As Integer
        
        ''' <summary>
        ''' This is False unless set. Being a Boolean, it is always written, so readers will see
        ''' False for media lines that never set it.
        ''' </summary>
        Private m_bIsChangeField As Boolean
        
        ''' <summary>
        ''' The base value is stored apart from m_dTotalValue. For example, a total of 10.0 with a
        ''' base value of 8.5 is kept exactly as given, with no conversion between the two.
        ''' </summary>
        Private m_dMediaBaseValueField As Double
        
        Private m_szReferenceField As String
        
        ''' <summary>
        ''' The voucher code is text and the voucher system is an Integer. Both default
        ''' independently, so a code without a system, or the reverse, is possible.
        ''' </summary>
        Private m_szVoucherCodeField As String
        
        Private m_iVoucherSystemField As Integer
        
        Private m_szDescriptionField As String
        
        Private m_iQtyField As Integer
        
        Private m_szCardNoHashField As String
        
        ''' <summary>
        ''' The token is an opaque string held and serialized unchanged. It defaults to Nothing, and
        ''' an unset token is omitted from the XML.
        ''' </summary>
        Private m_szEFTTokenField As String
        
        ''' <summary>
        ''' The refund value and the refund media base value mirror m_dTotalValue and
        ''' m_dMediaBaseValue. None of the four is derived from another.
        ''' </summary>
        Private m_dRefundValueField As Double
        
        Private m_dRefundMediaBaseValueField As Double
        
        Private m_iRefundQtyField As Integer
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_iMediaNo() As Integer
            Get
                Return Me.m_iMediaNoField
            End Get
            Set
                Me.m_iMediaNoField = value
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
        
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
            End Set
        End Property
        
        Public Property m_bIsChange() As Boolean
            Get
                Return Me.m_bIsChangeField
            End Get
            Set
                Me.m_bIsChangeField = value
            End Set
        End Property
        
        Public Property m_dMediaBaseValue() As Double
            Get
                Return Me.m_dMediaBaseValueField
            End Get
            Set
                Me.m_dMediaBaseValueField = value
            End Set
        End Property
        
        Public Property m_szReference() As String
            Get
                Return Me.m_szReferenceField
            End Get
            Set
                Me.m_szReferenceField = value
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
        
        Public Property m_iVoucherSystem() As Integer
            Get
                Return Me.m_iVoucherSystemField
            End Get
            Set
                Me.m_iVoucherSystemField = value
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
        
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
        
        Public Property m_szCardNoHash() As String
            Get
                Return Me.m_szCardNoHashField
            End Get
            Set
                Me.m_szCardNoHashField = value
            End Set
        End Property
        
        Public Property m_szEFTToken() As String
            Get
                Return Me.m_szEFTTokenField
            End Get
            Set
                Me.m_szEFTTokenField = value
            End Set
        End Property
        
        Public Property m_dRefundValue() As Double
            Get
                Return Me.m_dRefundValueField
            End Get
            Set
                Me.m_dRefundValueField = value
            End Set
        End Property
        
        Public Property m_dRefundMediaBaseValue() As Double
            Get
                Return Me.m_dRefundMediaBaseValueField
            End Get
            Set
                Me.m_dRefundMediaBaseValueField = value
            End Set
        End Property
        
        Public Property m_iRefundQty() As Integer
            Get
                Return Me.m_iRefundQtyField
            End Get
            Set
                Me.m_iRefundQtyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one adjustment line. It carries the adjustment number, quantity, value, reason and
    ''' voucher details, customer, an auto-added flag and refund counterparts.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingAdjustmentsRec
        
        Private m_lLineNumField As Long
        
        ''' <summary>
        ''' Held as Long. cReportingPlusDiscRec carries an m_lAdjustmentNo of the same type, which
        ''' allows direct assignment between them.
        ''' </summary>
        Private m_lAdjustmentNoField As Long
        
        Private m_iQtyField As Integer
        
        Private m_dTotalValueField As Double
        
        Private m_iCorrectionTypeField As Integer
        
        Private m_iReasonCodeField As Integer
        
        Private m_szVoucherCodeField As String
        
        Private m_iVoucherSystemField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' The customer number is Long, matching the header record's m_lCustomerNo, and defaults to
        ''' 0 when unset.
        ''' </summary>
        Private m_lCustomerNoField As Long
        
        ''' <summary>
        ''' Defaults to False, so an adjustment is reported as manually added unless a caller sets
        ''' this flag.
        ''' </summary>
        Private m_bAutoAddedField As Boolean
        
        Private m_iRefundQtyField As Integer
        
        Private m_dRefundValueField As Double
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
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
        
        Public Property m_iCorrectionType() As Integer
            Get
                Return Me.m_iCorrectionTypeField
            End Get
            Set
                Me.m_iCorrectionTypeField = value
            End Set
        End Property
        
        Public Property m_iReasonCode() As Integer
            Get
                Return Me.m_iReasonCodeField
            End Get
            Set
                Me.m_iReasonCodeField = value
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
        
        Public Property m_iVoucherSystem() As Integer
            Get
                Return Me.m_iVoucherSystemField
            End Get
            Set
                Me.m_iVoucherSystemField = value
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
        
        Public Property m_bAutoAdded() As Boolean
            Get
                Return Me.m_bAutoAddedField
            End Get
            Set
                Me.m_bAutoAddedField = value
            End Set
        End Property
        
        Public Property m_iRefundQty() As Integer
            Get
                Return Me.m_iRefundQtyField
            End Get
            Set
                Me.m_iRefundQtyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The refund value is kept separately from m_dTotalValue, and this setter does no check
        ''' that it stays within the original value.
        ''' </summary>
        Public Property m_dRefundValue() As Double
            Get
                Return Me.m_dRefundValueField
            End Get
            Set
                Me.m_dRefundValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds tax applied to one sale line. It has its own m_lTransID and m_lPluLineNum, which are
    ''' plain Long values with no reference to another object.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingPlusTaxRec
        
        Private m_lTransIDField As Long
        
        ''' <summary>
        ''' This line number is separate from m_lPluLineNum below. One identifies this tax row and
        ''' the other holds a line value from elsewhere, and nothing checks that either exists.
        ''' </summary>
        Private m_lLineNumField As Long
        
        Private m_iTaxNoField As Integer
        
        Private m_dAddOnValueField As Double
        
        ''' <summary>
        ''' The element name is m_dNonAddValue, while cReportingTaxRec uses m_dNonAddVal. Code
        ''' copying between them must map the names one by one.
        ''' </summary>
        Private m_dNonAddValueField As Double
        
        Private m_lPluLineNumField As Long
        
        Private m_dRefund_AddOnValueField As Double
        
        ''' <summary>
        ''' The names are inconsistent between the pair. The add-on refund is m_dRefund_AddOnValue,
        ''' but this one is m_dRefund_NonAddOnValue, not m_dRefund_NonAddValue. The property name
        ''' becomes the element name, so renaming it changes the XML.
        ''' </summary>
        Private m_dRefund_NonAddOnValueField As Double
        
        Public Property m_lTransID() As Long
            Get
                Return Me.m_lTransIDField
            End Get
            Set
                Me.m_lTransIDField = value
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
        
        Public Property m_iTaxNo() As Integer
            Get
                Return Me.m_iTaxNoField
            End Get
            Set
                Me.m_iTaxNoField = value
            End Set
        End Property
        
        Public Property m_dAddOnValue() As Double
            Get
                Return Me.m_dAddOnValueField
            End Get
            Set
                Me.m_dAddOnValueField = value
            End Set
        End Property
        
        Public Property m_dNonAddValue() As Double
            Get
                Return Me.m_dNonAddValueField
            End Get
            Set
                Me.m_dNonAddValueField = value
            End Set
        End Property
        
        Public Property m_lPluLineNum() As Long
            Get
                Return Me.m_lPluLineNumField
            End Get
            Set
                Me.m_lPluLineNumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The refund amounts are independent of the forward amounts above. Setting m_dAddOnValue
        ''' to 2.0 does not set or limit this value.
        ''' </summary>
        Public Property m_dRefund_AddOnValue() As Double
            Get
                Return Me.m_dRefund_AddOnValueField
            End Get
            Set
                Me.m_dRefund_AddOnValueField = value
            End Set
        End Property
        
        Public Property m_dRefund_NonAddOnValue() As Double
            Get
                Return Me.m_dRefund_NonAddOnValueField
            End Get
            Set
                Me.m_dRefund_NonAddOnValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a discount or service charge applied to one sale line. It is keyed by its own
    ''' transaction ID, line number, line value from elsewhere and adjustment line number.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Public Class cReportingPlusDiscRec
        
        Private m_lTransIDField As Long
        
        Private m_lLineNumField As Long
        
        Private m_lAdjustmentNoField As Long
        
        Private m_dTotalValueField As Double
        
        ''' <summary>
        ''' One record type covers both discounts and service charges. This flag, False by default,
        ''' is the only thing that tells them apart.
        ''' </summary>
        Private m_bIsServiceChargeField As Boolean
        
        Private m_lPluLineNumField As Long
        
        Private m_lClerkIDField As Long
        
        ''' <summary>
        ''' This line number is stored beside m_lPluLineNum, but nothing checks that a matching
        ''' adjustment line exists.
        ''' </summary>
        Private m_lAdjustmentLineNumField As Long
        
        ''' <summary>
        ''' The refund value is independent of m_dTotalValue. A partial refund such as 2.5 against a
        ''' total of 10.0 is stored exactly as given.
        ''' </summary>
        Private m_dRefundValueField As Double
        
        Public Property m_lTransID() As Long
            Get
                Return Me.m_lTransIDField
            End Get
            Set
                Me.m_lTransIDField = value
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
        
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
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
        
        Public Property m_bIsServiceCharge() As Boolean
            Get
                Return Me.m_bIsServiceChargeField
            End Get
            Set
                Me.m_bIsServiceChargeField = value
            End Set
        End Property
        
        Public Property m_lPluLineNum() As Long
            Get
                Return Me.m_lPluLineNumField
            End Get
            Set
                Me.m_lPluLineNumField = value
            End Set
        End Property
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        Public Property m_lAdjustmentLineNum() As Long
            Get
                Return Me.m_lAdjustmentLineNumField
            End Get
            Set
                Me.m_lAdjustmentLineNumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property in the file. It follows the same pattern as the rest: a bare
        ''' getter and setter over a private field, with no rounding or sign handling.
        ''' </summary>
        Public Property m_dRefundValue() As Double
            Get
                Return Me.m_dRefundValueField
            End Get
            Set
                Me.m_dRefundValueField = value
            End Set
        End Property
    End Class
    
End Namespace
