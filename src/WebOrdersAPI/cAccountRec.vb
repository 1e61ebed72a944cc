' Carries one company account's settings and balances between this program and the web orders
' service as XML. Each value sits in a private field and is reached only through a public
' read/write property with the same name minus the Field suffix. XmlSerializer works from those
' public properties, so each one becomes a child element named exactly as the property, in
' declaration order, in the namespace set on the class. The Serializable attribute lets runtime
' formatters copy the private fields instead. No accessor checks, converts or links values, so any
' rule about limits, charges or totals lives with whoever fills or reads the record.
Imports System.Xml.Serialization


Namespace WebOrdersAPI
''' <summary>
''' XmlTypeAttribute fixes the XML namespace the type's elements belong to, so elements in another
''' namespace are not matched on reading. DebuggerStepThrough makes the debugger step over these
''' accessors. DesignerCategory("code") keeps the file opening as code rather than in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://orders-service.example/WebOrdersAPI/")>
Public Class cAccountRec

    ''' <summary>
    ''' String fields default to Nothing. XmlSerializer leaves a Nothing string out of the output,
    ''' and an absent element leaves the field Nothing on reading, so callers must allow for Nothing
    ''' as well as text.
    ''' </summary>
    Private m_sAccountIDField As String

    Private m_sDescriptionField As String

    ''' <summary>
    ''' Every amount in this record is a Double, so sums use binary floating point: 0.1 + 0.2 gives
    ''' 0.30000000000000004, not 0.3. Comparisons against a limit therefore need rounding or a
    ''' tolerance.
    ''' </summary>
    Private m_dTransactionLimitField As Double

    ''' <summary>
    ''' Booleans default to False and, as value types, are always written. An unset flag and one
    ''' deliberately set to False look the same in the XML, and the same holds for numeric fields
    ''' left at 0.
    ''' </summary>
    Private m_bAccountDisabledField As Boolean

    Private m_sRegNoField As String

    Private m_sVATNoField As String

    Private m_sAddress1Field As String

    Private m_sAddress2Field As String

    Private m_sAddress3Field As String

    Private m_sAddress4Field As String

    Private m_sPostcodeField As String

    Private m_sSwitchboardField As String

    Private m_sContactNameField As String

    Private m_sContactNoField As String

    Private m_sFaxNoField As String

    Private m_sEmailField As String

    Private m_dCreditLimitField As Double

    ''' <summary>
    ''' An unset Date holds Date.MinValue and is still written. XmlSerializer formats it as
    ''' xs:dateTime, and the Kind of the value decides whether an offset, a Z or nothing follows the
    ''' time.
    ''' </summary>
    Private m_dtDateOpenedField As Date

    Private m_sNotesField As String

    Private m_sTradingNameField As String

    ''' <summary>
    ''' m_bIsParentField and m_sParentAccountIDField are stored independently; nothing here stops a
    ''' record marked as a parent from also naming a parent account.
    ''' </summary>
    Private m_bIsParentField As Boolean

    Private m_sParentAccountIDField As String

    ''' <summary>
    ''' The delivery settings from here to m_dDeliveryNotAllowedUnderField are mirrored one for one
    ''' by the collection settings that follow: one flag, one rule and four amounts per mode.
    ''' </summary>
    Private m_bAllowWebOrderDeliveryField As Boolean

    ''' <summary>
    ''' The enum is written as the text of its member name, not its number. On reading, text that
    ''' matches no member makes XmlSerializer throw an InvalidOperationException for the whole
    ''' document.
    ''' </summary>
    Private m_eDeliveryChargeRuleField As eChargeRule

    ''' <summary>
    ''' No ordering between min spend, threshold, charge amount and not-allowed-under amount is
    ''' checked here; any combination of values is accepted and passed on unchanged.
    ''' </summary>
    Private m_dDeliveryMinSpendField As Double

    Private m_dDeliveryChargeThresholdField As Double

    Private m_dDeliveryChargeAmountField As Double

    Private m_dDeliveryNotAllowedUnderField As Double

    Private m_bAllowWebOrderCollectionField As Boolean

    Private m_eCollectChargeRuleField As eChargeRule

    Private m_dCollectMinSpendField As Double

    Private m_dCollectChargeThresholdField As Double

    Private m_dCollectChargeAmountField As Double

    Private m_dCollectNotAllowedUnderField As Double

    ''' <summary>
    ''' The two service-charge values sit beside the delivery and collection groups above. Like
    ''' them, they carry no range check, so negative or very large values pass through.
    ''' </summary>
    Private m_dDelServChgPercField As Double

    Private m_dColServChgPercField As Double

    Private m_sEMailToAutoAllocateField As String

    Private m_bCostCentreIsMandatoryField As Boolean

    Private m_sInvoiceEMailField As String

    Private m_bAllowOrderingFromAllLocationsField As Boolean

    ''' <summary>
    ''' The four totals are independent stored values. Setting a limit or one total never
    ''' recalculates another, so a record built by hand can hold totals that do not add up.
    ''' </summary>
    Private m_dTotalDebitField As Double

    Private m_dTotalCreditField As Double

    Private m_dTotalOutstandingField As Double

    Private m_dTotalCreditAvailableField As Double

    ''' <summary>
    ''' Every property from here on is a plain pass-through: the getter returns its field and the
    ''' setter stores the incoming value unchanged, with no null check, trimming or range test.
    ''' </summary>
    Public Property m_sAccountID() As String
        Get
            Return Me.m_sAccountIDField
        End Get
        Set
            Me.m_sAccountIDField = value
        End Set
    End Property

    Public Property m_sDescription() As String
        Get
            Return Me.m_sDescriptionField
        End Get
        Set
            Me.m_sDescriptionField = value
        End Set
    End Property

    Public Property m_dTransactionLimit() As Double
        Get
            Return Me.m_dTransactionLimitField
        End Get
        Set
            Me.m_dTransactionLimitField = value
        End Set
    End Property

    Public Property m_bAccountDisabled() As Boolean
        Get
            Return Me.m_bAccountDisabledField
        End Get
        Set
            Me.m_bAccountDisabledField = value
        End Set
    End Property

    Public Property m_sRegNo() As String
        Get
            Return Me.m_sRegNoField
        End Get
        Set
            Me.m_sRegNoField = value
        End Set
    End Property

    Public Property m_sVATNo() As String
        Get
            Return Me.m_sVATNoField
        End Get
        Set
            Me.m_sVATNoField = value
        End Set
    End Property

    Public Property m_sAddress1() As String
        Get
            Return Me.m_sAddress1Field
        End Get
        Set
            Me.m_sAddress1Field = value
        End Set
    End Property

    Public Property m_sAddress2() As String
        Get
            Return Me.m_sAddress2Field
        End Get
        Set
            Me.m_sAddress2Field = value
        End Set
    End Property

    Public Property m_sAddress3() As String
        Get
            Return Me.m_sAddress3Field
        End Get
        Set
            Me.m_sAddress3Field = value
        End Set
    End Property

    Public Property m_sAddress4() As String
        Get
            Return Me.m_sAddress4Field
        End Get
        Set
            Me.m_sAddress4Field = value
        End Set
    End Property

    Public Property m_sPostcode() As String
        Get
            Return Me.m_sPostcodeField
        End Get
        Set
            Me.m_sPostcodeField = value
        End Set
    End Property

    Public Property m_sSwitchboard() As String
        Get
            Return Me.m_sSwitchboardField
        End Get
        Set
            Me.m_sSwitchboardField = value
        End Set
    End Property

    Public Property m_sContactName() As String
        Get
            Return Me.m_sContactNameField
        End Get
        Set
            Me.m_sContactNameField = value
        End Set
    End Property

    Public Property m_sContactNo() As String
        Get
            Return Me.m_sContactNoField
        End Get
        Set
            Me.m_sContactNoField = value
        End Set
    End Property

    Public Property m_sFaxNo() As String
        Get
            Return Me.m_sFaxNoField
        End Get
        Set
            Me.m_sFaxNoField = value
        End Set
    End Property

    Public Property m_sEmail() As String
        Get
            Return Me.m_sEmailField
        End Get
        Set
            Me.m_sEmailField = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the credit limit leaves m_dTotalCreditAvailable as it was; a caller that needs the
    ''' two to agree must set both.
    ''' </summary>
    Public Property m_dCreditLimit() As Double
        Get
            Return Me.m_dCreditLimitField
        End Get
        Set
            Me.m_dCreditLimitField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a date from XML sets the Kind from the text. A trailing Z gives Utc, an offset gives
    ''' Local after conversion, and no suffix gives Unspecified.
    ''' </summary>
    Public Property m_dtDateOpened() As Date
        Get
            Return Me.m_dtDateOpenedField
        End Get
        Set
            Me.m_dtDateOpenedField = value
        End Set
    End Property

    Public Property m_sNotes() As String
        Get
            Return Me.m_sNotesField
        End Get
        Set
            Me.m_sNotesField = value
        End Set
    End Property

    Public Property m_sTradingName() As String
        Get
            Return Me.m_sTradingNameField
        End Get
        Set
            Me.m_sTradingNameField = value
        End Set
    End Property

    Public Property m_bIsParent() As Boolean
        Get
            Return Me.m_bIsParentField
        End Get
        Set
            Me.m_bIsParentField = value
        End Set
    End Property

    Public Property m_sParentAccountID() As String
        Get
            Return Me.m_sParentAccountIDField
        End Get
        Set
            Me.m_sParentAccountIDField = value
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

    ''' <summary>
    ''' Both charge rules share the eChargeRule type, so delivery and collection rules are drawn
    ''' from the same set of members.
    ''' </summary>
    Public Property m_eDeliveryChargeRule() As eChargeRule
        Get
            Return Me.m_eDeliveryChargeRuleField
        End Get
        Set
            Me.m_eDeliveryChargeRuleField = value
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

    Public Property m_dDeliveryChargeThreshold() As Double
        Get
            Return Me.m_dDeliveryChargeThresholdField
        End Get
        Set
            Me.m_dDeliveryChargeThresholdField = value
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

    Public Property m_dDeliveryNotAllowedUnder() As Double
        Get
            Return Me.m_dDeliveryNotAllowedUnderField
        End Get
        Set
            Me.m_dDeliveryNotAllowedUnderField = value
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

    Public Property m_eCollectChargeRule() As eChargeRule
        Get
            Return Me.m_eCollectChargeRuleField
        End Get
        Set
            Me.m_eCollectChargeRuleField = value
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

    Public Property m_dCollectChargeThreshold() As Double
        Get
            Return Me.m_dCollectChargeThresholdField
        End Get
        Set
            Me.m_dCollectChargeThresholdField = value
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

    Public Property m_dCollectNotAllowedUnder() As Double
        Get
            Return Me.m_dCollectNotAllowedUnderField
        End Get
        Set
            Me.m_dCollectNotAllowedUnderField = value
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

    Public Property m_sEMailToAutoAllocate() As String
        Get
            Return Me.m_sEMailToAutoAllocateField
        End Get
        Set
            Me.m_sEMailToAutoAllocateField = value
        End Set
    End Property

    Public Property m_bCostCentreIsMandatory() As Boolean
        Get
            Return Me.m_bCostCentreIsMandatoryField
        End Get
        Set
            Me.m_bCostCentreIsMandatoryField = value
        End Set
    End Property

    Public Property m_sInvoiceEMail() As String
        Get
            Return Me.m_sInvoiceEMailField
        End Get
        Set
            Me.m_sInvoiceEMailField = value
        End Set
    End Property

    Public Property m_bAllowOrderingFromAllLocations() As Boolean
        Get
            Return Me.m_bAllowOrderingFromAllLocationsField
        End Get
        Set
            Me.m_bAllowOrderingFromAllLocationsField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals properties, like the rest, only store what they are given; none of them is
    ''' derived from debit, credit or limit values inside this class.
    ''' </summary>
    Public Property m_dTotalDebit() As Double
        Get
            Return Me.m_dTotalDebitField
        End Get
        Set
            Me.m_dTotalDebitField = value
        End Set
    End Property

    Public Property m_dTotalCredit() As Double
        Get
            Return Me.m_dTotalCreditField
        End Get
        Set
            Me.m_dTotalCreditField = value
        End Set
    End Property

    Public Property m_dTotalOutstanding() As Double
        Get
            Return Me.m_dTotalOutstandingField
        End Get
        Set
            Me.m_dTotalOutstandingField = value
        End Set
    End Property

    Public Property m_dTotalCreditAvailable() As Double
        Get
            Return Me.m_dTotalCreditAvailableField
        End Get
        Set
            Me.m_dTotalCreditAvailableField = value
        End Set
    End Property
End Class
End Namespace
