Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLedgerDepositWebService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class AutoFixIxvorixDifferencesResult
        
        ''' <summary>
        ''' The result of an automatic fix pass. Failure is flagged by the Boolean m_bError, not by
        ''' the eNumErrorStatus used by the c-prefixed types, so read m_bError before trusting
        ''' m_lFixCount. An absent m_lFixCount element leaves 0, which looks the same as zero fixes.
        ''' XmlSerializer binds elements in the namespace given on the class attribute, so changing
        ''' that namespace leaves every property at its default. Partial lets members be added in
        ''' another file.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Nothing here ties this text to m_bError, so a response can carry text while the flag is
        ''' False, or set the flag True with no text. An absent element leaves Nothing, so check it
        ''' with String.IsNullOrEmpty before showing or comparing it.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Long reaches 9223372036854775807. With Option Strict Off, assigning m_lFixCount to an
        ''' Integer compiles without complaint. Once the count passes 2147483647 the assignment
        ''' raises OverflowException at run time instead of truncating the value.
        ''' </summary>
        Private m_lFixCountField As Long
        
        ''' <summary>
        ''' XmlSerializer uses the public property name as the element name. Renaming a property
        ''' means the incoming element no longer matches and is silently skipped, leaving the
        ''' default value. The private backing fields are not written to XML. SerializableAttribute
        ''' serialization does use them, so their names matter there.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                ' XmlSerializer fills an instance by calling these public setters, one for each
                ' element it reads. Any logic added to a setter therefore also runs during
                ' deserialization, at a point where the object is still only partly filled.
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
        
        Public Property m_lFixCount() As Long
            Get
                Return Me.m_lFixCountField
            End Get
            Set
                Me.m_lFixCountField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cServiceCallResult
        
        ''' <summary>
        ''' Carries error text together with a status code. m_szError is Nothing when its element is
        ''' absent and an empty string when the element is present but empty.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' XmlSerializer throws InvalidOperationException when a response carries an enum name that
        ''' eNumErrorStatus does not declare. The whole response then fails to deserialize, not just
        ''' this field.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When the element is absent, the property keeps the enum's zero value. That is whichever
        ''' eNumErrorStatus member has underlying value 0, or an unnamed 0 if no member does. A
        ''' missing code therefore reads as that member, not as a distinct error of its own.
        ''' </summary>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                ' The setter accepts any value of the underlying type, so CType(99,
                ' eNumErrorStatus) is stored even if no member has that value. Writing such an
                ' object back out through XmlSerializer then fails, because the serializer writes
                ' enum values by member name.
                Me.m_eErrorCodeField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cLedgerDepositResult
        
        ''' <summary>
        ''' This uses the same eNumErrorStatus as cServiceCallResult, cGetLedgerDepositListResult
        ''' and cCreateLedgerForCustomerResult. One routine that maps a code to a user message can
        ''' serve all of them; only the name of the text property differs between types.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' The text sits in m_szMessage here, not in m_szError as on cServiceCallResult. Code that
        ''' shows error text for several result types has to read the property that each type
        ''' actually has.
        ''' </summary>
        Private m_szMessageField As String
        
        ''' <summary>
        ''' An absent reference reads as 0, which cannot be told apart from a real reference of 0. A
        ''' lookup keyed on this value after a failed or partial response then runs with 0, so check
        ''' m_eErrorCode first.
        ''' </summary>
        Private m_lRefField As Long
        
        ''' <summary>
        ''' m_lDetID is a separate Long from m_lRef, and nothing here relates the two. Like m_lRef,
        ''' it reads as 0 when its element is missing.
        ''' </summary>
        Private m_lDetIDField As Long
        
        ''' <summary>
        ''' m_iBalType is a 32-bit Integer, while the reference and detail IDs are 64-bit Long.
        ''' Assigning those IDs to Integer variables overflows above 2147483647.
        ''' </summary>
        Private m_iBalTypeField As Integer
        
        ''' <summary>
        ''' These totals are binary Doubles. For example, 0.1 + 0.2 arrives as 0.30000000000000004,
        ''' so compare balances and limits within a tolerance rather than with =.
        ''' </summary>
        Private m_dTotalDebitsField As Double
        
        ''' <summary>
        ''' An absent limit reads as 0.0. Traced through a check such as m_dTotalDebits &gt;
        ''' m_dLedgerLimit, debits of 25.0 against a missing limit give 25.0 &gt; 0.0, which is
        ''' True. A missing limit therefore behaves exactly like a limit of zero.
        ''' </summary>
        Private m_dLedgerLimitField As Double
        
        ''' <summary>
        ''' The ledger limit and the customer limit are both carried as given. This type neither
        ''' picks the lower one nor combines them, so any rule about which limit applies lives in
        ''' the calling code.
        ''' </summary>
        Private m_dCustomerLedgerLimitField As Double
        
        ''' <summary>
        ''' No balance field is returned here, so a caller subtracts one total from the other in
        ''' Double arithmetic. For example, credits of 100.1 less debits of 100.0 give
        ''' 0.09999999999999432, which Math.Round(x, 2) brings back to 0.1 for display.
        ''' </summary>
        Private m_dTotalCreditsField As Double
        
        ''' <summary>
        ''' This is reported separately from m_eErrorCode, so a result can carry a limit error under
        ''' either error code. The same unknown-enum-name rule applies as for eNumErrorStatus.
        ''' </summary>
        Private m_eLedgerLimitErrorField As enumLedgerLimitError
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        Public Property m_lRef() As Long
            Get
                Return Me.m_lRefField
            End Get
            Set
                Me.m_lRefField = value
            End Set
        End Property
        
        Public Property m_lDetID() As Long
            Get
                Return Me.m_lDetIDField
            End Get
            Set
                Me.m_lDetIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' m_iBalType is a plain Integer, not an enum. Any Integer in the response is accepted
        ''' without a check against a known set of values, and an absent element reads as 0.
        ''' </summary>
        Public Property m_iBalType() As Integer
            Get
                Return Me.m_iBalTypeField
            End Get
            Set
                Me.m_iBalTypeField = value
            End Set
        End Property
        
        Public Property m_dTotalDebits() As Double
            Get
                Return Me.m_dTotalDebitsField
            End Get
            Set
                Me.m_dTotalDebitsField = value
            End Set
        End Property
        
        Public Property m_dLedgerLimit() As Double
            Get
                Return Me.m_dLedgerLimitField
            End Get
            Set
                Me.m_dLedgerLimitField = value
            End Set
        End Property
        
        Public Property m_dCustomerLedgerLimit() As Double
            Get
                Return Me.m_dCustomerLedgerLimitField
            End Get
            Set
                Me.m_dCustomerLedgerLimitField = value
            End Set
        End Property
        
        Public Property m_dTotalCredits() As Double
            Get
                Return Me.m_dTotalCreditsField
            End Get
            Set
                Me.m_dTotalCreditsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An absent element leaves the zero value of enumLedgerLimitError. A response that omits
        ''' this field therefore reads as whichever member has value 0, and cannot be told apart
        ''' from one that really sent that member.
        ''' </summary>
        Public Property m_eLedgerLimitError() As enumLedgerLimitError
            Get
                Return Me.m_eLedgerLimitErrorField
            End Get
            Set
                Me.m_eLedgerLimitErrorField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cGetLedgerDepositListResult
        
        ''' <summary>
        ''' Customer header fields sit beside the per-ledger records, and each record repeats its
        ''' own contact fields. Nothing here keeps the header and the records in step.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' m_szMessage is Nothing when absent. In VB, &amp; treats a Nothing string as empty, so
        ''' "Error: " &amp; m_szMessage gives "Error: " rather than raising.
        ''' </summary>
        Private m_szMessageField As String
        
        ''' <summary>
        ''' This stays Nothing when the records element is absent, and is an empty array when the
        ''' element is present with no children. Check for Nothing before iterating.
        ''' </summary>
        Private m_arrRecordsField() As cLedgerDepositListRec
        
        ''' <summary>
        ''' The name parts are separate strings with no combined form. Because &amp; treats Nothing
        ''' as empty, m_szTitle &amp; " " &amp; m_szForename &amp; " " &amp; m_szSurname with only a
        ''' surname present gives the surname preceded by two spaces.
        ''' </summary>
        Private m_szTitleField As String
        
        Private m_szForenameField As String
        
        Private m_szSurnameField As String
        
        ''' <summary>
        ''' The address is four fixed lines rather than a list. A label built by joining them with
        ''' line breaks shows a blank line for each one that is Nothing or empty, unless those lines
        ''' are skipped first.
        ''' </summary>
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        ''' <summary>
        ''' The postcode is kept exactly as sent, with no spacing, case or format rule applied here.
        ''' Two values that differ only in their spacing compare unequal with =.
        ''' </summary>
        Private m_szPostCodeField As String
        
        ''' <summary>
        ''' Date is a value type, so an absent date of birth deserializes to Date.MinValue, not
        ''' Nothing. Test against Date.MinValue to detect a missing value.
        ''' </summary>
        Private m_dtDateOfBirthField As Date
        
        ''' <summary>
        ''' Telephone and mobile numbers are strings, which keeps leading zeros and any leading plus
        ''' sign. Converting one with CLng loses the zero, for example CLng("0123") gives 123.
        ''' </summary>
        Private m_szTelephoneNoField As String
        
        Private m_szMobileNoField As String
        
        Private m_szEmailField As String
        
        ''' <summary>
        ''' The company name and contact name sit beside the personal name fields. Nothing here
        ''' marks a customer as a company or a person, so code that chooses which name to show has
        ''' to test which fields are filled.
        ''' </summary>
        Private m_szCompanyNameField As String
        
        Private m_szContactNameField As String
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the stored array itself, and the setter keeps the array it is
        ''' given. Changing an element through either reference changes what this result holds, and
        ''' a caller's later edits to its own array show through here.
        ''' </summary>
        Public Property m_arrRecords() As cLedgerDepositListRec()
            Get
                Return Me.m_arrRecordsField
            End Get
            Set
                Me.m_arrRecordsField = value
            End Set
        End Property
        
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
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
        
        Public Property m_szPostCode() As String
            Get
                Return Me.m_szPostCodeField
            End Get
            Set
                Me.m_szPostCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because an absent date reads as Date.MinValue, an age worked out with
        ''' DateDiff(DateInterval.Year, m_dtDateOfBirth, Today) on a missing value comes out at more
        ''' than two thousand years instead of failing.
        ''' </summary>
        Public Property m_dtDateOfBirth() As Date
            Get
                Return Me.m_dtDateOfBirthField
            End Get
            Set
                Me.m_dtDateOfBirthField = value
            End Set
        End Property
        
        Public Property m_szTelephoneNo() As String
            Get
                Return Me.m_szTelephoneNoField
            End Get
            Set
                Me.m_szTelephoneNoField = value
            End Set
        End Property
        
        Public Property m_szMobileNo() As String
            Get
                Return Me.m_szMobileNoField
            End Get
            Set
                Me.m_szMobileNoField = value
            End Set
        End Property
        
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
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
        
        Public Property m_szContactName() As String
            Get
                Return Me.m_szContactNameField
            End Get
            Set
                Me.m_szContactNameField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cLedgerDepositListRec
        
        ''' <summary>
        ''' m_lCustomerNo and m_lRef are 64-bit. Keep them in Long variables on the caller side to
        ''' avoid overflow on large values.
        ''' </summary>
        Private m_lCustomerNoField As Long
        
        Private m_lRefField As Long
        
        ''' <summary>
        ''' The description is free text as sent. Nothing here trims or normalises it, so a lookup
        ''' on it depends on exact characters, including trailing spaces.
        ''' </summary>
        Private m_szDescriptionField As String
        
        Private m_szTitleField As String
        
        Private m_szForenameField As String
        
        Private m_szSurnameField As String
        
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        Private m_szPostCodeField As String
        
        Private m_dtDateOfBirthField As Date
        
        Private m_szTelephoneNoField As String
        
        Private m_szMobileNoField As String
        
        Private m_szEmailField As String
        
        Private m_szCompanyNameField As String
        
        ''' <summary>
        ''' These totals come per record. Summing them across m_arrRecords in Double can drift:
        ''' adding 0.1 ten times gives 0.9999999999999999, not 1.0. Totals compared for equality
        ''' therefore need a tolerance or a conversion to Decimal.
        ''' </summary>
        Private m_dTotalCreditsField As Double
        
        Private m_dTotalDebitsField As Double
        
        ''' <summary>
        ''' Both bounds default to Date.MinValue when absent. Nothing here enforces that
        ''' m_dtDateFrom is not after m_dtDateTo.
        ''' </summary>
        Private m_dtDateFromField As Date
        
        ''' <summary>
        ''' Because an absent bound reads as Date.MinValue, a test such as someDate &lt;= m_dtDateTo
        ''' is False for every real date when m_dtDateTo is missing. If the bound arrives as
        ''' midnight, the same test also leaves out anything later that day, such as 14:30 on the
        ''' end date.
        ''' </summary>
        Private m_dtDateToField As Date
        
        Private m_szContactNameField As String
        
        ''' <summary>
        ''' An absent party size reads as 0, the same as an explicit zero.
        ''' </summary>
        Private m_iNoInPartyField As Integer
        
        ''' <summary>
        ''' m_szInternalRef is a String kept apart from the Long m_lRef. Nothing here links the two
        ''' or converts between them.
        ''' </summary>
        Private m_szInternalRefField As String
        
        ''' <summary>
        ''' An absent flag reads as False, so a record with the element missing looks disabled on
        ''' the POS.
        ''' </summary>
        Private m_bEnabledOnPOSField As Boolean
        
        ''' <summary>
        ''' Locations are plain strings here and in IxvorixDifferenceLocationResult. Under the
        ''' default Option Compare Binary, matching them with = compares characters exactly, so
        ''' values that differ in case or in trailing spaces do not match.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' No other type in this document carries a numeric customer key; the list result's header
        ''' has none. Grouping records by customer therefore has to use this field.
        ''' </summary>
        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = value
            End Set
        End Property
        
        Public Property m_lRef() As Long
            Get
                Return Me.m_lRefField
            End Get
            Set
                Me.m_lRefField = value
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
        
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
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
        
        Public Property m_szPostCode() As String
            Get
                Return Me.m_szPostCodeField
            End Get
            Set
                Me.m_szPostCodeField = value
            End Set
        End Property
        
        Public Property m_dtDateOfBirth() As Date
            Get
                Return Me.m_dtDateOfBirthField
            End Get
            Set
                Me.m_dtDateOfBirthField = value
            End Set
        End Property
        
        Public Property m_szTelephoneNo() As String
            Get
                Return Me.m_szTelephoneNoField
            End Get
            Set
                Me.m_szTelephoneNoField = value
            End Set
        End Property
        
        Public Property m_szMobileNo() As String
            Get
                Return Me.m_szMobileNoField
            End Get
            Set
                Me.m_szMobileNoField = value
            End Set
        End Property
        
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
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
        
        ''' <summary>
        ''' m_dTotalCredits is declared before m_dTotalDebits on this record but after it on
        ''' cLedgerDepositResult. Code that copies totals between the two types should match them by
        ''' name, not by position.
        ''' </summary>
        Public Property m_dTotalCredits() As Double
            Get
                Return Me.m_dTotalCreditsField
            End Get
            Set
                Me.m_dTotalCreditsField = value
            End Set
        End Property
        
        Public Property m_dTotalDebits() As Double
            Get
                Return Me.m_dTotalDebitsField
            End Get
            Set
                Me.m_dTotalDebitsField = value
            End Set
        End Property
        
        Public Property m_dtDateFrom() As Date
            Get
                Return Me.m_dtDateFromField
            End Get
            Set
                Me.m_dtDateFromField = value
            End Set
        End Property
        
        Public Property m_dtDateTo() As Date
            Get
                Return Me.m_dtDateToField
            End Get
            Set
                Me.m_dtDateToField = value
            End Set
        End Property
        
        Public Property m_szContactName() As String
            Get
                Return Me.m_szContactNameField
            End Get
            Set
                Me.m_szContactNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The party size is an Integer with no range check, so zero and negative values pass
        ''' through as sent. Dividing a total by it with \ raises DivideByZeroException on zero,
        ''' while / gives Infinity, or NaN when the total is also zero.
        ''' </summary>
        Public Property m_iNoInParty() As Integer
            Get
                Return Me.m_iNoInPartyField
            End Get
            Set
                Me.m_iNoInPartyField = value
            End Set
        End Property
        
        Public Property m_szInternalRef() As String
            Get
                Return Me.m_szInternalRefField
            End Get
            Set
                Me.m_szInternalRefField = value
            End Set
        End Property
        
        Public Property m_bEnabledOnPOS() As Boolean
            Get
                Return Me.m_bEnabledOnPOSField
            End Get
            Set
                Me.m_bEnabledOnPOSField = value
            End Set
        End Property
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cCreateLedgerForCustomerResult
        
        ''' <summary>
        ''' This is the same eNumErrorStatus as the other c-prefixed results. Nothing here stops a
        ''' failed result from also carrying a record, so test this code before using m_objRec.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        Private m_szMessageField As String
        
        ''' <summary>
        ''' m_objRec can be Nothing when the service returns no record. Check m_eErrorCode and test
        ''' for Nothing before reading fields through it.
        ''' </summary>
        Private m_objRecField As cLedgerDepositListRec
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored record object itself. Edits made through m_objRec change
        ''' this result and anything else holding the same reference.
        ''' </summary>
        Public Property m_objRec() As cLedgerDepositListRec
            Get
                Return Me.m_objRecField
            End Get
            Set
                Me.m_objRecField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class cServiceTestResult
        
        ''' <summary>
        ''' The company and the location are each checked separately, and each has its own code and
        ''' text. m_bWebServiceCredentialsValid defaults to False when the element is absent, which
        ''' looks the same as invalid credentials.
        ''' </summary>
        Private m_szVersionField As String
        
        ''' <summary>
        ''' m_eCompanyError and m_eLocationError are set independently, so one test result can pass
        ''' the company check and fail the location check. Code that reports on a test should read
        ''' both rather than stop at the first.
        ''' </summary>
        Private m_eCompanyErrorField As eNumErrorStatus
        
        Private m_szCompanyErrorField As String
        
        Private m_eLocationErrorField As eNumErrorStatus
        
        Private m_szLocationErrorField As String
        
        Private m_bWebServiceCredentialsValidField As Boolean
        
        ''' <summary>
        ''' m_szVersion is text. Comparing versions as strings orders them character by character,
        ''' so "10.0" sorts before "9.0" because "1" comes before "9". System.Version compares each
        ''' number separately and places 10.0 after 9.0.
        ''' </summary>
        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set
                Me.m_szVersionField = value
            End Set
        End Property
        
        Public Property m_eCompanyError() As eNumErrorStatus
            Get
                Return Me.m_eCompanyErrorField
            End Get
            Set
                Me.m_eCompanyErrorField = value
            End Set
        End Property
        
        Public Property m_szCompanyError() As String
            Get
                Return Me.m_szCompanyErrorField
            End Get
            Set
                Me.m_szCompanyErrorField = value
            End Set
        End Property
        
        Public Property m_eLocationError() As eNumErrorStatus
            Get
                Return Me.m_eLocationErrorField
            End Get
            Set
                Me.m_eLocationErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each error text belongs with its own code, but either text can be Nothing even when its
        ''' code is set. A message built from these should still read sensibly when the text is
        ''' missing.
        ''' </summary>
        Public Property m_szLocationError() As String
            Get
                Return Me.m_szLocationErrorField
            End Get
            Set
                Me.m_szLocationErrorField = value
            End Set
        End Property
        
        Public Property m_bWebServiceCredentialsValid() As Boolean
            Get
                Return Me.m_bWebServiceCredentialsValidField
            End Get
            Set
                Me.m_bWebServiceCredentialsValidField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class IxvorixAPIRequestResult
        
        ''' <summary>
        ''' m_bNoSettings is reported separately from m_bError, and the two can be read
        ''' independently. Nothing here makes them mutually exclusive.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_bNoSettingsField As Boolean
        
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
        
        Public Property m_bNoSettings() As Boolean
            Get
                Return Me.m_bNoSettingsField
            End Get
            Set
                Me.m_bNoSettingsField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class BalanceResult
        
        ''' <summary>
        ''' m_szRef is a String here, while the other types use a Long m_lRef. Matching the two
        ''' needs a conversion that respects leading zeros: CLng("00123") gives 123, but
        ''' 123.ToString() gives "123", which does not equal "00123".
        ''' </summary>
        Private m_szRefField As String
        
        ''' <summary>
        ''' The DMN figures and the EM figures arrive side by side. Nothing in this type computes or
        ''' enforces any relation between them, so any difference is worked out by the caller.
        ''' </summary>
        Private m_dDMNDepositTakenTotalField As Double
        
        ''' <summary>
        ''' The DMN taken, refund, used and balance figures are independent Doubles. If a caller
        ''' expects taken less refund less used to equal the balance, nothing here guarantees it,
        ''' and exact = on Doubles can fail on rounding alone.
        ''' </summary>
        Private m_dDMNTakenValueField As Double
        
        Private m_dDMNRefundValueField As Double
        
        Private m_dDMNDepositUsedTotalField As Double
        
        Private m_dDMNBalanceField As Double
        
        ''' <summary>
        ''' m_bError, m_szError and m_bNotFound describe a single balance row. Inside an
        ''' IxvorixDifferenceLocationResult, each row's flags are separate from the location's own
        ''' m_bError.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' m_bNotFound is a separate flag from m_bError. Both default to False when absent, and
        ''' nothing here stops both being set at once.
        ''' </summary>
        Private m_bNotFoundField As Boolean
        
        ''' <summary>
        ''' The EM side has credits, debits and a balance. Nothing here checks that the balance
        ''' equals credits less debits, so a gap against the DMN balance can come from either side
        ''' of that sum.
        ''' </summary>
        Private m_dEMTotalCreditsField As Double
        
        Private m_dEMTotalDebitsField As Double
        
        Private m_dEMBalanceField As Double
        
        ''' <summary>
        ''' The API-taken, API-refund and manual-taken figures are separate Doubles with no total
        ''' field. Any sum of them is made by the caller.
        ''' </summary>
        Private m_dEMAPITakenBalanceField As Double
        
        Private m_dEMAPIRefundBalanceField As Double
        
        Private m_dEMManualTakenBalanceField As Double
        
        ''' <summary>
        ''' m_dDMNRefundValue and m_dDMNDepositRefund are two separate refund figures, and this type
        ''' does not say how they relate. The EM side likewise has both m_dEMAPIRefundBalance and
        ''' m_dEMDepositRefund.
        ''' </summary>
        Private m_dDMNDepositRefundField As Double
        
        Private m_dEMDepositRefundField As Double
        
        ''' <summary>
        ''' Because this reference is a String, a missing element gives Nothing rather than 0,
        ''' unlike the Long references in the c-prefixed types. CLng(Nothing) gives 0, so converting
        ''' without a check turns a missing reference into 0.
        ''' </summary>
        Public Property m_szRef() As String
            Get
                Return Me.m_szRefField
            End Get
            Set
                Me.m_szRefField = value
            End Set
        End Property
        
        Public Property m_dDMNDepositTakenTotal() As Double
            Get
                Return Me.m_dDMNDepositTakenTotalField
            End Get
            Set
                Me.m_dDMNDepositTakenTotalField = value
            End Set
        End Property
        
        Public Property m_dDMNTakenValue() As Double
            Get
                Return Me.m_dDMNTakenValueField
            End Get
            Set
                Me.m_dDMNTakenValueField = value
            End Set
        End Property
        
        Public Property m_dDMNRefundValue() As Double
            Get
                Return Me.m_dDMNRefundValueField
            End Get
            Set
                Me.m_dDMNRefundValueField = value
            End Set
        End Property
        
        Public Property m_dDMNDepositUsedTotal() As Double
            Get
                Return Me.m_dDMNDepositUsedTotalField
            End Get
            Set
                Me.m_dDMNDepositUsedTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' m_dDMNBalance and m_dEMBalance are the most direct pair to compare. A test such as
        ''' Math.Abs(m_dDMNBalance - m_dEMBalance) &gt; 0.005 treats 10.3 against 10.2 as different,
        ''' since the gap is 0.10000000000000142. It treats 10.3 against 10.3000000001 as equal.
        ''' </summary>
        Public Property m_dDMNBalance() As Double
            Get
                Return Me.m_dDMNBalanceField
            End Get
            Set
                Me.m_dDMNBalanceField = value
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
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_bNotFound() As Boolean
            Get
                Return Me.m_bNotFoundField
            End Get
            Set
                Me.m_bNotFoundField = value
            End Set
        End Property
        
        Public Property m_dEMTotalCredits() As Double
            Get
                Return Me.m_dEMTotalCreditsField
            End Get
            Set
                Me.m_dEMTotalCreditsField = value
            End Set
        End Property
        
        Public Property m_dEMTotalDebits() As Double
            Get
                Return Me.m_dEMTotalDebitsField
            End Get
            Set
                Me.m_dEMTotalDebitsField = value
            End Set
        End Property
        
        Public Property m_dEMBalance() As Double
            Get
                Return Me.m_dEMBalanceField
            End Get
            Set
                Me.m_dEMBalanceField = value
            End Set
        End Property
        
        Public Property m_dEMAPITakenBalance() As Double
            Get
                Return Me.m_dEMAPITakenBalanceField
            End Get
            Set
                Me.m_dEMAPITakenBalanceField = value
            End Set
        End Property
        
        Public Property m_dEMAPIRefundBalance() As Double
            Get
                Return Me.m_dEMAPIRefundBalanceField
            End Get
            Set
                Me.m_dEMAPIRefundBalanceField = value
            End Set
        End Property
        
        Public Property m_dEMManualTakenBalance() As Double
            Get
                Return Me.m_dEMManualTakenBalanceField
            End Get
            Set
                Me.m_dEMManualTakenBalanceField = value
            End Set
        End Property
        
        Public Property m_dDMNDepositRefund() As Double
            Get
                Return Me.m_dDMNDepositRefundField
            End Get
            Set
                Me.m_dDMNDepositRefundField = value
            End Set
        End Property
        
        Public Property m_dEMDepositRefund() As Double
            Get
                Return Me.m_dEMDepositRefundField
            End Get
            Set
                Me.m_dEMDepositRefundField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class IxvorixDifferenceLocationResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' m_lRecordCount is sent independently of m_arrBalances. Nothing here keeps it equal to
        ''' the array length, so use the array's own length when iterating.
        ''' </summary>
        Private m_lRecordCountField As Long
        
        ''' <summary>
        ''' The location is a String, with no numeric location key beside it. A caller matches a
        ''' result to the location it asked about by its text alone.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' This stays Nothing when the response has no balances element. Check for Nothing before
        ''' For Each.
        ''' </summary>
        Private m_arrBalancesField() As BalanceResult
        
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
        
        ''' <summary>
        ''' Worked case: a response with m_lRecordCount of 5 but three balance elements gives an
        ''' array of length 3. A For i = 0 To m_lRecordCount - 1 loop over it then raises
        ''' IndexOutOfRangeException at i = 3.
        ''' </summary>
        Public Property m_lRecordCount() As Long
            Get
                Return Me.m_lRecordCountField
            End Get
            Set
                Me.m_lRecordCountField = value
            End Set
        End Property
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself. Sorting it in place, for example with
        ''' Array.Sort, reorders the data this result holds for every other reader of the same
        ''' object.
        ''' </summary>
        Public Property m_arrBalances() As BalanceResult()
            Get
                Return Me.m_arrBalancesField
            End Get
            Set
                Me.m_arrBalancesField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class CalcIxvorixDifferenceResult
        
        ''' <summary>
        ''' The outer m_bError covers the whole request, while each location result carries its own
        ''' m_bError. A False outer flag does not mean every location succeeded.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Totalling every balance takes two levels of iteration. Both m_arrResults and each
        ''' location's m_arrBalances can be Nothing when their elements are absent, so each level
        ''' needs its own Nothing check.
        ''' </summary>
        Private m_arrResultsField() As IxvorixDifferenceLocationResult
        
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
        
        Public Property m_arrResults() As IxvorixDifferenceLocationResult()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Partial Public Class EnableIxvorixAPIResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The completion for this call returns an array of these results, so the company code is
        ''' what tells the entries apart. Nothing here stops two entries from sharing one code.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        ''' <summary>
        ''' An absent last date deserializes to Date.MinValue, not Nothing.
        ''' </summary>
        Private m_dtLastDateField As Date
        
        ''' <summary>
        ''' Defaults to False when the element is absent, which looks the same as an explicit False.
        ''' </summary>
        Private m_bDataHubWasEnabledField As Boolean
        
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
        
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no separate flag for a missing date. Formatting Date.MinValue with
        ''' ToShortDateString shows a year-one date rather than a blank, so test the value before
        ''' displaying it.
        ''' </summary>
        Public Property m_dtLastDate() As Date
            Get
                Return Me.m_dtLastDateField
            End Get
            Set
                Me.m_dtLastDateField = value
            End Set
        End Property
        
        Public Property m_bDataHubWasEnabled() As Boolean
            Get
                Return Me.m_bDataHubWasEnabledField
            End Get
            Set
                Me.m_bDataHubWasEnabledField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values, with the typed result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Being Friend, this constructor can only be called from code in the same assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as passed, with no copy taken. Result only ever reads
            ' index 0.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result before checking the call's outcome throws.
                ' RaiseExceptionIfNecessary raises a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled.
                ' Handlers should test e.Error and e.Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType turns a Nothing entry into False, so a missing
                ' value reads as False instead of raising. A Nothing results array raises
                ' NullReferenceException, and an empty one raises IndexOutOfRangeException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AutoFixIxvorixDifferencesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The entries are typed as Object, so they carry no compile-time type. Result applies the
        ''' cast on each read, not once in the constructor.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New keeps the exception, the cancelled flag and userState. When several calls
            ' of this kind are outstanding and each was started with its own state object, a
            ' handler can read e.UserState to tell which one completed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AutoFixIxvorixDifferencesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' For a class type, CType of a Nothing entry yields Nothing rather than raising.
                ' Result can therefore be Nothing after a call with no error and no cancellation,
                ' so test it before reading m_bError. An entry of any other type raises
                ' InvalidCastException.
                Return CType(Me.results(0),AutoFixIxvorixDifferencesResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EnableIxvorixAPICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As EnableIxvorixAPIResult()
            Get
                Me.RaiseExceptionIfNecessary
                ' This Result is an array, unlike the other completions. It can be Nothing or
                ' empty, so check before iterating. Each element carries its own m_bError, so one
                ' entry can report an error while the others do not.
                Return CType(Me.results(0),EnableIxvorixAPIResult())
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CalcIxvorixDifferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CalcIxvorixDifferenceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned object is the one held in the array, not a copy. Every handler
                ' attached to the event receives the same arguments, so edits one handler makes to
                ' this result are seen by the others.
                Return CType(Me.results(0),CalcIxvorixDifferenceResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class FixIxvorixDepositCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CalcIxvorixDifferenceResult
            Get
                Me.RaiseExceptionIfNecessary
                ' This call returns CalcIxvorixDifferenceResult, the same type as the
                ' CalcIxvorixDifference completion. Code that reads m_arrResults can serve both
                ' handlers.
                Return CType(Me.results(0),CalcIxvorixDifferenceResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class IxvorixAPIRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IxvorixAPIRequestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' A result with m_bError False can still have m_bNoSettings True. A handler that
                ' treats only m_bError as failure takes that case as success.
                Return CType(Me.results(0),IxvorixAPIRequestResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                ' e.Error reports a failure of the call itself, which is separate from
                ' m_eCompanyError or m_eLocationError reporting a failed check. A handler that
                ' reaches this line has already passed the first layer but still has to inspect
                ' the second.
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateLedgerForCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cCreateLedgerForCustomerResult
            Get
                Me.RaiseExceptionIfNecessary
                ' When present, the new record is an ordinary cLedgerDepositListRec. Code written
                ' to display list records can display the newly created one unchanged, once
                ' m_eErrorCode and a Nothing check on m_objRec allow it.
                Return CType(Me.results(0),cCreateLedgerForCustomerResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLedgerDepositListByCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The by-customer, plain and by-description list calls all return
        ''' cGetLedgerDepositListResult, so one handler body serves all three.
        ''' </summary>
        Public ReadOnly Property Result() As cGetLedgerDepositListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLedgerDepositListResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLedgerDepositListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetLedgerDepositListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLedgerDepositListResult)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLedgerDepositListByDescriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetLedgerDepositListResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetLedgerDepositListResult)
            End Get
        End Property
    End Class
    
End Namespace
