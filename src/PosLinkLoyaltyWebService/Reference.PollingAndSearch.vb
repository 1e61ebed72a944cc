' Holds the XML data shapes exchanged with the loyalty web service: result envelopes for customer
' transaction lookups, mandatory-field settings, card renewal and its reversal, bonus-offer and
' scheme polling, card-range and scheme listings and customer search, together with the record
' types nested in them. Each class is a plain holder, and every public property is a read/write
' wrapper over a private backing field with no validation. XmlSerializer fills or writes those
' properties as child elements in the service's namespace. Most result classes pair an error flag
' with an error text and one or more record arrays, while cCustomerSearchResult uses an enum code
' instead. When the response omits a member, value types fall back to False, 0 or Date.MinValue
' and arrays and strings to Nothing, so readers should check the error fields and guard for
' Nothing before using the records.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService

    ''' <summary>
    ''' Holds one customer's contact details and address lines flat beside an array of transaction
    ''' headers, with an error flag and text for the lookup's outcome. The attributes on each class
    ''' here do the same job: Serializable covers runtime serialization of the private fields,
    ''' DebuggerStepThrough makes the debugger skip the accessors, and XmlType puts the type in the
    ''' service namespace. XmlSerializer names elements after the public properties, so renaming a
    ''' property changes the XML contract while renaming a backing field does not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetCustomerTransactionsResult

        ''' <summary>
        ''' Boolean fields start False and keep that value when the response has no matching
        ''' element, so a missing flag reads as no error; look at m_szError as well when the
        ''' response might be partial.
        ''' </summary>
        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        Private m_szCustomerNameField As String

        Private m_szPhoneNoField As String

        Private m_szCompanyNameField As String

        Private m_szMobileNoField As String

        Private m_szEmailField As String

        ''' <summary>
        ''' The four numbered address lines are separate strings, each Nothing when its element is
        ''' missing; String.Join treats Nothing entries as empty, so it can combine them without
        ''' extra null checks.
        ''' </summary>
        Private m_szAddress1Field As String

        Private m_szAddress2Field As String

        Private m_szAddress3Field As String

        Private m_szAddress4Field As String

        Private m_szPostCodeField As String

        Private m_szContactField As String

        ''' <summary>
        ''' Nothing when the response omits the element entirely, but a zero-length array when the
        ''' element is present and empty, so loops should guard for both before reading Length.
        ''' </summary>
        Private m_arrTransactionsField() As cCustomerTransactionHeader

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' The text may be set even when m_bError is False, or empty when it is True; the class
        ''' ties neither value to the other.
        ''' </summary>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_szCustomerName() As String
            Get
                Return Me.m_szCustomerNameField
            End Get
            Set
                Me.m_szCustomerNameField = value
            End Set
        End Property

        Public Property m_szPhoneNo() As String
            Get
                Return Me.m_szPhoneNoField
            End Get
            Set
                Me.m_szPhoneNoField = value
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

        Public Property m_szContact() As String
            Get
                Return Me.m_szContactField
            End Get
            Set
                Me.m_szContactField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so writing to an element through
        ''' it alters this result object and anything else holding the same array.
        ''' </summary>
        Public Property m_arrTransactions() As cCustomerTransactionHeader()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A code and description pair with no other state; cGetCustomerTransactionItemsResult carries
    ''' an array of these next to its transaction details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLocationRec

        Private m_szCodeField As String

        Private m_szDescriptionField As String

        Public Property m_szCode() As String
            Get
                Return Me.m_szCodeField
            End Get
            Set
                Me.m_szCodeField = value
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
    ''' Error flag and text plus two independent arrays: locations and transaction details. Nothing
    ''' in the class relates an entry of one array to an entry of the other or requires their
    ''' lengths to match, so any cross-reference has to be made by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetCustomerTransactionItemsResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' Stays Nothing if the response has no locations element, independently of
        ''' m_arrTransactions, so one array may be filled while the other is not.
        ''' </summary>
        Private m_arrLocationsField() As cLocationRec

        Private m_arrTransactionsField() As cCustomerTransactionDetail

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
        ''' Setting this to Nothing is accepted, and XmlSerializer then writes no element for it
        ''' rather than an empty one.
        ''' </summary>
        Public Property m_arrLocations() As cLocationRec()
            Get
                Return Me.m_arrLocationsField
            End Get
            Set
                Me.m_arrLocationsField = value
            End Set
        End Property

        Public Property m_arrTransactions() As cCustomerTransactionDetail()
            Get
                Return Me.m_arrTransactionsField
            End Get
            Set
                Me.m_arrTransactionsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One setting per control identifier: whether it is mandatory, whether it is visible, and a
    ''' caption. The two flags are stored independently, so nothing here prevents a record that is
    ''' mandatory but not visible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cMandatoryFieldsRec

        ''' <summary>
        ''' Stored exactly as received; nothing here trims it or changes its case.
        ''' </summary>
        Private m_sControlIDField As String

        ''' <summary>
        ''' Both flags default to False when absent, so a record missing these elements reads as
        ''' optional and hidden.
        ''' </summary>
        Private m_bMandatoryField As Boolean

        Private m_bVisibleField As Boolean

        Private m_sCaptionField As String

        Public Property m_sControlID() As String
            Get
                Return Me.m_sControlIDField
            End Get
            Set
                Me.m_sControlIDField = value
            End Set
        End Property

        Public Property m_bMandatory() As Boolean
            Get
                Return Me.m_bMandatoryField
            End Get
            Set
                Me.m_bMandatoryField = value
            End Set
        End Property

        Public Property m_bVisible() As Boolean
            Get
                Return Me.m_bVisibleField
            End Get
            Set
                Me.m_bVisibleField = value
            End Set
        End Property

        Public Property m_sCaption() As String
            Get
                Return Me.m_sCaptionField
            End Get
            Set
                Me.m_sCaptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps an array of cMandatoryFieldsRec with the usual error flag and text. The array comes
    ''' first in declaration order, and XmlSerializer writes elements in that order, so moving the
    ''' property changes the XML produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetMandatoryFieldsResult

        Private m_arrRecsField() As cMandatoryFieldsRec

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' Holds no index by control identifier, so finding one setting means a linear scan, and
        ''' duplicate identifiers are kept as separate entries with nothing choosing between them.
        ''' </summary>
        Public Property m_arrRecs() As cMandatoryFieldsRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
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
    End Class

    ''' <summary>
    ''' Returns a card record together with a renewal date split into day, month and year integers,
    ''' two day counts and a scheme number. The class never combines the three date parts, so
    ''' building a Date is left to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cRenewLoyaltyCardResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        Private m_objCardRecField As cCardRec

        Private m_iRenewDayField As Integer

        Private m_iRenewMonthField As Integer

        Private m_iRenewYearField As Integer

        Private m_iRemainDaysField As Integer

        Private m_iRenewDaysField As Integer

        Private m_lSchemeNoField As Long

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
        ''' Nothing when the response has no card element, even if m_bError is False, so
        ''' dereferencing it needs a null check.
        ''' </summary>
        Public Property m_objCardRec() As cCardRec
            Get
                Return Me.m_objCardRecField
            End Get
            Set
                Me.m_objCardRecField = value
            End Set
        End Property

        ''' <summary>
        ''' The three parts are not checked together: month 13, or day 31 in a 30-day month, passes
        ''' through unchanged, and New Date(year, month, day) then throws
        ''' ArgumentOutOfRangeException. If the response omits them, all three are 0, and New
        ''' Date(0, 0, 0) throws too.
        ''' </summary>
        Public Property m_iRenewDay() As Integer
            Get
                Return Me.m_iRenewDayField
            End Get
            Set
                Me.m_iRenewDayField = value
            End Set
        End Property

        Public Property m_iRenewMonth() As Integer
            Get
                Return Me.m_iRenewMonthField
            End Get
            Set
                Me.m_iRenewMonthField = value
            End Set
        End Property

        Public Property m_iRenewYear() As Integer
            Get
                Return Me.m_iRenewYearField
            End Get
            Set
                Me.m_iRenewYearField = value
            End Set
        End Property

        ''' <summary>
        ''' Two separate Integer counts; nothing here derives one from the other or from the renewal
        ''' date parts, so they can disagree.
        ''' </summary>
        Public Property m_iRemainDays() As Integer
            Get
                Return Me.m_iRemainDaysField
            End Get
            Set
                Me.m_iRemainDaysField = value
            End Set
        End Property

        Public Property m_iRenewDays() As Integer
            Get
                Return Me.m_iRenewDaysField
            End Get
            Set
                Me.m_iRenewDaysField = value
            End Set
        End Property

        ''' <summary>
        ''' Long, like the scheme numbers in cLoyaltyCardRangeStruct and cPollSchemeRec, so
        ''' comparing them needs no conversion.
        ''' </summary>
        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set
                Me.m_lSchemeNoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries only an error flag and text; there is no other data to read back, so these two
    ''' fields are the whole outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cReverseRenewLoyaltyCardResult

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
    ''' Same shape as cPollLoyaltySchemesResult apart from the record type: error flag, error
    ''' message, records, an all-records flag, a count, a search time and an update key. The error
    ''' text here is m_szErrorMessage rather than m_szError, so code written against the other
    ''' result types cannot read it by the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cPollBonusOffersResult

        Private m_bErrorField As Boolean

        Private m_szErrorMessageField As String

        Private m_arrRecsField() As cLoyaltyBonusOffersRec

        ''' <summary>
        ''' A plain Boolean the class never sets itself; it defaults to False when absent, and
        ''' nothing ties its value to the contents of m_arrRecs.
        ''' </summary>
        Private m_bAllRecordsField As Boolean

        ''' <summary>
        ''' Held separately from m_arrRecs, and no code here keeps it equal to the array length, so
        ''' a response with m_iCount = 5 and three records deserializes without complaint; use
        ''' m_arrRecs.Length when indexing.
        ''' </summary>
        Private m_iCountField As Integer

        ''' <summary>
        ''' Date.MinValue when absent. XmlSerializer reads xs:dateTime into a Date whose Kind
        ''' follows the text: a trailing Z gives Utc, an offset gives Local after conversion, and no
        ''' suffix gives Unspecified.
        ''' </summary>
        Private m_dtSearchTimeField As Date

        ''' <summary>
        ''' Stored as received; nothing here parses or checks it, and it is Nothing when the element
        ''' is missing.
        ''' </summary>
        Private m_szUpdateKeyField As String

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szErrorMessage() As String
            Get
                Return Me.m_szErrorMessageField
            End Get
            Set
                Me.m_szErrorMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts Nothing or an array of any length and stores it without copying.
        ''' </summary>
        Public Property m_arrRecs() As cLoyaltyBonusOffersRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property

        Public Property m_bAllRecords() As Boolean
            Get
                Return Me.m_bAllRecordsField
            End Get
            Set
                Me.m_bAllRecordsField = value
            End Set
        End Property

        Public Property m_iCount() As Integer
            Get
                Return Me.m_iCountField
            End Get
            Set
                Me.m_iCountField = value
            End Set
        End Property

        Public Property m_dtSearchTime() As Date
            Get
                Return Me.m_dtSearchTimeField
            End Get
            Set
                Me.m_dtSearchTimeField = value
            End Set
        End Property

        Public Property m_szUpdateKey() As String
            Get
                Return Me.m_szUpdateKeyField
            End Get
            Set
                Me.m_szUpdateKeyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One scheme's settings as a flat record: spending thresholds, points values, message lists,
    ''' two rule groups, limits, enum-typed options, a flags value, time bounds and card ranges.
    ''' Property types set the XML types, with Integer as xs:int, Long as xs:long, Double as
    ''' xs:double, Decimal as xs:decimal and Date as xs:dateTime, so widening a property changes
    ''' what the other side must accept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cPollSchemeRec

        ''' <summary>
        ''' Nothing here checks that this agrees with m_lSchemeNo in the entries of m_arrCardRanges;
        ''' any such check is the caller's.
        ''' </summary>
        Private m_lSchemeNoField As Long

        Private m_szDescriptionField As String

        Private m_dMinSpendField As Double

        Private m_dAmountSpentField As Double

        ''' <summary>
        ''' m_iPoints and m_dPoints are independent fields of different types; neither is computed
        ''' from the other, so they can differ, for example 12 here beside 12.5 in m_dPoints.
        ''' </summary>
        Private m_iPointsField As Integer

        Private m_dPointsField As Double

        ''' <summary>
        ''' Decimal while the neighbouring amounts are Double; in Visual Basic, Decimal combined
        ''' with Double yields Double, so m_dRedValue * m_dPoints loses Decimal's exact base-10
        ''' arithmetic.
        ''' </summary>
        Private m_dRedValueField As Decimal

        ''' <summary>
        ''' A String array, so each message element arrives as its own entry; like the other two
        ''' message arrays, it is Nothing if absent.
        ''' </summary>
        Private m_szMessageField() As String

        Private m_szNotSignedUpMessageField() As String

        Private m_arrSignUpMessageField() As String

        ''' <summary>
        ''' Rule, points and change values come in two groups, with suffixes 1 and 2 and matching
        ''' types; the class keeps no link between a group's members other than the shared suffix.
        ''' </summary>
        Private m_iSchemeRule1Field As Integer

        Private m_dPointsRule1Field As Double

        Private m_iSchemeChange1Field As Integer

        Private m_iSchemeRule2Field As Integer

        Private m_dPointsRule2Field As Double

        Private m_iSchemeChange2Field As Integer

        ''' <summary>
        ''' False whenever the element is missing, which the caller cannot tell apart from an
        ''' explicit false.
        ''' </summary>
        Private m_bFoundField As Boolean

        ''' <summary>
        ''' Long here, but m_iMaxPointsPerTrans is Integer; copying m_lMaxPoints into an Integer
        ''' with CInt throws OverflowException once it passes 2,147,483,647, for example at
        ''' 3,000,000,000.
        ''' </summary>
        Private m_lMaxPointsField As Long

        Private m_iPriceLevelField As Integer

        Private m_dCashDailyToleranceField As Double

        Private m_dCashDailyAllowanceField As Double

        Private m_dMaxDailySpendField As Double

        Private m_iAdjustmentNoField As Integer

        ''' <summary>
        ''' A Double with no fixed scale in this class; nothing here says whether 0.5 or 50 is
        ''' meant.
        ''' </summary>
        Private m_dPercOfSaleAllowedToRedeemField As Double

        Private m_iOnNewAccountAwardField As Integer

        ''' <summary>
        ''' Date.MinValue when absent, so a comparison such as m_dtExpireDate &lt; Today is True for
        ''' a record that simply omitted the date.
        ''' </summary>
        Private m_dtExpireDateField As Date

        Private m_dMaxCreditLimitField As Double

        Private m_bEmailMustBeValidatedField As Boolean

        Private m_bAddPointsOnRedeemField As Boolean

        ''' <summary>
        ''' Enum fields serialize by member name. A name in the response that eNumSchemeType does
        ''' not define makes XmlSerializer throw InvalidOperationException for the whole result, and
        ''' a missing element leaves the enum's zero value.
        ''' </summary>
        Private m_eLoyaltySchemeTypeField As eNumSchemeType

        ''' <summary>
        ''' 64-bit, so masks tested against it should be Long: the Integer literal &amp;H80000000 is
        ''' -2147483648 and widens to &amp;HFFFFFFFF80000000, which sets the upper 32 bits as well.
        ''' </summary>
        Private m_lFlags1Field As Long

        Private m_eCashPeriodField As eNumCashDailyAllowanceResetPeriod

        Private m_iRedeemBasketNoField As Integer

        Private m_iMaxPointsPerTransField As Integer

        Private m_dMaxRedeemPerTransField As Double

        ''' <summary>
        ''' Two Integers with no ordering check; a from value above the to value is stored as sent.
        ''' </summary>
        Private m_iPeriodAllowanceFromTimeField As Integer

        Private m_iPeriodAllowanceToTimeField As Integer

        Private m_lPeriodAllowancePluField As Long

        ''' <summary>
        ''' Each range is its own object with its own scheme number; the array may be Nothing, and
        ''' nothing sorts it or checks the ranges for overlap.
        ''' </summary>
        Private m_arrCardRangesField() As cLoyaltyCardRangeStruct

        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set
                Me.m_lSchemeNoField = value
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
        ''' The money amounts here are Double, so they use binary floating point: 0.1 + 0.2 gives
        ''' 0.30000000000000004, and comparing m_dAmountSpent against m_dMinSpend with = can fail on
        ''' such sums.
        ''' </summary>
        Public Property m_dMinSpend() As Double
            Get
                Return Me.m_dMinSpendField
            End Get
            Set
                Me.m_dMinSpendField = value
            End Set
        End Property

        Public Property m_dAmountSpent() As Double
            Get
                Return Me.m_dAmountSpentField
            End Get
            Set
                Me.m_dAmountSpentField = value
            End Set
        End Property

        Public Property m_iPoints() As Integer
            Get
                Return Me.m_iPointsField
            End Get
            Set
                Me.m_iPointsField = value
            End Set
        End Property

        Public Property m_dPoints() As Double
            Get
                Return Me.m_dPointsField
            End Get
            Set
                Me.m_dPointsField = value
            End Set
        End Property

        Public Property m_dRedValue() As Decimal
            Get
                Return Me.m_dRedValueField
            End Get
            Set
                Me.m_dRedValueField = value
            End Set
        End Property

        Public Property m_szMessage() As String()
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
            End Set
        End Property

        Public Property m_szNotSignedUpMessage() As String()
            Get
                Return Me.m_szNotSignedUpMessageField
            End Get
            Set
                Me.m_szNotSignedUpMessageField = value
            End Set
        End Property

        Public Property m_arrSignUpMessage() As String()
            Get
                Return Me.m_arrSignUpMessageField
            End Get
            Set
                Me.m_arrSignUpMessageField = value
            End Set
        End Property

        Public Property m_iSchemeRule1() As Integer
            Get
                Return Me.m_iSchemeRule1Field
            End Get
            Set
                Me.m_iSchemeRule1Field = value
            End Set
        End Property

        Public Property m_dPointsRule1() As Double
            Get
                Return Me.m_dPointsRule1Field
            End Get
            Set
                Me.m_dPointsRule1Field = value
            End Set
        End Property

        Public Property m_iSchemeChange1() As Integer
            Get
                Return Me.m_iSchemeChange1Field
            End Get
            Set
                Me.m_iSchemeChange1Field = value
            End Set
        End Property

        Public Property m_iSchemeRule2() As Integer
            Get
                Return Me.m_iSchemeRule2Field
            End Get
            Set
                Me.m_iSchemeRule2Field = value
            End Set
        End Property

        Public Property m_dPointsRule2() As Double
            Get
                Return Me.m_dPointsRule2Field
            End Get
            Set
                Me.m_dPointsRule2Field = value
            End Set
        End Property

        Public Property m_iSchemeChange2() As Integer
            Get
                Return Me.m_iSchemeChange2Field
            End Get
            Set
                Me.m_iSchemeChange2Field = value
            End Set
        End Property

        Public Property m_bFound() As Boolean
            Get
                Return Me.m_bFoundField
            End Get
            Set
                Me.m_bFoundField = value
            End Set
        End Property

        Public Property m_lMaxPoints() As Long
            Get
                Return Me.m_lMaxPointsField
            End Get
            Set
                Me.m_lMaxPointsField = value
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

        Public Property m_dCashDailyTolerance() As Double
            Get
                Return Me.m_dCashDailyToleranceField
            End Get
            Set
                Me.m_dCashDailyToleranceField = value
            End Set
        End Property

        Public Property m_dCashDailyAllowance() As Double
            Get
                Return Me.m_dCashDailyAllowanceField
            End Get
            Set
                Me.m_dCashDailyAllowanceField = value
            End Set
        End Property

        Public Property m_dMaxDailySpend() As Double
            Get
                Return Me.m_dMaxDailySpendField
            End Get
            Set
                Me.m_dMaxDailySpendField = value
            End Set
        End Property

        Public Property m_iAdjustmentNo() As Integer
            Get
                Return Me.m_iAdjustmentNoField
            End Get
            Set
                Me.m_iAdjustmentNoField = value
            End Set
        End Property

        Public Property m_dPercOfSaleAllowedToRedeem() As Double
            Get
                Return Me.m_dPercOfSaleAllowedToRedeemField
            End Get
            Set
                Me.m_dPercOfSaleAllowedToRedeemField = value
            End Set
        End Property

        Public Property m_iOnNewAccountAward() As Integer
            Get
                Return Me.m_iOnNewAccountAwardField
            End Get
            Set
                Me.m_iOnNewAccountAwardField = value
            End Set
        End Property

        Public Property m_dtExpireDate() As Date
            Get
                Return Me.m_dtExpireDateField
            End Get
            Set
                Me.m_dtExpireDateField = value
            End Set
        End Property

        Public Property m_dMaxCreditLimit() As Double
            Get
                Return Me.m_dMaxCreditLimitField
            End Get
            Set
                Me.m_dMaxCreditLimitField = value
            End Set
        End Property

        Public Property m_bEmailMustBeValidated() As Boolean
            Get
                Return Me.m_bEmailMustBeValidatedField
            End Get
            Set
                Me.m_bEmailMustBeValidatedField = value
            End Set
        End Property

        Public Property m_bAddPointsOnRedeem() As Boolean
            Get
                Return Me.m_bAddPointsOnRedeemField
            End Get
            Set
                Me.m_bAddPointsOnRedeemField = value
            End Set
        End Property

        Public Property m_eLoyaltySchemeType() As eNumSchemeType
            Get
                Return Me.m_eLoyaltySchemeTypeField
            End Get
            Set
                Me.m_eLoyaltySchemeTypeField = value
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

        Public Property m_eCashPeriod() As eNumCashDailyAllowanceResetPeriod
            Get
                Return Me.m_eCashPeriodField
            End Get
            Set
                Me.m_eCashPeriodField = value
            End Set
        End Property

        Public Property m_iRedeemBasketNo() As Integer
            Get
                Return Me.m_iRedeemBasketNoField
            End Get
            Set
                Me.m_iRedeemBasketNoField = value
            End Set
        End Property

        Public Property m_iMaxPointsPerTrans() As Integer
            Get
                Return Me.m_iMaxPointsPerTransField
            End Get
            Set
                Me.m_iMaxPointsPerTransField = value
            End Set
        End Property

        Public Property m_dMaxRedeemPerTrans() As Double
            Get
                Return Me.m_dMaxRedeemPerTransField
            End Get
            Set
                Me.m_dMaxRedeemPerTransField = value
            End Set
        End Property

        Public Property m_iPeriodAllowanceFromTime() As Integer
            Get
                Return Me.m_iPeriodAllowanceFromTimeField
            End Get
            Set
                Me.m_iPeriodAllowanceFromTimeField = value
            End Set
        End Property

        Public Property m_iPeriodAllowanceToTime() As Integer
            Get
                Return Me.m_iPeriodAllowanceToTimeField
            End Get
            Set
                Me.m_iPeriodAllowanceToTimeField = value
            End Set
        End Property

        Public Property m_lPeriodAllowancePlu() As Long
            Get
                Return Me.m_lPeriodAllowancePluField
            End Get
            Set
                Me.m_lPeriodAllowancePluField = value
            End Set
        End Property

        Public Property m_arrCardRanges() As cLoyaltyCardRangeStruct()
            Get
                Return Me.m_arrCardRangesField
            End Get
            Set
                Me.m_arrCardRangesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A scheme number with the lower and upper card bounds of one range, all stored as Long. It is
    ''' declared as a class and so is a reference type: two arrays can share one range object, and
    ''' an edit made through one is seen through the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLoyaltyCardRangeStruct

        Private m_lSchemeNoField As Long

        Private m_lCardFromField As Long

        Private m_lCardToField As Long

        ''' <summary>
        ''' Each range carries its own scheme number, so a flat list of ranges from several schemes
        ''' can be filtered by it.
        ''' </summary>
        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set
                Me.m_lSchemeNoField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing orders the bounds, and whether each end is included is not fixed here. Card
        ''' numbers in cCustomerSearchRec are strings, so comparing needs a conversion: CLng of
        ''' 000123 gives 123, dropping the leading zeros, and Long tops out at
        ''' 9,223,372,036,854,775,807, so a 20-digit number cannot fit.
        ''' </summary>
        Public Property m_lCardFrom() As Long
            Get
                Return Me.m_lCardFromField
            End Get
            Set
                Me.m_lCardFromField = value
            End Set
        End Property

        Public Property m_lCardTo() As Long
            Get
                Return Me.m_lCardToField
            End Get
            Set
                Me.m_lCardToField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same layout as cPollBonusOffersResult, with cPollSchemeRec records in m_arrRecs; the error
    ''' flag, m_szErrorMessage text, all-records flag, count, search time and update key behave the
    ''' same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cPollLoyaltySchemesResult

        Private m_bErrorField As Boolean

        Private m_szErrorMessageField As String

        Private m_arrRecsField() As cPollSchemeRec

        Private m_bAllRecordsField As Boolean

        ''' <summary>
        ''' Not derived from m_arrRecs, and nothing here keeps the two in step, so index by
        ''' m_arrRecs.Length rather than by this count.
        ''' </summary>
        Private m_iCountField As Integer

        Private m_dtSearchTimeField As Date

        Private m_szUpdateKeyField As String

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szErrorMessage() As String
            Get
                Return Me.m_szErrorMessageField
            End Get
            Set
                Me.m_szErrorMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the passed array as is, so later edits by the caller to that array
        ''' show up here.
        ''' </summary>
        Public Property m_arrRecs() As cPollSchemeRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property

        Public Property m_bAllRecords() As Boolean
            Get
                Return Me.m_bAllRecordsField
            End Get
            Set
                Me.m_bAllRecordsField = value
            End Set
        End Property

        Public Property m_iCount() As Integer
            Get
                Return Me.m_iCountField
            End Get
            Set
                Me.m_iCountField = value
            End Set
        End Property

        ''' <summary>
        ''' Date.MinValue if absent; it follows the same Kind rules as m_dtSearchTime in
        ''' cPollBonusOffersResult.
        ''' </summary>
        Public Property m_dtSearchTime() As Date
            Get
                Return Me.m_dtSearchTimeField
            End Get
            Set
                Me.m_dtSearchTimeField = value
            End Set
        End Property

        Public Property m_szUpdateKey() As String
            Get
                Return Me.m_szUpdateKeyField
            End Get
            Set
                Me.m_szUpdateKeyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only an error flag and an error text, here named m_szErrorDesc, so it needs its own handling
    ''' where other results use m_szError or m_szErrorMessage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cSetUpdateDateResult

        Private m_bErrorField As Boolean

        Private m_szErrorDescField As String

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Error flag and text plus an array of the same cLoyaltyCardRangeStruct type nested in
    ''' cPollSchemeRec, so one range-matching routine can serve both arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetAllSchemeCardRangesResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        Private m_arrCardRangesField() As cLoyaltyCardRangeStruct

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
        ''' The getter and setter share the stored array, so a caller that sorts the returned array
        ''' with Array.Sort reorders this object's contents in place.
        ''' </summary>
        Public Property m_arrCardRanges() As cLoyaltyCardRangeStruct()
            Get
                Return Me.m_arrCardRangesField
            End Get
            Set
                Me.m_arrCardRangesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Error flag and text with an array of cSchemeRec that is Nothing when the response has none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetAllSchemeRecordsResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        Private m_arrSchemesField() As cSchemeRec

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

        Public Property m_arrSchemes() As cSchemeRec()
            Get
                Return Me.m_arrSchemesField
            End Get
            Set
                Me.m_arrSchemesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One customer row from a search: name parts, four address lines, post code, date of birth,
    ''' phone numbers, email, company, card number, customer number, contact, fax, home location and
    ''' building name. Every member except m_dtDateOfBirth and m_lCustomerNo is a String that is
    ''' Nothing when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cCustomerSearchRec

        Private m_szTitleField As String

        Private m_szForenameField As String

        Private m_szSurnameField As String

        Private m_szAddress1Field As String

        Private m_szAddress2Field As String

        Private m_szAddress3Field As String

        Private m_szAddress4Field As String

        Private m_szPostCodeField As String

        ''' <summary>
        ''' A non-nullable Date, so a customer without a date of birth reads as Date.MinValue, and
        ''' an age computed from it comes out at over two thousand years.
        ''' </summary>
        Private m_dtDateOfBirthField As Date

        Private m_szTelephoneNoField As String

        Private m_szMobileNoField As String

        Private m_szEmailField As String

        Private m_szCompanyNameField As String

        ''' <summary>
        ''' Kept as text rather than a number, so leading zeros survive here but not after
        ''' conversion to the Long bounds of cLoyaltyCardRangeStruct.
        ''' </summary>
        Private m_szCardNoField As String

        ''' <summary>
        ''' 0 when absent, which is indistinguishable from an explicit 0.
        ''' </summary>
        Private m_lCustomerNoField As Long

        Private m_szContactNameField As String

        Private m_szFaxField As String

        Private m_szHomeLocationField As String

        Private m_szBuildingNameField As String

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

        Public Property m_szCardNo() As String
            Get
                Return Me.m_szCardNoField
            End Get
            Set
                Me.m_szCardNoField = value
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

        Public Property m_szContactName() As String
            Get
                Return Me.m_szContactNameField
            End Get
            Set
                Me.m_szContactNameField = value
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

        Public Property m_szHomeLocation() As String
            Get
                Return Me.m_szHomeLocationField
            End Get
            Set
                Me.m_szHomeLocationField = value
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
    End Class

    ''' <summary>
    ''' Reports status through m_eErrorCode and m_szError, with no Boolean error flag, unlike the
    ''' other result classes here, so success is decided from the enum value. The records array is
    ''' Nothing when the response carries none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cCustomerSearchResult

        Private m_szErrorField As String

        ''' <summary>
        ''' An enum: a missing element leaves its zero value, and an undefined name in the response
        ''' makes deserialization throw InvalidOperationException.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus

        Private m_arrRecordsField() As cCustomerSearchRec

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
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
        ''' Nothing until it is set or deserialized; XmlSerializer writes no element while it is
        ''' Nothing.
        ''' </summary>
        Public Property m_arrRecords() As cCustomerSearchRec()
            Get
                Return Me.m_arrRecordsField
            End Get
            Set
                Me.m_arrRecordsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one search criterion: a field name, a value, a format and an integer m_iDP. The
    ''' value is always a String whatever m_eFormat says, so numbers and dates have to be turned
    ''' into text by the caller, and nothing here checks that text against the format or m_iDP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cSearchOptions

        ''' <summary>
        ''' Sent as plain text; nothing here checks it against any list of field names.
        ''' </summary>
        Private m_szFieldNameField As String

        Private m_szSearchValField As String

        Private m_eFormatField As eFieldFormat

        Private m_iDPField As Integer

        Public Property m_szFieldName() As String
            Get
                Return Me.m_szFieldNameField
            End Get
            Set
                Me.m_szFieldNameField = value
            End Set
        End Property

        Public Property m_szSearchVal() As String
            Get
                Return Me.m_szSearchValField
            End Get
            Set
                Me.m_szSearchValField = value
            End Set
        End Property

        Public Property m_eFormat() As eFieldFormat
            Get
                Return Me.m_eFormatField
            End Get
            Set
                Me.m_eFormatField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no range check, so negative values are stored and sent as given.
        ''' </summary>
        Public Property m_iDP() As Integer
            Get
                Return Me.m_iDPField
            End Get
            Set
                Me.m_iDPField = value
            End Set
        End Property
    End Class

End Namespace
