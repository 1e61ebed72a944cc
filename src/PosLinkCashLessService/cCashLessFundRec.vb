' Describes one cashless fund as the service sends it: its number and name, the weekdays it can be
' used, top-up and overdraft settings, redemption limits, two nested balances and an amount
' available to spend. XmlSerializer fills the public properties by name. Each property is backed
' by a private field and its accessors do no checks, so every value sent is stored as it is.
' Elements missing from the XML keep their defaults: 0 for numbers and enums, False for flags, and
' Nothing for strings, arrays and nested objects.
Namespace PosLinkCashLessService
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.vendor.example/PosLinkCashLessService")>  _
Public Class cCashLessFundRec
	
	Private m_iFundNoField As Integer
	
	Private m_szDescriptionField As String
	
	''' <summary>
	''' There are seven separate day flags, Mon through Sun. Nothing here ties them to DayOfWeek,
	''' which numbers Sunday as 0, so map them by name, not by position.
	''' </summary>
	Private m_bMonField As Boolean
	
	Private m_bTueField As Boolean
	
	Private m_bWedField As Boolean
	
	Private m_bThrField As Boolean
	
	Private m_bFriField As Boolean
	
	Private m_bSatField As Boolean
	
	Private m_bSunField As Boolean
	
	''' <summary>
	''' m_eTopupType, m_eOverDraftPeriod and m_eRedemptionPeriod share the ePeriods type. Each one
	''' sets the period for a different rule.
	''' </summary>
	Private m_eTopupTypeField As ePeriods
	
	''' <summary>
	''' This offset goes with m_eTopupType and is stored as a raw integer with no range check.
	''' </summary>
	Private m_iTopupStartOffsetField As Integer
	
	''' <summary>
	''' The money fields here are Doubles, so a value such as 0.1 is held only approximately.
	''' Compare them with a tolerance, or convert them to Decimal before summing.
	''' </summary>
	Private m_dOverDraftLimitField As Double
	
	Private m_eOverDraftPeriodField As ePeriods
	
	Private m_dOverDraftPeriodLimitField As Double
	
	Private m_dTopupValueField As Double
	
	Private m_iOverDraftStartOffsetField As Integer
	
	Private m_bAllowedOnPOSField As Boolean
	
	''' <summary>
	''' The From and To times are plain integers, and nothing in this class checks that From is at
	''' most To.
	''' </summary>
	Private m_iPeriodAllowanceFromTimeField As Integer
	
	Private m_iPeriodAllowanceToTimeField As Integer
	
	Private m_lPeriodAllowancePLUField As Long
	
	Private m_dMaxRedemptionValueField As Double
	
	''' <summary>
	''' Kept as one Long. The class does not split it into named settings.
	''' </summary>
	Private m_lFlags1Field As Long
	
	''' <summary>
	''' Nothing when the XML has no element for it, so test for Nothing before looping.
	''' </summary>
	Private m_arrRedemptionRestrictionsField() As cCashlessFundsReceiptionRec
	
	''' <summary>
	''' Each balance is its own cFundBalance with its own error flag and message, so one can report
	''' an error while the other holds a value.
	''' </summary>
	Private m_objFundBalanceField As cFundBalance
	
	Private m_objOverDraftBalanceField As cFundBalance
	
	''' <summary>
	''' Stored as received. Nothing here derives it from the two balances, so it can differ from
	''' their m_dAvailable values.
	''' </summary>
	Private m_dBalanceAvailableToSpendField As Double
	
	Private m_bResetTopupBalanceAtPeriodEndField As Boolean
	
	Private m_bAutoUseBalanceField As Boolean
	
	Private m_bAllowTopUpField As Boolean
	
	Private m_bIsFSMField As Boolean
	
	''' <summary>
	''' Plain strings. Matching them against a location is left to the caller.
	''' </summary>
	Private m_arrAllowedLocationsField() As String
	
	Private m_eRedemptionPeriodField As ePeriods
	
	''' <summary>
	''' The misspelt "Redeption" must stay, because the property name is the XML element name. The
	''' same applies to m_dTotalRedeptionValue.
	''' </summary>
	Private m_iRedeptionPeriodOffsetField As Integer
	
	Private m_dTotalRedeptionValueField As Double
	
	Public Property m_iFundNo() As Integer
		Get
			Return Me.m_iFundNoField
		End Get
		Set
			Me.m_iFundNoField = value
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
	
	Public Property m_bMon() As Boolean
		Get
			Return Me.m_bMonField
		End Get
		Set
			Me.m_bMonField = value
		End Set
	End Property
	
	Public Property m_bTue() As Boolean
		Get
			Return Me.m_bTueField
		End Get
		Set
			Me.m_bTueField = value
		End Set
	End Property
	
	Public Property m_bWed() As Boolean
		Get
			Return Me.m_bWedField
		End Get
		Set
			Me.m_bWedField = value
		End Set
	End Property
	
	Public Property m_bThr() As Boolean
		Get
			Return Me.m_bThrField
		End Get
		Set
			Me.m_bThrField = value
		End Set
	End Property
	
	Public Property m_bFri() As Boolean
		Get
			Return Me.m_bFriField
		End Get
		Set
			Me.m_bFriField = value
		End Set
	End Property
	
	Public Property m_bSat() As Boolean
		Get
			Return Me.m_bSatField
		End Get
		Set
			Me.m_bSatField = value
		End Set
	End Property
	
	Public Property m_bSun() As Boolean
		Get
			Return Me.m_bSunField
		End Get
		Set
			Me.m_bSunField = value
		End Set
	End Property
	
	Public Property m_eTopupType() As ePeriods
		Get
			Return Me.m_eTopupTypeField
		End Get
		Set
			Me.m_eTopupTypeField = value
		End Set
	End Property
	
	Public Property m_iTopupStartOffset() As Integer
		Get
			Return Me.m_iTopupStartOffsetField
		End Get
		Set
			Me.m_iTopupStartOffsetField = value
		End Set
	End Property
	
	Public Property m_dOverDraftLimit() As Double
		Get
			Return Me.m_dOverDraftLimitField
		End Get
		Set
			Me.m_dOverDraftLimitField = value
		End Set
	End Property
	
	Public Property m_eOverDraftPeriod() As ePeriods
		Get
			Return Me.m_eOverDraftPeriodField
		End Get
		Set
			Me.m_eOverDraftPeriodField = value
		End Set
	End Property
	
	Public Property m_dOverDraftPeriodLimit() As Double
		Get
			Return Me.m_dOverDraftPeriodLimitField
		End Get
		Set
			Me.m_dOverDraftPeriodLimitField = value
		End Set
	End Property
	
	Public Property m_dTopupValue() As Double
		Get
			Return Me.m_dTopupValueField
		End Get
		Set
			Me.m_dTopupValueField = value
		End Set
	End Property
	
	Public Property m_iOverDraftStartOffset() As Integer
		Get
			Return Me.m_iOverDraftStartOffsetField
		End Get
		Set
			Me.m_iOverDraftStartOffsetField = value
		End Set
	End Property
	
	Public Property m_bAllowedOnPOS() As Boolean
		Get
			Return Me.m_bAllowedOnPOSField
		End Get
		Set
			Me.m_bAllowedOnPOSField = value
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
	
	Public Property m_lPeriodAllowancePLU() As Long
		Get
			Return Me.m_lPeriodAllowancePLUField
		End Get
		Set
			Me.m_lPeriodAllowancePLUField = value
		End Set
	End Property
	
	Public Property m_dMaxRedemptionValue() As Double
		Get
			Return Me.m_dMaxRedemptionValueField
		End Get
		Set
			Me.m_dMaxRedemptionValueField = value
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
	
	Public Property m_arrRedemptionRestrictions() As cCashlessFundsReceiptionRec()
		Get
			' The getter returns the stored array itself, not a copy, so a caller's changes to its
			' elements show up in this record.
			Return Me.m_arrRedemptionRestrictionsField
		End Get
		Set
			Me.m_arrRedemptionRestrictionsField = value
		End Set
	End Property
	
	Public Property m_objFundBalance() As cFundBalance
		Get
			Return Me.m_objFundBalanceField
		End Get
		Set
			Me.m_objFundBalanceField = value
		End Set
	End Property
	
	Public Property m_objOverDraftBalance() As cFundBalance
		Get
			Return Me.m_objOverDraftBalanceField
		End Get
		Set
			Me.m_objOverDraftBalanceField = value
		End Set
	End Property
	
	Public Property m_dBalanceAvailableToSpend() As Double
		Get
			Return Me.m_dBalanceAvailableToSpendField
		End Get
		Set
			Me.m_dBalanceAvailableToSpendField = value
		End Set
	End Property
	
	Public Property m_bResetTopupBalanceAtPeriodEnd() As Boolean
		Get
			Return Me.m_bResetTopupBalanceAtPeriodEndField
		End Get
		Set
			Me.m_bResetTopupBalanceAtPeriodEndField = value
		End Set
	End Property
	
	Public Property m_bAutoUseBalance() As Boolean
		Get
			Return Me.m_bAutoUseBalanceField
		End Get
		Set
			Me.m_bAutoUseBalanceField = value
		End Set
	End Property
	
	Public Property m_bAllowTopUp() As Boolean
		Get
			Return Me.m_bAllowTopUpField
		End Get
		Set
			Me.m_bAllowTopUpField = value
		End Set
	End Property
	
	Public Property m_bIsFSM() As Boolean
		Get
			Return Me.m_bIsFSMField
		End Get
		Set
			Me.m_bIsFSMField = value
		End Set
	End Property
	
	Public Property m_arrAllowedLocations() As String()
		Get
			Return Me.m_arrAllowedLocationsField
		End Get
		Set
			Me.m_arrAllowedLocationsField = value
		End Set
	End Property
	
	Public Property m_eRedemptionPeriod() As ePeriods
		Get
			Return Me.m_eRedemptionPeriodField
		End Get
		Set
			Me.m_eRedemptionPeriodField = value
		End Set
	End Property
	
	Public Property m_iRedeptionPeriodOffset() As Integer
		Get
			Return Me.m_iRedeptionPeriodOffsetField
		End Get
		Set
			Me.m_iRedeptionPeriodOffsetField = value
		End Set
	End Property
	
	Public Property m_dTotalRedeptionValue() As Double
		Get
			Return Me.m_dTotalRedeptionValueField
		End Get
		Set
			Me.m_dTotalRedeptionValueField = value
		End Set
	End Property
End Class
End Namespace
