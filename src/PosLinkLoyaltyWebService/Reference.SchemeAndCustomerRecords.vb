' Defines record types that carry values between a program and a web service as XML: scheme
' settings, a customer record with nested diet entries, a counter result, and a stamp reward that
' holds adjustments, which in turn hold adjustment details. Each class only keeps private fields
' behind public properties whose Get and Set read and write the field directly, with no
' validation, defaults or derived values. XmlSerializer maps each public property to an XML
' element named after the property, inside the namespace that XmlTypeAttribute sets, so renaming a
' property or changing its type changes what goes over the wire. Instances are filled either by
' the caller or by deserializing a response, and no call order is required. The attributes also
' mark the classes as serializable and make the debugger step over their accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cSchemeRec
        Inherits Object
        
        ''' <summary>
        ''' Every value in this class is stored on its own, and no property reads or adjusts
        ''' another, so any consistency between settings is up to whoever fills the record. A Long
        ''' here is 64-bit and maps to xs:long in XML, while Integer members are 32-bit and map to
        ''' xs:int.
        ''' </summary>
        Private m_lSchemeNoField As Long
        
        ''' <summary>
        ''' A String field is Nothing on a new instance, and XmlSerializer leaves a Nothing string
        ''' out of the XML. A reader that finds no element keeps Nothing, but an empty element gives
        ''' an empty string, so code reading this must handle both Nothing and "".
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Amounts held as Double are binary floating point, so a value such as 0.1 is not stored
        ''' exactly. For example, 0.1 + 0.2 gives 0.30000000000000004, so comparing spend amounts
        ''' for equality needs rounding or a tolerance.
        ''' </summary>
        Private m_dMinSpendField As Double
        
        ''' <summary>
        ''' Stored separately from m_dMinSpend. The record itself compares nothing, so a check such
        ''' as spent &gt;= minimum has to be made by whoever uses the two values.
        ''' </summary>
        Private m_dAmountSpentField As Double
        
        ''' <summary>
        ''' Option Strict Off lets a Long or Double be assigned here without an explicit conversion,
        ''' and the conversion then happens at runtime. A value of 3,000,000,000 compiles but throws
        ''' OverflowException. A Double of 2.5 becomes 2 and 3.5 becomes 4, because the conversion
        ''' rounds halves to even.
        ''' </summary>
        Private m_iPointsField As Integer
        
        ''' <summary>
        ''' This is kept apart from m_iPoints, and setting one never updates the other. A record can
        ''' therefore carry a whole-number count and a fractional count that disagree.
        ''' </summary>
        Private m_dPointsField As Double
        
        ''' <summary>
        ''' Unlike the Double amounts, this is a Decimal, which holds base-10 values exactly and
        ''' maps to xs:decimal. Mixing it with a Double in one expression produces a Double under VB
        ''' rules, so the exact decimal value is lost in that result.
        ''' </summary>
        Private m_dRedValueField As Decimal
        
        ''' <summary>
        ''' A String() is written as a wrapper element with one child element per entry, and a
        ''' Nothing array is left out entirely. After deserialization a missing element leaves
        ''' Nothing, while an empty wrapper gives a zero-length array, so test for Nothing before
        ''' reading Length.
        ''' </summary>
        Private m_szMessageField() As String
        
        ''' <summary>
        ''' Follows the same array rules as m_szMessage. The three message arrays carry no length
        ''' relation to each other.
        ''' </summary>
        Private m_szNotSignedUpMessageField() As String
        
        ''' <summary>
        ''' The prefix differs from the other message arrays, but the type and the way it is
        ''' serialized are the same. The property name is still the XML element name.
        ''' </summary>
        Private m_arrSignUpMessageField() As String
        
        ''' <summary>
        ''' Rule, points and change values come in two numbered sets held as separate scalars rather
        ''' than an array. A third set would need new properties, and so new element names, on both
        ''' ends of the exchange.
        ''' </summary>
        Private m_iSchemeRule1Field As Integer
        
        ''' <summary>
        ''' Pairs with m_iSchemeRule1 only by its numeric suffix. Nothing checks that a points value
        ''' is set when a rule is.
        ''' </summary>
        Private m_dPointsRule1Field As Double
        
        Private m_iSchemeChange1Field As Integer
        
        ''' <summary>
        ''' The second set mirrors the first, and the two sets are stored and serialized
        ''' independently.
        ''' </summary>
        Private m_iSchemeRule2Field As Integer
        
        Private m_dPointsRule2Field As Double
        
        Private m_iSchemeChange2Field As Integer
        
        ''' <summary>
        ''' A Boolean starts as False, so a new instance reads as not found until something sets it.
        ''' Because a Boolean is a value type it is always written to XML, and an unset False cannot
        ''' be told apart from an explicit one. cCustomerRec keeps its own m_bFound, and nothing
        ''' links the two.
        ''' </summary>
        Private m_bFoundField As Boolean
        
        ''' <summary>
        ''' This is a Long, while m_iMaxPointsPerTrans is an Integer. Comparing the two widens the
        ''' Integer with no loss, but copying this value into an Integer can throw OverflowException
        ''' above 2,147,483,647.
        ''' </summary>
        Private m_lMaxPointsField As Long
        
        ''' <summary>
        ''' Any Integer is accepted, including zero and negative numbers. No range is checked here.
        ''' </summary>
        Private m_iPriceLevelField As Integer
        
        ''' <summary>
        ''' This tolerance, m_dCashDailyAllowance and m_eCashPeriod are three independent values.
        ''' The record neither combines them nor resets anything when the period changes.
        ''' </summary>
        Private m_dCashDailyToleranceField As Double
        
        Private m_dCashDailyAllowanceField As Double
        
        ''' <summary>
        ''' A Double limit that is stored as given. Nothing compares it with
        ''' cCustomerRec.m_dTotalSpendToday.
        ''' </summary>
        Private m_dMaxDailySpendField As Double
        
        ''' <summary>
        ''' The adjustment numbers in cCounterResult and cRewardAdjustmentDet are also Integer, so
        ''' values move between these types without widening or narrowing.
        ''' </summary>
        Private m_iAdjustmentNoField As Integer
        
        ''' <summary>
        ''' The property stores whatever number it is given. No range, such as 0 to 100, is checked.
        ''' </summary>
        Private m_dPercOfSaleAllowedToRedeemField As Double
        
        Private m_iOnNewAccountAwardField As Integer
        
        ''' <summary>
        ''' A Date is a value type, so an unset one holds Date.MinValue and is still written to XML.
        ''' A reader can tell it apart only by comparing against Date.MinValue. XmlSerializer writes
        ''' a Local value with its UTC offset, a Utc value with Z and an Unspecified value with no
        ''' offset, so the receiving side may shift the time when kinds differ.
        ''' </summary>
        Private m_dtExpireDateField As Date
        
        Private m_dMaxCreditLimitField As Double
        
        Private m_bEmailMustBeValidatedField As Boolean
        
        Private m_bAddPointsOnRedeemField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes an enum value as the name of its member. Both ends therefore need
        ''' the same member names, and a received name that the enum lacks makes deserialization
        ''' fail.
        ''' </summary>
        Private m_eLoyaltySchemeTypeField As eNumSchemeType
        
        ''' <summary>
        ''' A 64-bit Long with no meaning given to its bits in this class. Individual bits are
        ''' tested with And, for example (m_lFlags1 And 4) &lt;&gt; 0 checks the third bit from the
        ''' right.
        ''' </summary>
        Private m_lFlags1Field As Long
        
        ''' <summary>
        ''' Follows the same name-based enum rule as m_eLoyaltySchemeType.
        ''' </summary>
        Private m_eCashPeriodField As eNumCashDailyAllowanceResetPeriod
        
        ''' <summary>
        ''' An Integer, whereas cCounterResult.m_lBasketNo is a Long. Assigning that Long here
        ''' narrows it and can overflow.
        ''' </summary>
        Private m_iRedeemBasketNoField As Integer
        
        Private m_iMaxPointsPerTransField As Integer
        
        ''' <summary>
        ''' Like the other Double limits, this is stored as given and never checked against
        ''' m_dPercOfSaleAllowedToRedeem or m_dMaxDailySpend.
        ''' </summary>
        Private m_dMaxRedeemPerTransField As Double
        
        ''' <summary>
        ''' The from and to values are plain Integers with no ordering enforced, so a from value
        ''' larger than the to value is stored unchanged.
        ''' </summary>
        Private m_iPeriodAllowanceFromTimeField As Integer
        
        Private m_iPeriodAllowanceToTimeField As Integer
        
        ''' <summary>
        ''' A Long, so it is written to XML as xs:long. Nothing ties it to the two period time
        ''' values.
        ''' </summary>
        Private m_lPeriodAllowancePluField As Long
        
        ''' <summary>
        ''' From here on, each Boolean starts as False and is always serialized. A receiver
        ''' therefore cannot distinguish a flag that was never set from one set to False.
        ''' </summary>
        Private m_bPointsCalcOnFractionField As Boolean
        
        Private m_bAddCardIfNotFoundField As Boolean
        
        ''' <summary>
        ''' Setting this changes no other member. The record still carries every other setting for a
        ''' disabled scheme.
        ''' </summary>
        Private m_bSchemeDisabledField As Boolean
        
        Private m_bRedemptionOnlyIfSignedUpField As Boolean
        
        Private m_bShowSchemeNotUsedMessageField As Boolean
        
        Private m_bOnlySchemeAdjustmentsAllowedField As Boolean
        
        Private m_bNoActivationCodePrintedField As Boolean
        
        ''' <summary>
        ''' cCustomerRec also has an m_iRewardGroup. The two are separate fields, and matching them
        ''' is left to the caller.
        ''' </summary>
        Private m_iRewardGroupField As Integer
        
        '''<remarks/>
        Public Property m_lSchemeNo() As Long
            Get
                ' This getter and setter pass values straight through, so any Long is accepted,
                ' including zero and negative numbers. Every other property in the document
                ' follows the same pattern.
                Return Me.m_lSchemeNoField
            End Get
            Set
                Me.m_lSchemeNoField = value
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
        Public Property m_dMinSpend() As Double
            Get
                Return Me.m_dMinSpendField
            End Get
            Set
                Me.m_dMinSpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dAmountSpent() As Double
            Get
                Return Me.m_dAmountSpentField
            End Get
            Set
                Me.m_dAmountSpentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPoints() As Integer
            Get
                Return Me.m_iPointsField
            End Get
            Set
                Me.m_iPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPoints() As Double
            Get
                Return Me.m_dPointsField
            End Get
            Set
                Me.m_dPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRedValue() As Decimal
            Get
                Return Me.m_dRedValueField
            End Get
            Set
                Me.m_dRedValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMessage() As String()
            Get
                ' Returns the stored array itself rather than a copy. A caller who changes an
                ' element changes this record.
                Return Me.m_szMessageField
            End Get
            Set
                ' Keeps the caller's array reference. Later changes to that array by the caller
                ' also appear here.
                Me.m_szMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szNotSignedUpMessage() As String()
            Get
                Return Me.m_szNotSignedUpMessageField
            End Get
            Set
                Me.m_szNotSignedUpMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrSignUpMessage() As String()
            Get
                Return Me.m_arrSignUpMessageField
            End Get
            Set
                Me.m_arrSignUpMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSchemeRule1() As Integer
            Get
                Return Me.m_iSchemeRule1Field
            End Get
            Set
                Me.m_iSchemeRule1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPointsRule1() As Double
            Get
                Return Me.m_dPointsRule1Field
            End Get
            Set
                Me.m_dPointsRule1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSchemeChange1() As Integer
            Get
                Return Me.m_iSchemeChange1Field
            End Get
            Set
                Me.m_iSchemeChange1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSchemeRule2() As Integer
            Get
                Return Me.m_iSchemeRule2Field
            End Get
            Set
                Me.m_iSchemeRule2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPointsRule2() As Double
            Get
                Return Me.m_dPointsRule2Field
            End Get
            Set
                Me.m_dPointsRule2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSchemeChange2() As Integer
            Get
                Return Me.m_iSchemeChange2Field
            End Get
            Set
                Me.m_iSchemeChange2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bFound() As Boolean
            Get
                Return Me.m_bFoundField
            End Get
            Set
                Me.m_bFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMaxPoints() As Long
            Get
                Return Me.m_lMaxPointsField
            End Get
            Set
                Me.m_lMaxPointsField = value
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
        Public Property m_dCashDailyTolerance() As Double
            Get
                Return Me.m_dCashDailyToleranceField
            End Get
            Set
                Me.m_dCashDailyToleranceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashDailyAllowance() As Double
            Get
                Return Me.m_dCashDailyAllowanceField
            End Get
            Set
                Me.m_dCashDailyAllowanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dMaxDailySpend() As Double
            Get
                Return Me.m_dMaxDailySpendField
            End Get
            Set
                Me.m_dMaxDailySpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iAdjustmentNo() As Integer
            Get
                Return Me.m_iAdjustmentNoField
            End Get
            Set
                Me.m_iAdjustmentNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dPercOfSaleAllowedToRedeem() As Double
            Get
                Return Me.m_dPercOfSaleAllowedToRedeemField
            End Get
            Set
                Me.m_dPercOfSaleAllowedToRedeemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iOnNewAccountAward() As Integer
            Get
                Return Me.m_iOnNewAccountAwardField
            End Get
            Set
                Me.m_iOnNewAccountAwardField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtExpireDate() As Date
            Get
                Return Me.m_dtExpireDateField
            End Get
            Set
                Me.m_dtExpireDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dMaxCreditLimit() As Double
            Get
                Return Me.m_dMaxCreditLimitField
            End Get
            Set
                Me.m_dMaxCreditLimitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEmailMustBeValidated() As Boolean
            Get
                Return Me.m_bEmailMustBeValidatedField
            End Get
            Set
                Me.m_bEmailMustBeValidatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAddPointsOnRedeem() As Boolean
            Get
                Return Me.m_bAddPointsOnRedeemField
            End Get
            Set
                Me.m_bAddPointsOnRedeemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eLoyaltySchemeType() As eNumSchemeType
            Get
                Return Me.m_eLoyaltySchemeTypeField
            End Get
            Set
                Me.m_eLoyaltySchemeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lFlags1() As Long
            Get
                Return Me.m_lFlags1Field
            End Get
            Set
                Me.m_lFlags1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eCashPeriod() As eNumCashDailyAllowanceResetPeriod
            Get
                Return Me.m_eCashPeriodField
            End Get
            Set
                Me.m_eCashPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRedeemBasketNo() As Integer
            Get
                Return Me.m_iRedeemBasketNoField
            End Get
            Set
                Me.m_iRedeemBasketNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxPointsPerTrans() As Integer
            Get
                Return Me.m_iMaxPointsPerTransField
            End Get
            Set
                Me.m_iMaxPointsPerTransField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dMaxRedeemPerTrans() As Double
            Get
                Return Me.m_dMaxRedeemPerTransField
            End Get
            Set
                Me.m_dMaxRedeemPerTransField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPeriodAllowanceFromTime() As Integer
            Get
                Return Me.m_iPeriodAllowanceFromTimeField
            End Get
            Set
                Me.m_iPeriodAllowanceFromTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPeriodAllowanceToTime() As Integer
            Get
                Return Me.m_iPeriodAllowanceToTimeField
            End Get
            Set
                Me.m_iPeriodAllowanceToTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPeriodAllowancePlu() As Long
            Get
                Return Me.m_lPeriodAllowancePluField
            End Get
            Set
                Me.m_lPeriodAllowancePluField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bPointsCalcOnFraction() As Boolean
            Get
                Return Me.m_bPointsCalcOnFractionField
            End Get
            Set
                Me.m_bPointsCalcOnFractionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAddCardIfNotFound() As Boolean
            Get
                Return Me.m_bAddCardIfNotFoundField
            End Get
            Set
                Me.m_bAddCardIfNotFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSchemeDisabled() As Boolean
            Get
                Return Me.m_bSchemeDisabledField
            End Get
            Set
                Me.m_bSchemeDisabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRedemptionOnlyIfSignedUp() As Boolean
            Get
                Return Me.m_bRedemptionOnlyIfSignedUpField
            End Get
            Set
                Me.m_bRedemptionOnlyIfSignedUpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bShowSchemeNotUsedMessage() As Boolean
            Get
                Return Me.m_bShowSchemeNotUsedMessageField
            End Get
            Set
                Me.m_bShowSchemeNotUsedMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOnlySchemeAdjustmentsAllowed() As Boolean
            Get
                Return Me.m_bOnlySchemeAdjustmentsAllowedField
            End Get
            Set
                Me.m_bOnlySchemeAdjustmentsAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bNoActivationCodePrinted() As Boolean
            Get
                Return Me.m_bNoActivationCodePrintedField
            End Get
            Set
                Me.m_bNoActivationCodePrintedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardGroup() As Integer
            Get
                Return Me.m_iRewardGroupField
            End Get
            Set
                Me.m_iRewardGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cCustomerRec
        Inherits Object
        
        ''' <summary>
        ''' cCustomerRec holds one customer's details, balances, flags, picture bytes and diet
        ''' entries as independent properties. None of them is derived from another, and none is
        ''' validated. The customer number is a 64-bit Long.
        ''' </summary>
        Private m_lCustomerField As Long
        
        Private m_szTitleField As String
        
        Private m_szForenameField As String
        
        Private m_szSurnameField As String
        
        ''' <summary>
        ''' The address is four separate strings rather than an array. Each is omitted from the XML
        ''' when it is Nothing, and none is required.
        ''' </summary>
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        ''' <summary>
        ''' Stored as text exactly as given, with no format check.
        ''' </summary>
        Private m_szPostCodeField As String
        
        ''' <summary>
        ''' This is a Long, whereas cSchemeRec.m_iPoints is an Integer. Copying a balance into that
        ''' property can throw OverflowException above 2,147,483,647 under the runtime conversion
        ''' that Option Strict Off allows.
        ''' </summary>
        Private m_lLoyaltyPointsField As Long
        
        ''' <summary>
        ''' An unset birth date is Date.MinValue and is still serialized, so code reading it should
        ''' treat Date.MinValue as unset.
        ''' </summary>
        Private m_dtDateOfBirthField As Date
        
        Private m_szTelephoneNoField As String
        
        Private m_szFaxField As String
        
        Private m_szMobileNoField As String
        
        Private m_szEmailField As String
        
        Private m_szCompanyNameField As String
        
        Private m_szWebPasswordField As String
        
        Private m_szHomeLocationField As String
        
        ''' <summary>
        ''' Held as a String, so leading zeros survive the round trip. A card number "00123" stays
        ''' "00123", whereas a numeric type would give 123.
        ''' </summary>
        Private m_szCardNoField As String
        
        ''' <summary>
        ''' Starts False and is always serialized. It is separate from cSchemeRec.m_bFound.
        ''' </summary>
        Private m_bFoundField As Boolean
        
        Private m_bSubscribedField As Boolean
        
        ''' <summary>
        ''' A Double balance, subject to the same floating-point rounding noted for the scheme
        ''' amounts.
        ''' </summary>
        Private m_dCashValueField As Double
        
        Private m_dtDateLastUsedField As Date
        
        ''' <summary>
        ''' Daily credit, daily debit and total spend are three unrelated Doubles, and no net figure
        ''' is stored. With a credit of 10.0 and a debit of 4.0, the caller computes 6.0.
        ''' </summary>
        Private m_dDailyCreditValueField As Double
        
        Private m_dDailyDebitValueField As Double
        
        Private m_dTotalSpendTodayField As Double
        
        ''' <summary>
        ''' The element is marked base64Binary, so the bytes travel as base64 text. Every 3 bytes
        ''' become 4 characters, so a 30,000-byte picture becomes about 40,000 characters. A Nothing
        ''' array is left out of the XML.
        ''' </summary>
        Private m_arrPicBytesField() As Byte
        
        ''' <summary>
        ''' Nothing links this name to m_arrPicBytes, so either one can be set without the other.
        ''' </summary>
        Private m_szPictureFileNameField As String
        
        Private m_bEMailValidatedField As Boolean
        
        ''' <summary>
        ''' An unset value is Date.MinValue. The record does not reset cash figures when this date
        ''' passes.
        ''' </summary>
        Private m_dtCashPeriodResetDateField As Date
        
        Private m_dtSignUpDateField As Date
        
        Private m_bAlwaysShowCustomerPopUpField As Boolean
        
        ''' <summary>
        ''' A plain flag that the record never sets by itself. It is False until assigned.
        ''' </summary>
        Private m_bNewCustomerAddedField As Boolean
        
        ''' <summary>
        ''' An array of cDietRequirementRec, serialized as a wrapper element holding one child
        ''' element per entry. It follows the same Nothing and empty rules as the String arrays.
        ''' </summary>
        Private m_arrDietRecField() As cDietRequirementRec
        
        ''' <summary>
        ''' The five WantAllLocations flags are independent Booleans. Each one defaults to False and
        ''' is always written to XML.
        ''' </summary>
        Private m_bWantAllLocationsWebOrderingField As Boolean
        
        Private m_bWantAllLocationsLedgersField As Boolean
        
        Private m_bWantAllLocationsDepositsField As Boolean
        
        Private m_bWantAllLocationsCustomerSalesField As Boolean
        
        Private m_bWantAllLocationsLoyaltyField As Boolean
        
        Private m_iRewardGroupField As Integer
        
        '''<remarks/>
        Public Property m_lCustomer() As Long
            Get
                Return Me.m_lCustomerField
            End Get
            Set
                Me.m_lCustomerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szForename() As String
            Get
                Return Me.m_szForenameField
            End Get
            Set
                Me.m_szForenameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSurname() As String
            Get
                Return Me.m_szSurnameField
            End Get
            Set
                Me.m_szSurnameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress1() As String
            Get
                Return Me.m_szAddress1Field
            End Get
            Set
                Me.m_szAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress2() As String
            Get
                Return Me.m_szAddress2Field
            End Get
            Set
                Me.m_szAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress3() As String
            Get
                Return Me.m_szAddress3Field
            End Get
            Set
                Me.m_szAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAddress4() As String
            Get
                Return Me.m_szAddress4Field
            End Get
            Set
                Me.m_szAddress4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPostCode() As String
            Get
                Return Me.m_szPostCodeField
            End Get
            Set
                Me.m_szPostCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLoyaltyPoints() As Long
            Get
                Return Me.m_lLoyaltyPointsField
            End Get
            Set
                Me.m_lLoyaltyPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDateOfBirth() As Date
            Get
                Return Me.m_dtDateOfBirthField
            End Get
            Set
                Me.m_dtDateOfBirthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTelephoneNo() As String
            Get
                Return Me.m_szTelephoneNoField
            End Get
            Set
                Me.m_szTelephoneNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szFax() As String
            Get
                Return Me.m_szFaxField
            End Get
            Set
                Me.m_szFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szMobileNo() As String
            Get
                Return Me.m_szMobileNoField
            End Get
            Set
                Me.m_szMobileNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCompanyName() As String
            Get
                Return Me.m_szCompanyNameField
            End Get
            Set
                Me.m_szCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szWebPassword() As String
            Get
                Return Me.m_szWebPasswordField
            End Get
            Set
                Me.m_szWebPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szHomeLocation() As String
            Get
                Return Me.m_szHomeLocationField
            End Get
            Set
                Me.m_szHomeLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szCardNo() As String
            Get
                Return Me.m_szCardNoField
            End Get
            Set
                Me.m_szCardNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bFound() As Boolean
            Get
                Return Me.m_bFoundField
            End Get
            Set
                Me.m_bFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSubscribed() As Boolean
            Get
                Return Me.m_bSubscribedField
            End Get
            Set
                Me.m_bSubscribedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashValue() As Double
            Get
                Return Me.m_dCashValueField
            End Get
            Set
                Me.m_dCashValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDateLastUsed() As Date
            Get
                Return Me.m_dtDateLastUsedField
            End Get
            Set
                Me.m_dtDateLastUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDailyCreditValue() As Double
            Get
                Return Me.m_dDailyCreditValueField
            End Get
            Set
                Me.m_dDailyCreditValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dDailyDebitValue() As Double
            Get
                Return Me.m_dDailyDebitValueField
            End Get
            Set
                Me.m_dDailyDebitValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dTotalSpendToday() As Double
            Get
                Return Me.m_dTotalSpendTodayField
            End Get
            Set
                Me.m_dTotalSpendTodayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrPicBytes() As Byte()
            Get
                ' Returns the stored byte array, not a copy, so changes made through it alter the
                ' picture this record will send.
                Return Me.m_arrPicBytesField
            End Get
            Set
                Me.m_arrPicBytesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPictureFileName() As String
            Get
                Return Me.m_szPictureFileNameField
            End Get
            Set
                Me.m_szPictureFileNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEMailValidated() As Boolean
            Get
                Return Me.m_bEMailValidatedField
            End Get
            Set
                Me.m_bEMailValidatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtCashPeriodResetDate() As Date
            Get
                Return Me.m_dtCashPeriodResetDateField
            End Get
            Set
                Me.m_dtCashPeriodResetDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtSignUpDate() As Date
            Get
                Return Me.m_dtSignUpDateField
            End Get
            Set
                Me.m_dtSignUpDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAlwaysShowCustomerPopUp() As Boolean
            Get
                Return Me.m_bAlwaysShowCustomerPopUpField
            End Get
            Set
                Me.m_bAlwaysShowCustomerPopUpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bNewCustomerAdded() As Boolean
            Get
                Return Me.m_bNewCustomerAddedField
            End Get
            Set
                Me.m_bNewCustomerAddedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrDietRec() As cDietRequirementRec()
            Get
                Return Me.m_arrDietRecField
            End Get
            Set
                Me.m_arrDietRecField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocationsWebOrdering() As Boolean
            Get
                Return Me.m_bWantAllLocationsWebOrderingField
            End Get
            Set
                Me.m_bWantAllLocationsWebOrderingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocationsLedgers() As Boolean
            Get
                Return Me.m_bWantAllLocationsLedgersField
            End Get
            Set
                Me.m_bWantAllLocationsLedgersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocationsDeposits() As Boolean
            Get
                Return Me.m_bWantAllLocationsDepositsField
            End Get
            Set
                Me.m_bWantAllLocationsDepositsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocationsCustomerSales() As Boolean
            Get
                Return Me.m_bWantAllLocationsCustomerSalesField
            End Get
            Set
                Me.m_bWantAllLocationsCustomerSalesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocationsLoyalty() As Boolean
            Get
                Return Me.m_bWantAllLocationsLoyaltyField
            End Get
            Set
                Me.m_bWantAllLocationsLoyaltyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardGroup() As Integer
            Get
                Return Me.m_iRewardGroupField
            End Get
            Set
                Me.m_iRewardGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cDietRequirementRec
        Inherits Object
        
        ''' <summary>
        ''' Each diet entry is just an offset and a rule, with no link back to the customer that
        ''' holds it. The offset is a 64-bit Long.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Written by enum member name like the other enum properties, so both ends need matching
        ''' names.
        ''' </summary>
        Private m_eRuleField As eDietRule
        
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
        Public Property m_eRule() As eDietRule
            Get
                Return Me.m_eRuleField
            End Get
            Set
                Me.m_eRuleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cCounterResult
        Inherits Object
        
        ''' <summary>
        ''' Despite its name this is an Integer, the same 32-bit type as cSchemeRec.m_iAdjustmentNo.
        ''' Values therefore copy between them without conversion.
        ''' </summary>
        Private m_lAdjustMentNoField As Integer
        
        ''' <summary>
        ''' Allowed and used are separate Integers, and no remaining count is stored. With 5 allowed
        ''' and 3 used the caller computes 2, and nothing stops used from exceeding allowed.
        ''' </summary>
        Private m_lAllowedField As Integer
        
        Private m_lUsedField As Integer
        
        ''' <summary>
        ''' An unset value is Date.MinValue. Nothing checks that this date falls on or before
        ''' m_dtDateTo.
        ''' </summary>
        Private m_dtDateFromField As Date
        
        Private m_dtDateToField As Date
        
        ''' <summary>
        ''' Both enums are serialized by member name, and an unknown name fails deserialization.
        ''' </summary>
        Private m_eNumDateTypesField As eDateTypes
        
        Private m_eNumApplyTypesField As eApplyTypes
        
        Private m_lLongDataField As Long
        
        ''' <summary>
        ''' Current quantity, rewards given, basket number and quantity are independent Longs. None
        ''' is computed from another.
        ''' </summary>
        Private m_lCurrentQtyField As Long
        
        Private m_lRewardsGivenField As Long
        
        ''' <summary>
        ''' A Long, whereas cSchemeRec.m_iRedeemBasketNo is an Integer, so copying this value there
        ''' narrows it.
        ''' </summary>
        Private m_lBasketNoField As Long
        
        Private m_lQtyField As Long
        
        ''' <summary>
        ''' Starts as False and is always serialized, like every Boolean in this document.
        ''' </summary>
        Private m_bOnlyAllowedIfSignedUpField As Boolean
        
        '''<remarks/>
        Public Property m_lAdjustMentNo() As Integer
            Get
                Return Me.m_lAdjustMentNoField
            End Get
            Set
                Me.m_lAdjustMentNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lAllowed() As Integer
            Get
                Return Me.m_lAllowedField
            End Get
            Set
                Me.m_lAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lUsed() As Integer
            Get
                Return Me.m_lUsedField
            End Get
            Set
                Me.m_lUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDateFrom() As Date
            Get
                Return Me.m_dtDateFromField
            End Get
            Set
                Me.m_dtDateFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtDateTo() As Date
            Get
                Return Me.m_dtDateToField
            End Get
            Set
                Me.m_dtDateToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eNumDateTypes() As eDateTypes
            Get
                Return Me.m_eNumDateTypesField
            End Get
            Set
                Me.m_eNumDateTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eNumApplyTypes() As eApplyTypes
            Get
                Return Me.m_eNumApplyTypesField
            End Get
            Set
                Me.m_eNumApplyTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLongData() As Long
            Get
                Return Me.m_lLongDataField
            End Get
            Set
                Me.m_lLongDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lCurrentQty() As Long
            Get
                Return Me.m_lCurrentQtyField
            End Get
            Set
                Me.m_lCurrentQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lRewardsGiven() As Long
            Get
                Return Me.m_lRewardsGivenField
            End Get
            Set
                Me.m_lRewardsGivenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lBasketNo() As Long
            Get
                Return Me.m_lBasketNoField
            End Get
            Set
                Me.m_lBasketNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lQty() As Long
            Get
                Return Me.m_lQtyField
            End Get
            Set
                Me.m_lQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOnlyAllowedIfSignedUp() As Boolean
            Get
                Return Me.m_bOnlyAllowedIfSignedUpField
            End Get
            Set
                Me.m_bOnlyAllowedIfSignedUpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cStampReward
        Inherits Object
        
        ''' <summary>
        ''' The stamp offset here is a Long, while cRewardAdjustment.m_iStampOffset is an Integer.
        ''' Copying from a reward into an adjustment narrows the value and can throw
        ''' OverflowException.
        ''' </summary>
        Private m_lStampOffsetField As Long
        
        Private m_iStampPosField As Integer
        
        ''' <summary>
        ''' The transaction date is kept as three separate Integers, and nothing checks that they
        ''' form a real date. DateSerial rolls a month of 13 into January of the next year, while
        ''' New Date with month 13 throws ArgumentOutOfRangeException.
        ''' </summary>
        Private m_iTransDayField As Integer
        
        Private m_iTransMonthField As Integer
        
        Private m_iTransYearField As Integer
        
        ''' <summary>
        ''' The expiry date is kept as three more unchecked Integers. On a new instance all three
        ''' are 0, and New Date(0, 0, 0) throws, so test for zero before building a Date.
        ''' </summary>
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        ''' <summary>
        ''' The transaction number and ID are 64-bit Longs, stored without any uniqueness check.
        ''' </summary>
        Private m_lTransNoField As Long
        
        Private m_lIDField As Long
        
        ''' <summary>
        ''' Count, used and remaining are stored independently. Setting count to 10 and used to 3
        ''' leaves remaining at whatever was last assigned, which is 0 on a new instance.
        ''' </summary>
        Private m_lStampCountField As Long
        
        Private m_lStampsUsedField As Long
        
        Private m_lStampsRemainField As Long
        
        ''' <summary>
        ''' Adds a second level of nesting. Each entry is a cRewardAdjustment that may hold its own
        ''' detail array, and the whole tree is serialized as nested elements.
        ''' </summary>
        Private m_arrAdjustmentsField() As cRewardAdjustment
        
        '''<remarks/>
        Public Property m_lStampOffset() As Long
            Get
                Return Me.m_lStampOffsetField
            End Get
            Set
                Me.m_lStampOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStampPos() As Integer
            Get
                Return Me.m_iStampPosField
            End Get
            Set
                Me.m_iStampPosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTransDay() As Integer
            Get
                Return Me.m_iTransDayField
            End Get
            Set
                Me.m_iTransDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTransMonth() As Integer
            Get
                Return Me.m_iTransMonthField
            End Get
            Set
                Me.m_iTransMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTransYear() As Integer
            Get
                Return Me.m_iTransYearField
            End Get
            Set
                Me.m_iTransYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTransNo() As Long
            Get
                Return Me.m_lTransNoField
            End Get
            Set
                Me.m_lTransNoField = value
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
        
        '''<remarks/>
        Public Property m_lStampCount() As Long
            Get
                Return Me.m_lStampCountField
            End Get
            Set
                Me.m_lStampCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lStampsUsed() As Long
            Get
                Return Me.m_lStampsUsedField
            End Get
            Set
                Me.m_lStampsUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lStampsRemain() As Long
            Get
                Return Me.m_lStampsRemainField
            End Get
            Set
                Me.m_lStampsRemainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAdjustments() As cRewardAdjustment()
            Get
                Return Me.m_arrAdjustmentsField
            End Get
            Set
                Me.m_arrAdjustmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cRewardAdjustment
        Inherits Object
        
        ''' <summary>
        ''' These are Integer fields, unlike the Long stamp offset in cStampReward. The position and
        ''' quantity are also Integers.
        ''' </summary>
        Private m_iStampOffsetField As Integer
        
        Private m_iStampPosField As Integer
        
        ''' <summary>
        ''' Nothing requires this quantity to equal the sum of the quantities in m_arrAdjustments.
        ''' </summary>
        Private m_iQtyField As Integer
        
        ''' <summary>
        ''' Another unchecked three-part expiry date, declared here as year, month, day. That is the
        ''' reverse of the order in cStampReward, so copy between the two by name, not by position.
        ''' </summary>
        Private m_iExpireYearField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireDayField As Integer
        
        ''' <summary>
        ''' Follows the usual String rule: it is omitted when Nothing and becomes "" when sent as an
        ''' empty element.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' The third and deepest level of nesting. A Nothing array is left out of the XML, and a
        ''' missing element leaves Nothing after deserialization.
        ''' </summary>
        Private m_arrAdjustmentsField() As cRewardAdjustmentDet
        
        '''<remarks/>
        Public Property m_iStampOffset() As Integer
            Get
                Return Me.m_iStampOffsetField
            End Get
            Set
                Me.m_iStampOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStampPos() As Integer
            Get
                Return Me.m_iStampPosField
            End Get
            Set
                Me.m_iStampPosField = value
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
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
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
        Public Property m_arrAdjustments() As cRewardAdjustmentDet()
            Get
                Return Me.m_arrAdjustmentsField
            End Get
            Set
                Me.m_arrAdjustmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.example/")>  _
    Partial Public Class cRewardAdjustmentDet
        Inherits Object
        
        ''' <summary>
        ''' The leaf record of the reward tree. It holds only an adjustment number, a description
        ''' and a quantity, and refers to nothing else.
        ''' </summary>
        Private m_iAdjustmentNoField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Detail quantities are not summed or checked against the parent. Details of 2 and 1 under
        ''' a parent quantity of 5 are stored as given.
        ''' </summary>
        Private m_iQtyField As Integer
        
        '''<remarks/>
        Public Property m_iAdjustmentNo() As Integer
            Get
                Return Me.m_iAdjustmentNoField
            End Get
            Set
                Me.m_iAdjustmentNoField = value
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
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
    End Class
    
End Namespace
