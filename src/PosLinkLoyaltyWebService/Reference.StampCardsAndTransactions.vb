' Defines plain data records that the loyalty web service exchanges: stamp cards with their
' qualifying items and rewards, bonus offers with their weekly apply-time windows, rewards,
' transaction headers and lines, and the result records the service returns. Each record keeps its
' values in private fields. Each public property's getter returns its field, and its setter stores
' the value unchanged, with no validation or side effect. XmlTypeAttribute places every type in
' the service's XML namespace, so XmlSerializer reads and writes these objects as elements named
' after the properties. Records link to one another only through array-typed properties: stamp
' card to qualify items and rewards, bonus offer to apply times, and detail result to detail
' lines.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cStampCardRec
        
        Inherits Object
        
        ''' <summary>
        ''' Backing field for m_lOffset. Long is 64-bit in VB and maps to xs:long, so it can hold
        ''' values past Integer.MaxValue (2,147,483,647), which the Integer fields of this class
        ''' cannot. A new record holds 0 here until a setter or the deserializer assigns a value.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves out the element of a Nothing
        ''' string, and reading XML without that element leaves the field Nothing. Code that reads
        ''' the description must therefore test for Nothing before calling string members on it.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Stored as a signed 64-bit count with no bound enforced here. Zero or a negative number
        ''' passes through the setter untouched, so any code that divides by this total or loops up
        ''' to it must guard those cases itself.
        ''' </summary>
        Private m_lTotalStampsField As Long
        
        Private m_szStampDescriptionField As String
        
        ''' <summary>
        ''' Double is binary floating point, so amounts such as 0.1 are held approximately. A spend
        ''' total compared against this threshold with = can miss: 0.1 + 0.2 gives
        ''' 0.30000000000000004, which is not equal to 0.3.
        ''' </summary>
        Private m_dMinSpendField As Double
        
        ''' <summary>
        ''' Kept as one 64-bit number. The record gives no meaning to individual values or bits, and
        ''' the setter accepts any Long.
        ''' </summary>
        Private m_lFlags1Field As Long
        
        ''' <summary>
        ''' A 32-bit Integer, unlike the Long counts around it. Nothing restricts it to positive
        ''' values, so 0 or a negative number is stored as given.
        ''' </summary>
        Private m_iRewardValidDaysField As Integer
        
        ''' <summary>
        ''' A plain Integer rather than an enum, so any number travels as xs:int and no name check
        ''' applies. Compare m_eMaxRewardMethod below, which is enum-typed.
        ''' </summary>
        Private m_iQualifyMethodField As Integer
        
        Private m_iMaxRewardsPerQtyField As Integer
        
        ''' <summary>
        ''' Typed as enumMaxRewardMethod, so XmlSerializer writes the member's name rather than its
        ''' number. A value that matches no defined member makes serialization throw. A new record
        ''' holds the numeric value 0.
        ''' </summary>
        Private m_eMaxRewardMethodField As enumMaxRewardMethod
        
        Private m_iMaxRewardStartOffsetField As Integer
        
        Private m_iMaxRewardsPerVisitField As Integer
        
        ''' <summary>
        ''' The active-from date is split into separate day, month and year Integers instead of one
        ''' DateTime. Nothing checks that the parts form a real date, so day 31 with month 2 can be
        ''' stored. An unset record holds 0 in all three parts, and New DateTime(0, 0, 0) throws
        ''' ArgumentOutOfRangeException, so code that joins the parts must handle the unset case.
        ''' </summary>
        Private m_iRewardActiveFromDayField As Integer
        
        Private m_iRewardActiveFromMonthField As Integer
        
        Private m_iRewardActiveFromYearField As Integer
        
        ''' <summary>
        ''' The active-to parts use the same split as the active-from parts. Nothing orders the two
        ''' dates, so a to-date earlier than the from-date is kept exactly as stored.
        ''' </summary>
        Private m_iRewardActiveToDayField As Integer
        
        Private m_iRewardActiveToMonthField As Integer
        
        Private m_iRewardActiveToYearField As Integer
        
        ''' <summary>
        ''' Unlike the split date parts, this is a real DateTime. When unset it is
        ''' DateTime.MinValue, which is still written to XML because value-type fields are always
        ''' emitted. The value's Kind decides whether a time-zone suffix appears in the XML text.
        ''' </summary>
        Private m_dtLastUpdatedField As System.DateTime
        
        ''' <summary>
        ''' The period and opening stamp counts are separate 64-bit fields. The record never adds
        ''' them together, so any running total has to be computed by the code that reads it.
        ''' </summary>
        Private m_lPeriodStampCountField As Long
        
        Private m_lOpeningStampCountField As Long
        
        ''' <summary>
        ''' Starts as Nothing, not an empty array. With no XmlArray attributes, XmlSerializer writes
        ''' a wrapper element named after the property and one child per entry, named after the item
        ''' type. It omits the wrapper entirely when the array is Nothing, so readers must test for
        ''' Nothing before using Length or For Each.
        ''' </summary>
        Private m_arrLoyaltyStampCardQualifyItemsField() As cLoyaltyStampCardQualifyItemsRec
        
        ''' <summary>
        ''' Holds the reward entries under the same array rules as the qualify items: the field is
        ''' Nothing until assigned, and the XML has no wrapper element when it is Nothing.
        ''' </summary>
        Private m_arrLoyaltyStampCardRewardsField() As cLoyaltyStampCardRewardsRec
        
        '''<remarks/>
        Public Property m_lOffset() As Long
            Get
                ' Getters in these records return their backing field with no computation or
                ' caching. Reading a property twice gives the same value unless a setter ran in
                ' between.
                Return Me.m_lOffsetField
            End Get
            Set
                ' Setters store the value unchanged, with no range check, event or change flag.
                ' Any validation has to happen in the code that fills the record before it is
                ' sent.
                Me.m_lOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                ' The class carries DebuggerStepThroughAttribute, so a debugger stepping into any
                ' of these accessors passes straight over them instead of stopping inside.
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTotalStamps() As Long
            Get
                Return Me.m_lTotalStampsField
            End Get
            Set
                Me.m_lTotalStampsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStampDescription() As String
            Get
                Return Me.m_szStampDescriptionField
            End Get
            Set
                Me.m_szStampDescriptionField = value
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
        Public Property m_lFlags1() As Long
            Get
                Return Me.m_lFlags1Field
            End Get
            Set
                Me.m_lFlags1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardValidDays() As Integer
            Get
                Return Me.m_iRewardValidDaysField
            End Get
            Set
                Me.m_iRewardValidDaysField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iQualifyMethod() As Integer
            Get
                Return Me.m_iQualifyMethodField
            End Get
            Set
                Me.m_iQualifyMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxRewardsPerQty() As Integer
            Get
                Return Me.m_iMaxRewardsPerQtyField
            End Get
            Set
                Me.m_iMaxRewardsPerQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eMaxRewardMethod() As enumMaxRewardMethod
            Get
                Return Me.m_eMaxRewardMethodField
            End Get
            Set
                Me.m_eMaxRewardMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxRewardStartOffset() As Integer
            Get
                Return Me.m_iMaxRewardStartOffsetField
            End Get
            Set
                Me.m_iMaxRewardStartOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iMaxRewardsPerVisit() As Integer
            Get
                Return Me.m_iMaxRewardsPerVisitField
            End Get
            Set
                Me.m_iMaxRewardsPerVisitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveFromDay() As Integer
            Get
                Return Me.m_iRewardActiveFromDayField
            End Get
            Set
                Me.m_iRewardActiveFromDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveFromMonth() As Integer
            Get
                Return Me.m_iRewardActiveFromMonthField
            End Get
            Set
                Me.m_iRewardActiveFromMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveFromYear() As Integer
            Get
                Return Me.m_iRewardActiveFromYearField
            End Get
            Set
                Me.m_iRewardActiveFromYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveToDay() As Integer
            Get
                Return Me.m_iRewardActiveToDayField
            End Get
            Set
                Me.m_iRewardActiveToDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveToMonth() As Integer
            Get
                Return Me.m_iRewardActiveToMonthField
            End Get
            Set
                Me.m_iRewardActiveToMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iRewardActiveToYear() As Integer
            Get
                Return Me.m_iRewardActiveToYearField
            End Get
            Set
                Me.m_iRewardActiveToYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtLastUpdated() As System.DateTime
            Get
                Return Me.m_dtLastUpdatedField
            End Get
            Set
                Me.m_dtLastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPeriodStampCount() As Long
            Get
                Return Me.m_lPeriodStampCountField
            End Get
            Set
                Me.m_lPeriodStampCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lOpeningStampCount() As Long
            Get
                Return Me.m_lOpeningStampCountField
            End Get
            Set
                Me.m_lOpeningStampCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrLoyaltyStampCardQualifyItems() As cLoyaltyStampCardQualifyItemsRec()
            Get
                ' The getter hands back the stored array itself, not a copy. A caller that
                ' replaces an element changes this record, and two records given the same array
                ' through their setters share it.
                Return Me.m_arrLoyaltyStampCardQualifyItemsField
            End Get
            Set
                ' Assigning replaces the whole array reference. When reading XML, the deserializer
                ' builds the complete array and then sets it through this setter.
                Me.m_arrLoyaltyStampCardQualifyItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrLoyaltyStampCardRewards() As cLoyaltyStampCardRewardsRec()
            Get
                Return Me.m_arrLoyaltyStampCardRewardsField
            End Get
            Set
                Me.m_arrLoyaltyStampCardRewardsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLoyaltyStampCardQualifyItemsRec
        
        Inherits Object
        
        ''' <summary>
        ''' Entries of this type appear in this file only as elements of cStampCardRec's
        ''' qualify-items array. Each entry carries its own m_lOffset, separate from the parent
        ''' card's m_lOffset.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Despite the e prefix used on enum-typed fields elsewhere, this is a plain Integer. It
        ''' serializes as a number, accepts any value, and gets no name check during serialization.
        ''' </summary>
        Private m_eItemTypeField As Integer
        
        ''' <summary>
        ''' A second 64-bit offset beside m_lOffset. The two are independent fields, and nothing
        ''' here keeps them consistent with each other or with the parent card.
        ''' </summary>
        Private m_lItemOffsetField As Long
        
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
        Public Property m_eItemType() As Integer
            Get
                ' Returns the raw Integer exactly as stored or deserialized, with no mapping to
                ' named values.
                Return Me.m_eItemTypeField
            End Get
            Set
                Me.m_eItemTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lItemOffset() As Long
            Get
                Return Me.m_lItemOffsetField
            End Get
            Set
                Me.m_lItemOffsetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLoyaltyStampCardRewardsRec
        
        Inherits Object
        
        ''' <summary>
        ''' Items of cStampCardRec's rewards array. Each entry pairs a stamp position with an
        ''' adjustment number, both held as 64-bit Longs.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' No check ties this position to the parent card's m_lTotalStamps. A position of 0, a
        ''' negative position, or one beyond the total is stored as given, so code that matches
        ''' rewards to stamps must bound it itself.
        ''' </summary>
        Private m_lStampPosField As Long
        
        ''' <summary>
        ''' A 64-bit number held independently of the stamp position. The record does not check it
        ''' against any list of adjustments.
        ''' </summary>
        Private m_lAdjustmentField As Long
        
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
        Public Property m_lStampPos() As Long
            Get
                Return Me.m_lStampPosField
            End Get
            Set
                ' Like every setter here, this accepts any Long, so duplicate positions across
                ' entries of one rewards array are possible and are not merged.
                Me.m_lStampPosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lAdjustment() As Long
            Get
                Return Me.m_lAdjustmentField
            End Get
            Set
                Me.m_lAdjustmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLoyaltyBonusOffersRec
        
        Inherits Object
        
        ''' <summary>
        ''' Backing field for the bonus offer's own 64-bit offset. A new record holds 0 until
        ''' assigned.
        ''' </summary>
        Private m_lOffsetField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' A 64-bit number stored as given. The record does not check it against any scheme list.
        ''' </summary>
        Private m_lApplyToSchemeField As Long
        
        ''' <summary>
        ''' Enum-typed like m_eMaxRewardMethod, so the XML carries a member name. An undefined
        ''' numeric value makes serialization throw rather than writing a number.
        ''' </summary>
        Private m_eBonusTypeField As eNumBonusType
        
        ''' <summary>
        ''' A 64-bit group number kept independently of m_eBonusType. Nothing here requires the two
        ''' to agree.
        ''' </summary>
        Private m_lAdjustmentGroupField As Long
        
        ''' <summary>
        ''' A Double factor. Products with it inherit binary rounding: a factor of 3 on a spend of
        ''' 0.1 gives 0.30000000000000004, so results must be rounded explicitly to the currency
        ''' unit.
        ''' </summary>
        Private m_dRewardFactorField As Double
        
        ''' <summary>
        ''' The minimum and maximum spend are independent Doubles that both default to 0. Nothing
        ''' checks that the minimum is at most the maximum. A record with only a minimum set still
        ''' carries a maximum of 0, and the record has no marker saying which bounds are meant to
        ''' apply.
        ''' </summary>
        Private m_dMinSpendField As Double
        
        Private m_dMaxSpendField As Double
        
        ''' <summary>
        ''' Defaults to False, so an offer built in code and sent without setting this flag reads as
        ''' disabled. A Boolean is always written to the XML as true or false.
        ''' </summary>
        Private m_bEnabledField As Boolean
        
        ''' <summary>
        ''' The from-date is split into day, month and year Integers, as in cStampCardRec. Unset
        ''' parts are 0, and any combination is accepted without a calendar check.
        ''' </summary>
        Private m_iFromDate_DayField As Integer
        
        Private m_iFromDate_MonthField As Integer
        
        Private m_iFromDate_YearField As Integer
        
        ''' <summary>
        ''' The to-date uses the same unchecked split. Nothing requires it to fall on or after the
        ''' from-date.
        ''' </summary>
        Private m_iToDate_DayField As Integer
        
        Private m_iToDate_MonthField As Integer
        
        Private m_iToDate_YearField As Integer
        
        ''' <summary>
        ''' A single Boolean stored beside the other filters. The record does not link it to
        ''' m_eFilterType or to any list of locations.
        ''' </summary>
        Private m_bWantAllLocationsField As Boolean
        
        ''' <summary>
        ''' Array of weekly windows. It is Nothing until assigned and is then omitted from the XML,
        ''' so an offer with no windows and an offer whose windows were never set look the same to a
        ''' reader.
        ''' </summary>
        Private m_arrApplyTimesField() As cApplyTimesRec
        
        ''' <summary>
        ''' Another enum-typed field, written to XML by member name. A new record holds the numeric
        ''' value 0.
        ''' </summary>
        Private m_eFilterTypeField As eFilterType
        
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
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lApplyToScheme() As Long
            Get
                Return Me.m_lApplyToSchemeField
            End Get
            Set
                Me.m_lApplyToSchemeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eBonusType() As eNumBonusType
            Get
                Return Me.m_eBonusTypeField
            End Get
            Set
                Me.m_eBonusTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lAdjustmentGroup() As Long
            Get
                Return Me.m_lAdjustmentGroupField
            End Get
            Set
                Me.m_lAdjustmentGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRewardFactor() As Double
            Get
                Return Me.m_dRewardFactorField
            End Get
            Set
                Me.m_dRewardFactorField = value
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
        Public Property m_dMaxSpend() As Double
            Get
                Return Me.m_dMaxSpendField
            End Get
            Set
                Me.m_dMaxSpendField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEnabled() As Boolean
            Get
                Return Me.m_bEnabledField
            End Get
            Set
                Me.m_bEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iFromDate_Day() As Integer
            Get
                Return Me.m_iFromDate_DayField
            End Get
            Set
                Me.m_iFromDate_DayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iFromDate_Month() As Integer
            Get
                Return Me.m_iFromDate_MonthField
            End Get
            Set
                Me.m_iFromDate_MonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iFromDate_Year() As Integer
            Get
                Return Me.m_iFromDate_YearField
            End Get
            Set
                Me.m_iFromDate_YearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iToDate_Day() As Integer
            Get
                Return Me.m_iToDate_DayField
            End Get
            Set
                Me.m_iToDate_DayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iToDate_Month() As Integer
            Get
                Return Me.m_iToDate_MonthField
            End Get
            Set
                Me.m_iToDate_MonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iToDate_Year() As Integer
            Get
                Return Me.m_iToDate_YearField
            End Get
            Set
                Me.m_iToDate_YearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWantAllLocations() As Boolean
            Get
                Return Me.m_bWantAllLocationsField
            End Get
            Set
                Me.m_bWantAllLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrApplyTimes() As cApplyTimesRec()
            Get
                Return Me.m_arrApplyTimesField
            End Get
            Set
                ' Replaces the whole windows array. Entries are shared by reference with whatever
                ' array the caller passed in.
                Me.m_arrApplyTimesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eFilterType() As eFilterType
            Get
                Return Me.m_eFilterTypeField
            End Get
            Set
                Me.m_eFilterTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cApplyTimesRec
        
        Inherits Object
        
        ''' <summary>
        ''' Seven separate day flags, one per day from Monday to Sunday. Each is an independent
        ''' Boolean defaulting to False, so any combination can be stored, including no days or all
        ''' seven.
        ''' </summary>
        Private m_bMonField As Boolean
        
        Private m_bTueField As Boolean
        
        Private m_bWedField As Boolean
        
        Private m_bThrField As Boolean
        
        Private m_bFriField As Boolean
        
        Private m_bSatField As Boolean
        
        Private m_bSunField As Boolean
        
        ''' <summary>
        ''' Times are free-form strings, not DateTime or TimeSpan, and no format is enforced.
        ''' Comparing start and end as text orders them correctly only when both use the same
        ''' fixed-width form: "09:00" sorts before "17:30", but "9:00" sorts after it.
        ''' </summary>
        Private m_szStartTimeField As String
        
        ''' <summary>
        ''' Nothing here requires the end to come after the start. A window that crosses midnight,
        ''' such as 22:00 to 02:00, can be stored and must be interpreted by the reader.
        ''' </summary>
        Private m_szEndTimeField As String
        
        ''' <summary>
        ''' A per-window flag held separately from the owning offer's m_bEnabled. Each is stored
        ''' independently, and neither setter touches the other.
        ''' </summary>
        Private m_bEnabledField As Boolean
        
        '''<remarks/>
        Public Property m_bMon() As Boolean
            Get
                Return Me.m_bMonField
            End Get
            Set
                Me.m_bMonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bTue() As Boolean
            Get
                Return Me.m_bTueField
            End Get
            Set
                Me.m_bTueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWed() As Boolean
            Get
                Return Me.m_bWedField
            End Get
            Set
                Me.m_bWedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bThr() As Boolean
            Get
                Return Me.m_bThrField
            End Get
            Set
                Me.m_bThrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bFri() As Boolean
            Get
                Return Me.m_bFriField
            End Get
            Set
                Me.m_bFriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSat() As Boolean
            Get
                Return Me.m_bSatField
            End Get
            Set
                Me.m_bSatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bSun() As Boolean
            Get
                Return Me.m_bSunField
            End Get
            Set
                Me.m_bSunField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szStartTime() As String
            Get
                Return Me.m_szStartTimeField
            End Get
            Set
                ' Stores the time text exactly as given, including Nothing, with no trimming or
                ' parsing.
                Me.m_szStartTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEndTime() As String
            Get
                Return Me.m_szEndTimeField
            End Get
            Set
                Me.m_szEndTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEnabled() As Boolean
            Get
                Return Me.m_bEnabledField
            End Get
            Set
                Me.m_bEnabledField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cLoyaltyReward
        
        Inherits Object
        
        ''' <summary>
        ''' A 64-bit reward number. The record does not enforce uniqueness across rewards.
        ''' </summary>
        Private m_lRewardNoField As Long
        
        ''' <summary>
        ''' A 32-bit Integer, whereas cTransHeader keeps its points balance as a Long. Moving a
        ''' balance above 2,147,483,647 into a field like this one overflows with a narrowing
        ''' conversion such as CInt.
        ''' </summary>
        Private m_iPointsField As Integer
        
        ''' <summary>
        ''' Title and details are separate strings, each Nothing until set and omitted from the XML
        ''' while Nothing.
        ''' </summary>
        Private m_szTitleField As String
        
        Private m_szDetailsField As String
        
        ''' <summary>
        ''' The start date is split into day, month and year Integers with no calendar check. A New
        ''' DateTime built from unset parts, all 0, throws.
        ''' </summary>
        Private m_iStartDayField As Integer
        
        Private m_iStartMonthField As Integer
        
        Private m_iStartYearField As Integer
        
        ''' <summary>
        ''' The end-date parts follow the same unchecked split. Nothing orders them after the start
        ''' parts.
        ''' </summary>
        Private m_iEndDayField As Integer
        
        Private m_iEndMonthField As Integer
        
        Private m_iEndYearField As Integer
        
        ''' <summary>
        ''' A plain Boolean defaulting to False. The record attaches no behaviour to it.
        ''' </summary>
        Private m_bInUseField As Boolean
        
        ''' <summary>
        ''' Stored beside the date parts, but the record never consults it. The date fields keep
        ''' whatever values were set, whether this flag is True or False.
        ''' </summary>
        Private m_bUseDatesField As Boolean
        
        ''' <summary>
        ''' A 64-bit adjustment number with the same name and type as the field in the
        ''' adjustment-code result class below. Values can be copied between the two without
        ''' conversion.
        ''' </summary>
        Private m_lAdjustmentNoField As Long
        
        ''' <summary>
        ''' Defaults to False, so a reward built in code without setting this flag reads as not
        ''' available on POS.
        ''' </summary>
        Private m_bAvailableOnPosField As Boolean
        
        '''<remarks/>
        Public Property m_lRewardNo() As Long
            Get
                Return Me.m_lRewardNoField
            End Get
            Set
                Me.m_lRewardNoField = value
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
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDetails() As String
            Get
                Return Me.m_szDetailsField
            End Get
            Set
                Me.m_szDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStartDay() As Integer
            Get
                Return Me.m_iStartDayField
            End Get
            Set
                Me.m_iStartDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStartMonth() As Integer
            Get
                Return Me.m_iStartMonthField
            End Get
            Set
                Me.m_iStartMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iStartYear() As Integer
            Get
                Return Me.m_iStartYearField
            End Get
            Set
                Me.m_iStartYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iEndDay() As Integer
            Get
                Return Me.m_iEndDayField
            End Get
            Set
                Me.m_iEndDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iEndMonth() As Integer
            Get
                Return Me.m_iEndMonthField
            End Get
            Set
                Me.m_iEndMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iEndYear() As Integer
            Get
                Return Me.m_iEndYearField
            End Get
            Set
                Me.m_iEndYearField = value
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
        Public Property m_bUseDates() As Boolean
            Get
                Return Me.m_bUseDatesField
            End Get
            Set
                Me.m_bUseDatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAvailableOnPos() As Boolean
            Get
                ' Returns the flag as stored. The record makes no check against m_bInUse or the
                ' dates.
                Return Me.m_bAvailableOnPosField
            End Get
            Set
                Me.m_bAvailableOnPosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cTransDetails
        
        Inherits Object
        
        ''' <summary>
        ''' Enum-typed with eNumTransLineTypes, the same enum as cCustomerTransactionDetail, so line
        ''' types can be copied between the two records without conversion. An undefined value
        ''' throws during serialization.
        ''' </summary>
        Private m_eLineTypeField As eNumTransLineTypes
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Quantity is a Double, so fractional and negative quantities are both accepted. The
        ''' record does not tie quantity to m_dSalValue.
        ''' </summary>
        Private m_dQuantityField As Double
        
        ''' <summary>
        ''' A Double amount stored independently of quantity and discount. The record computes no
        ''' line total from them.
        ''' </summary>
        Private m_dSalValueField As Double
        
        ''' <summary>
        ''' A free-form string that is Nothing until set. Nothing here parses or limits its
        ''' contents.
        ''' </summary>
        Private m_szExInfoField As String
        
        ''' <summary>
        ''' The sales group and major group are separate 64-bit numbers. Nothing checks that one
        ''' belongs to the other.
        ''' </summary>
        Private m_lSalesGroupField As Long
        
        Private m_lMajorGroupField As Long
        
        ''' <summary>
        ''' A Double held separately from m_dSalValue. Whether the discount is already netted into
        ''' that amount is not decided by this record.
        ''' </summary>
        Private m_dDiscountField As Double
        
        ''' <summary>
        ''' A second Double quantity beside m_dQuantity. The two are never compared or derived from
        ''' each other here.
        ''' </summary>
        Private m_dStockQtyField As Double
        
        ''' <summary>
        ''' Seating area, price level and modifier are 32-bit Integers that default to 0 and accept
        ''' any value.
        ''' </summary>
        Private m_iSeatingAreaField As Integer
        
        Private m_iPriceLevelField As Integer
        
        Private m_iModifierField As Integer
        
        '''<remarks/>
        Public Property m_eLineType() As eNumTransLineTypes
            Get
                Return Me.m_eLineTypeField
            End Get
            Set
                Me.m_eLineTypeField = value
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
        Public Property m_dQuantity() As Double
            Get
                Return Me.m_dQuantityField
            End Get
            Set
                Me.m_dQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSalValue() As Double
            Get
                Return Me.m_dSalValueField
            End Get
            Set
                Me.m_dSalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szExInfo() As String
            Get
                Return Me.m_szExInfoField
            End Get
            Set
                Me.m_szExInfoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lSalesGroup() As Long
            Get
                Return Me.m_lSalesGroupField
            End Get
            Set
                Me.m_lSalesGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMajorGroup() As Long
            Get
                Return Me.m_lMajorGroupField
            End Get
            Set
                Me.m_lMajorGroupField = value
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
        Public Property m_dStockQty() As Double
            Get
                Return Me.m_dStockQtyField
            End Get
            Set
                Me.m_dStockQtyField = value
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
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iModifier() As Integer
            Get
                Return Me.m_iModifierField
            End Get
            Set
                Me.m_iModifierField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cTransHeader
        
        Inherits Object
        
        ''' <summary>
        ''' A 64-bit customer number that defaults to 0. Nothing marks whether it was actually set.
        ''' </summary>
        Private m_lCustomerField As Long
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Held as a string, so leading zeros survive serialization. Converting it to a number
        ''' would drop them: "00123" would become 123.
        ''' </summary>
        Private m_szCardNoField As String
        
        Private m_lClerkField As Long
        
        ''' <summary>
        ''' An Integer here, whereas cCustomerTransactionHeader keeps m_lTillNo as a Long. Copying
        ''' from that record needs a narrowing conversion, which throws OverflowException above
        ''' 2,147,483,647.
        ''' </summary>
        Private m_iTillNoField As Integer
        
        ''' <summary>
        ''' The header's Double amount. It is not summed from any detail lines here, because this
        ''' record holds no lines.
        ''' </summary>
        Private m_dSalValueField As Double
        
        ''' <summary>
        ''' Points gained and used are Integers, while the balance below is a Long.
        ''' </summary>
        Private m_iPointsGainedField As Integer
        
        Private m_iPointsUsedField As Integer
        
        ''' <summary>
        ''' The balance is stored as sent and is not computed from gained and used. For example,
        ''' gained 50 and used 20 leave this field at whatever value was assigned.
        ''' </summary>
        Private m_lPointsBalanceField As Long
        
        ''' <summary>
        ''' The cash gained, used and balance fields mirror the points fields as Doubles, and they
        ''' carry the same lack of any enforced relation between them.
        ''' </summary>
        Private m_dCashGainedField As Double
        
        Private m_dCashUsedField As Double
        
        Private m_dCashBalanceField As Double
        
        ''' <summary>
        ''' Defaults to False, so a header built without setting this flag reads as an online
        ''' transaction.
        ''' </summary>
        Private m_bOffLineTransField As Boolean
        
        ''' <summary>
        ''' A Long here, whereas cCustomerTransactionHeader stores m_iSchemeNo as an Integer, so
        ''' copying in that direction narrows.
        ''' </summary>
        Private m_lSchemeNoUsedField As Long
        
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
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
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
        Public Property m_lClerk() As Long
            Get
                Return Me.m_lClerkField
            End Get
            Set
                Me.m_lClerkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTillNo() As Integer
            Get
                Return Me.m_iTillNoField
            End Get
            Set
                Me.m_iTillNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSalValue() As Double
            Get
                Return Me.m_dSalValueField
            End Get
            Set
                Me.m_dSalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPointsGained() As Integer
            Get
                Return Me.m_iPointsGainedField
            End Get
            Set
                Me.m_iPointsGainedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iPointsUsed() As Integer
            Get
                Return Me.m_iPointsUsedField
            End Get
            Set
                Me.m_iPointsUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lPointsBalance() As Long
            Get
                Return Me.m_lPointsBalanceField
            End Get
            Set
                Me.m_lPointsBalanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashGained() As Double
            Get
                Return Me.m_dCashGainedField
            End Get
            Set
                Me.m_dCashGainedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashUsed() As Double
            Get
                Return Me.m_dCashUsedField
            End Get
            Set
                Me.m_dCashUsedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dCashBalance() As Double
            Get
                Return Me.m_dCashBalanceField
            End Get
            Set
                Me.m_dCashBalanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOffLineTrans() As Boolean
            Get
                Return Me.m_bOffLineTransField
            End Get
            Set
                Me.m_bOffLineTransField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lSchemeNoUsed() As Long
            Get
                Return Me.m_lSchemeNoUsedField
            End Get
            Set
                Me.m_lSchemeNoUsedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetCustomerTransactionsDetailResult
        
        Inherits Object
        
        ''' <summary>
        ''' The flag and the message are independent fields, and setting one never changes the
        ''' other. Callers should test the flag itself rather than infer failure from whether the
        ''' message is Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' The message text is Nothing until set and is omitted from the XML while Nothing.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The array of detail lines starts as Nothing. A response that omits it leaves it Nothing
        ''' rather than empty, so check for Nothing before iterating, whether or not m_bError is
        ''' set.
        ''' </summary>
        Private m_arrDetailsField() As cCustomerTransactionDetail
        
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
        Public Property m_arrDetails() As cCustomerTransactionDetail()
            Get
                ' Returns the stored array itself, so sorting or changing it in place alters this
                ' result object.
                Return Me.m_arrDetailsField
            End Get
            Set
                Me.m_arrDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cCustomerTransactionDetail
        
        Inherits Object
        
        ''' <summary>
        ''' Uses the same enum as cTransDetails.m_eLineType, so values compare and copy directly
        ''' between the two records.
        ''' </summary>
        Private m_eLineTypeField As eNumTransLineTypes
        
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Named m_dQty here but m_dQuantity in cTransDetails, and m_dSalVal here but m_dSalValue
        ''' there. XmlSerializer names elements after properties, so the two records produce
        ''' different element names, and code copying between them must map each field by hand.
        ''' </summary>
        Private m_dQtyField As Double
        
        Private m_dSalValField As Double
        
        ''' <summary>
        ''' A 32-bit line number. The record does not check it for uniqueness or order within
        ''' m_arrDetails.
        ''' </summary>
        Private m_iLineNoField As Integer
        
        ''' <summary>
        ''' Description text that is Nothing until set. It has no counterpart in cTransDetails.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' The transaction time is split into day, month, year, hour and minute Integers, with no
        ''' seconds. Joining them with New DateTime throws if any part is out of range, including
        ''' the all-zero parts of an unset record.
        ''' </summary>
        Private m_iTranDayField As Integer
        
        Private m_iTranMonthField As Integer
        
        Private m_iTranYearField As Integer
        
        Private m_iTranHourField As Integer
        
        Private m_iTranMinField As Integer
        
        ''' <summary>
        ''' The location string is held on every detail line, so lines in one result can carry
        ''' different locations. Nothing groups them by location.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' A 64-bit transaction number. Lines that share a value are not linked by the record
        ''' itself.
        ''' </summary>
        Private m_lTransNoField As Long
        
        '''<remarks/>
        Public Property m_eLineType() As eNumTransLineTypes
            Get
                Return Me.m_eLineTypeField
            End Get
            Set
                Me.m_eLineTypeField = value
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
        Public Property m_dQty() As Double
            Get
                Return Me.m_dQtyField
            End Get
            Set
                Me.m_dQtyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSalVal() As Double
            Get
                Return Me.m_dSalValField
            End Get
            Set
                Me.m_dSalValField = value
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
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranDay() As Integer
            Get
                Return Me.m_iTranDayField
            End Get
            Set
                Me.m_iTranDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranMonth() As Integer
            Get
                Return Me.m_iTranMonthField
            End Get
            Set
                Me.m_iTranMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranYear() As Integer
            Get
                Return Me.m_iTranYearField
            End Get
            Set
                Me.m_iTranYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranHour() As Integer
            Get
                Return Me.m_iTranHourField
            End Get
            Set
                Me.m_iTranHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranMin() As Integer
            Get
                Return Me.m_iTranMinField
            End Get
            Set
                Me.m_iTranMinField = value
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
        Public Property m_lTransNo() As Long
            Get
                Return Me.m_lTransNoField
            End Get
            Set
                ' Stores the number unchanged. The record performs no lookup against any header's
                ' m_lTransNo.
                Me.m_lTransNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetCylanixAdjustmentCodeResult
        
        Inherits Object
        
        ''' <summary>
        ''' An error flag and message pair like the one in the detail result. The two fields are
        ''' stored independently.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A 64-bit adjustment number, the same type as cLoyaltyReward.m_lAdjustmentNo. It is 0
        ''' until set, including when m_bError is True.
        ''' </summary>
        Private m_lAdjustmentNoField As Long
        
        ''' <summary>
        ''' A description string that is Nothing until set and omitted from the XML while Nothing.
        ''' </summary>
        Private m_szDescField As String
        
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
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cCustomerTransactionHeader
        
        Inherits Object
        
        ''' <summary>
        ''' A 64-bit ID that defaults to 0. The record does not link it to m_lTransNo.
        ''' </summary>
        Private m_lIDField As Long
        
        Private m_szLocationField As String
        
        Private m_szCardNoField As String
        
        ''' <summary>
        ''' Named m_lClerkID here but m_lClerk in cTransHeader. Both are Longs, so the value copies
        ''' without conversion, but the XML element names differ.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        ''' <summary>
        ''' A Long till number, wider than cTransHeader's Integer m_iTillNo.
        ''' </summary>
        Private m_lTillNoField As Long
        
        Private m_lTransNoField As Long
        
        ''' <summary>
        ''' A Double amount with the same rounding behaviour as the other Double amounts. It is not
        ''' derived from the detail lines.
        ''' </summary>
        Private m_dSalValField As Double
        
        ''' <summary>
        ''' A 32-bit count stored as given. Nothing ties it to the length of any detail array.
        ''' </summary>
        Private m_iItemCountField As Integer
        
        ''' <summary>
        ''' Transaction date and time as separate Integers, year first here. They carry the same
        ''' unchecked-range caveat as the detail record's parts.
        ''' </summary>
        Private m_iTranYearField As Integer
        
        Private m_iTranMonthField As Integer
        
        Private m_iTranDayField As Integer
        
        Private m_iTranHourField As Integer
        
        Private m_iTranMinField As Integer
        
        ''' <summary>
        ''' Carries the e prefix but is a plain Integer, so it serializes as a number and accepts
        ''' any value.
        ''' </summary>
        Private m_eTransTypeField As Integer
        
        ''' <summary>
        ''' An Integer here, whereas cTransHeader's m_lSchemeNoUsed is a Long. Copying from that
        ''' record narrows and can overflow.
        ''' </summary>
        Private m_iSchemeNoField As Integer
        
        ''' <summary>
        ''' A second location string beside m_szLocation. The two are stored independently, and
        ''' nothing here derives one from the other.
        ''' </summary>
        Private m_szLocationDescField As String
        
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
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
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
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lTillNo() As Long
            Get
                Return Me.m_lTillNoField
            End Get
            Set
                Me.m_lTillNoField = value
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
        Public Property m_dSalVal() As Double
            Get
                Return Me.m_dSalValField
            End Get
            Set
                Me.m_dSalValField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iItemCount() As Integer
            Get
                Return Me.m_iItemCountField
            End Get
            Set
                Me.m_iItemCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranYear() As Integer
            Get
                Return Me.m_iTranYearField
            End Get
            Set
                Me.m_iTranYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranMonth() As Integer
            Get
                Return Me.m_iTranMonthField
            End Get
            Set
                Me.m_iTranMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranDay() As Integer
            Get
                Return Me.m_iTranDayField
            End Get
            Set
                Me.m_iTranDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranHour() As Integer
            Get
                Return Me.m_iTranHourField
            End Get
            Set
                Me.m_iTranHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iTranMin() As Integer
            Get
                Return Me.m_iTranMinField
            End Get
            Set
                Me.m_iTranMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eTransType() As Integer
            Get
                Return Me.m_eTransTypeField
            End Get
            Set
                Me.m_eTransTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iSchemeNo() As Integer
            Get
                Return Me.m_iSchemeNoField
            End Get
            Set
                Me.m_iSchemeNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocationDesc() As String
            Get
                Return Me.m_szLocationDescField
            End Get
            Set
                ' The setter stores the text unchanged, including Nothing, as do all the setters
                ' in this file.
                Me.m_szLocationDescField = value
            End Set
        End Property
    End Class
    
End Namespace
