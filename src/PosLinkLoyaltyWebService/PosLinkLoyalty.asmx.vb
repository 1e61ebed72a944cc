' Defines the data records that the loyalty web service exchanges as XML. Each class is a set of
' private fields, and each field is exposed one-to-one through a public read/write property with
' no logic, validation or computed value. Result classes such as cGetCodesResult, cRedeemStruct
' and cSpendResult carry an error flag or error status beside their payload. cEmployeeSchemeRec
' gathers nested arrays of rule, media-restriction, adjustment and text records into one scheme.
' XmlSerializer turns the public properties into elements in the declared namespace, so property
' names and types form the wire contract. No instances share state and no call order is needed;
' any consistency between related fields is left to whoever fills them.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

Namespace PosLinkLoyaltyWebService

    ''' <summary>
    ''' Carries a batch of code records together with an error status and error text. The three
    ''' fields are independent, so a caller cannot tell success from the array alone and must read
    ''' m_eErrorCode. XmlType puts the type in the service namespace for XmlSerializer, Serializable
    ''' allows runtime serialization, DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") keeps the designer from opening the class.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cGetCodesResult

        ''' <summary>
        ''' Starts as Nothing. XmlSerializer leaves a Nothing string out of the output instead of
        ''' writing an empty element, so a reader may find the element absent.
        ''' </summary>
        Private m_szErrorField As String

        ''' <summary>
        ''' An enum field starts at the enum's zero value, so a freshly built result reports
        ''' whatever status that value names until the field is set.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus

        ''' <summary>
        ''' Stays Nothing until assigned. The getter returns this same array reference, so changing
        ''' an element through the property changes this object's data.
        ''' </summary>
        Private m_arrCodesField() As cCodesRec

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create the instance before it
        ''' fills the properties during deserialization; removing it breaks reading the type.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' XmlSerializer reads and writes only public properties, and by default the property name
        ''' becomes the XML element name. Renaming any property here changes the message format that
        ''' every client sees.
        ''' </summary>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set(ByVal value As eNumErrorStatus)
                Me.m_eErrorCodeField = value
            End Set
        End Property

        Public Property m_arrCodes() As cCodesRec()
            Get
                Return Me.m_arrCodesField
            End Get
            Set(ByVal value As cCodesRec())
                ' The setter keeps the caller's array reference rather than a copy, so later
                ' changes the caller makes to that array show up here.
                Me.m_arrCodesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One code entry: its group, the code, translation text, a numeric value, a string form and an
    ''' in-use flag. Each is set on its own, and no check keeps the numeric value and the string
    ''' forms in step.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cCodesRec

        Private m_szCodeGroupField As String

        Private m_szCodeField As String

        Private m_szTranslationField As String

        Private m_lCodeValueField As Long

        Private m_szCodeStringField As String

        Private m_bInUseField As Boolean

        Public Sub New()
            ' Like every constructor in this namespace, it only calls the base constructor and
            ' exists so that XmlSerializer can create the record.
            MyBase.New()
        End Sub

        'Code group
        Public Property m_szCodeGroup() As String
            Get
                Return Me.m_szCodeGroupField
            End Get
            Set(ByVal value As String)
                Me.m_szCodeGroupField = value
            End Set
        End Property

        'Code itself
        Public Property m_szCode() As String
            Get
                Return Me.m_szCodeField
            End Get
            Set(ByVal value As String)
                Me.m_szCodeField = value
            End Set
        End Property

        'Could be multiple translations separated by |
        Public Property m_szTranslation() As String
            Get
                Return Me.m_szTranslationField
            End Get
            Set(ByVal value As String)
                ' The value is stored whole. Nothing here splits on the pipe character, so a value
                ' holding several translations reaches the reader as one string, and the reader
                ' must split it.
                Me.m_szTranslationField = value
            End Set
        End Property

        'A TotalPos specific code value.
        Public Property m_lCodeValue() As Long
            Get
                ' Long gives a signed 64-bit range, which XmlSerializer writes as xs:long. Callers
                ' on 32-bit integers must allow for values beyond Integer.MaxValue.
                Return Me.m_lCodeValueField
            End Get
            Set(ByVal value As Long)
                Me.m_lCodeValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Held separately from m_szCode and m_lCodeValue; assigning any one of the three never
        ''' updates the others.
        ''' </summary>
        Public Property m_szCodeString() As String
            Get
                Return Me.m_szCodeStringField
            End Get
            Set(ByVal value As String)
                Me.m_szCodeStringField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so a record built without setting the flag reads as not in use.
        ''' </summary>
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bInUseField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One bonus or reward line: offset, description, points, two cash values, a bonus type, a
    ''' basket count, a reward factor, an item quantity and a filter type. Every number is kept
    ''' exactly as assigned, and no field is derived from another.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cLoyaltyBonusRewardRec

        ''' <summary>
        ''' Plain Long starting at 0, so an unset offset cannot be told apart from a real offset of
        ''' 0.
        ''' </summary>
        Private m_lBonusOffsetField As Long

        Private m_szDescriptionField As String

        Private m_lBonusPointsField As Long

        ''' <summary>
        ''' Held as Double, a binary floating-point type, so amounts such as 0.1 are stored as close
        ''' approximations. For example, 0.1 + 0.2 gives 0.30000000000000004, so round before
        ''' comparing or displaying money values from these fields.
        ''' </summary>
        Private m_dCashValueField As Double

        ''' <summary>
        ''' Kept beside m_dCashValue rather than computed from it. Both start at 0, and changing one
        ''' leaves the other as it was.
        ''' </summary>
        Private m_dBaseCashValueField As Double

        ''' <summary>
        ''' Starts at the enum's zero value until assigned, as does m_eFilterType below.
        ''' </summary>
        Private m_eTypeField As eNumBonusType

        ''' <summary>
        ''' Independent of m_lTransItemQty; neither count is checked against the other.
        ''' </summary>
        Private m_lBasketCountField As Long

        Private m_dRewardFactorField As Double

        Private m_lTransItemQtyField As Long

        Private m_eFilterTypeField As eFilterType

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lBonusOffset() As Long
            Get
                Return Me.m_lBonusOffsetField
            End Get
            Set(ByVal value As Long)
                Me.m_lBonusOffsetField = value
            End Set
        End Property

        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set(ByVal value As String)
                Me.m_szDescriptionField = value
            End Set
        End Property

        Public Property m_lBonusPoints() As Long
            Get
                Return Me.m_lBonusPointsField
            End Get
            Set(ByVal value As Long)
                Me.m_lBonusPointsField = value
            End Set
        End Property

        Public Property m_dCashValue() As Double
            Get
                Return Me.m_dCashValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dCashValueField = value
            End Set
        End Property

        Public Property m_dBaseCashValue() As Double
            Get
                Return Me.m_dBaseCashValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dBaseCashValueField = value
            End Set
        End Property

        Public Property m_eType() As eNumBonusType
            Get
                Return Me.m_eTypeField
            End Get
            Set(ByVal value As eNumBonusType)
                Me.m_eTypeField = value
            End Set
        End Property

        Public Property m_lBasketCount() As Long
            Get
                Return Me.m_lBasketCountField
            End Get
            Set(ByVal value As Long)
                Me.m_lBasketCountField = value
            End Set
        End Property

        'Reward given for each set of 3 items bought
        Public Property m_dRewardFactor() As Double
            Get
                Return Me.m_dRewardFactorField
            End Get
            Set(ByVal value As Double)
                ' This class does no grouping of items and no multiplying; the factor is stored as
                ' given, and applying it per set of items is up to the code that reads the record.
                Me.m_dRewardFactorField = value
            End Set
        End Property

        Public Property m_lTransItemQty() As Long
            Get
                Return Me.m_lTransItemQtyField
            End Get
            Set(ByVal value As Long)
                ' Long count starting at 0. No link to m_lBasketCount is kept, so the two can
                ' disagree.
                Me.m_lTransItemQtyField = value
            End Set
        End Property

        Public Property m_eFilterType() As eFilterType
            Get
                Return Me.m_eFilterTypeField
            End Get
            Set(ByVal value As eFilterType)
                Me.m_eFilterTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of a redeem call: an error flag and text, points and cash gained and used, advert
    ''' lines, bonus items, bonus offer points and a reference number. Points gained and used are
    ''' Integer while bonus offer points and the reference are Long, so arithmetic that mixes them
    ''' widens to Long.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cRedeemStruct

        ''' <summary>
        ''' Set separately from m_szError. A True flag with Nothing text, or text with a False flag,
        ''' are both possible, so readers should test the flag rather than the text.
        ''' </summary>
        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' Integer tops out at 2147483647. With Visual Basic's default overflow checking, adding
        ''' past that limit raises an OverflowException instead of wrapping.
        ''' </summary>
        Private m_iPointsGainedField As Integer

        Private m_iPointsUsedField As Integer

        Private m_dCashGainedField As Double

        ''' <summary>
        ''' Double like m_dCashGained, so a gained value of 5.0 and a used value of 2.3 net to about
        ''' 2.7 only within floating-point precision.
        ''' </summary>
        Private m_dCashUsedField As Double

        ''' <summary>
        ''' Array of advert text lines; Nothing until assigned, and handed out by reference like the
        ''' other arrays here.
        ''' </summary>
        Private m_arrAdvertTextField() As String

        ''' <summary>
        ''' Bonus records of type cLoyaltyBonusRewardRec. The array is Nothing by default, so a
        ''' reader must allow for that as well as for an empty array.
        ''' </summary>
        Private m_arrBonusItemsField() As cLoyaltyBonusRewardRec

        Private m_lBonusOfferPointsField As Long

        ''' <summary>
        ''' Reference number starting at 0; nothing in the class assigns or checks it.
        ''' </summary>
        Private m_lRefField As Long

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_iPointsGained() As Integer
            Get
                Return Me.m_iPointsGainedField
            End Get
            Set(ByVal value As Integer)
                Me.m_iPointsGainedField = value
            End Set
        End Property

        Public Property m_iPointsUsed() As Integer
            Get
                Return Me.m_iPointsUsedField
            End Get
            Set(ByVal value As Integer)
                Me.m_iPointsUsedField = value
            End Set
        End Property

        Public Property m_dCashGained() As Double
            Get
                Return Me.m_dCashGainedField
            End Get
            Set(ByVal value As Double)
                Me.m_dCashGainedField = value
            End Set
        End Property

        Public Property m_dCashUsed() As Double
            Get
                Return Me.m_dCashUsedField
            End Get
            Set(ByVal value As Double)
                Me.m_dCashUsedField = value
            End Set
        End Property

        Public Property m_arrAdvertText() As String()
            Get
                Return Me.m_arrAdvertTextField
            End Get
            Set(ByVal value As String())
                Me.m_arrAdvertTextField = value
            End Set
        End Property

        Public Property m_arrBonusItems() As cLoyaltyBonusRewardRec()
            Get
                Return Me.m_arrBonusItemsField
            End Get
            Set(ByVal value As cLoyaltyBonusRewardRec())
                Me.m_arrBonusItemsField = value
            End Set
        End Property

        Public Property m_lBonusOfferPoints() As Long
            Get
                Return Me.m_lBonusOfferPointsField
            End Get
            Set(ByVal value As Long)
                Me.m_lBonusOfferPointsField = value
            End Set
        End Property

        Public Property m_lRef() As Long
            Get
                Return Me.m_lRefField
            End Get
            Set(ByVal value As Long)
                Me.m_lRefField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of an address lookup: postcode, latitude and longitude with found flags, address
    ''' lines and a status string.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cAddressResult

        ''' <summary>
        ''' The setter does not enforce the uppercase, no-spaces form; callers must normalise the
        ''' postcode before assigning it.
        ''' </summary>
        Private m_szPostCodeField As String

        ''' <summary>
        ''' Double starting at 0. Because 0 is also a valid latitude, m_bLatFound is what tells a
        ''' looked-up value from the default.
        ''' </summary>
        Private m_dlatField As Double

        ''' <summary>
        ''' Same as m_dlat: 0 is a valid longitude, so check m_bLngFound before using this value.
        ''' </summary>
        Private m_dlngField As Double

        ''' <summary>
        ''' Address lines in the order assigned; Nothing until set.
        ''' </summary>
        Private m_arrAddressField() As String

        Private m_szStatusField As String

        Private m_bLatFoundField As Boolean

        Private m_bLngFoundField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        'Postcode - UPPER CASE no gaps
        Public Property m_szPostCode() As String
            Get
                Return Me.m_szPostCodeField
            End Get
            Set(ByVal value As String)
                Me.m_szPostCodeField = value
            End Set
        End Property

        Public Property m_dlat() As Double
            Get
                Return Me.m_dlatField
            End Get
            Set(ByVal value As Double)
                Me.m_dlatField = value
            End Set
        End Property

        Public Property m_dlng() As Double
            Get
                Return Me.m_dlngField
            End Get
            Set(ByVal value As Double)
                Me.m_dlngField = value
            End Set
        End Property

        Public Property m_arrAddress() As String()
            Get
                Return Me.m_arrAddressField
            End Get
            Set(ByVal value As String())
                Me.m_arrAddressField = value
            End Set
        End Property

        'OK or ADDRESS_ERROR
        Public Property m_szStatus() As String
            Get
                Return Me.m_szStatusField
            End Get
            Set(ByVal value As String)
                ' Stored as a free string with no check against the two values named above, so any
                ' text can be assigned.
                Me.m_szStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False. It is set apart from m_dlat, so a True flag with a latitude of 0
        ''' means the position really is 0.
        ''' </summary>
        Public Property m_bLatFound() As Boolean
            Get
                Return Me.m_bLatFoundField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bLatFoundField = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of m_bLatFound; one coordinate can be found while the other is not.
        ''' </summary>
        Public Property m_bLngFound() As Boolean
            Get
                Return Me.m_bLngFoundField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bLngFoundField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reports a service check: a version string, an error status and text for the company and
    ''' another pair for the location, and a credentials flag. Each pair is independent, so a
    ''' location error can appear beside a clean company status.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cServiceTestResult

        ''' <summary>
        ''' Free-text version string; no format is imposed here.
        ''' </summary>
        Private m_szVersionField As String

        Private m_eCompanyErrorField As eNumErrorStatus

        Private m_szCompanyErrorField As String

        Private m_eLocationErrorField As eNumErrorStatus

        Private m_szLocationErrorField As String

        ''' <summary>
        ''' Defaults to False, so a result built without setting it reads as invalid credentials.
        ''' </summary>
        Private m_bWebServiceCredentialsValidField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_szVersion() As String
            Get
                Return Me.m_szVersionField
            End Get
            Set(ByVal value As String)
                Me.m_szVersionField = value
            End Set
        End Property

        Public Property m_eCompanyError() As eNumErrorStatus
            Get
                Return Me.m_eCompanyErrorField
            End Get
            Set(ByVal value As eNumErrorStatus)
                Me.m_eCompanyErrorField = value
            End Set
        End Property

        Public Property m_szCompanyError() As String
            Get
                Return Me.m_szCompanyErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szCompanyErrorField = value
            End Set
        End Property

        Public Property m_eLocationError() As eNumErrorStatus
            Get
                Return Me.m_eLocationErrorField
            End Get
            Set(ByVal value As eNumErrorStatus)
                Me.m_eLocationErrorField = value
            End Set
        End Property

        Public Property m_szLocationError() As String
            Get
                Return Me.m_szLocationErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szLocationErrorField = value
            End Set
        End Property

        Public Property m_bWebServiceCredentialsValid() As Boolean
            Get
                Return Me.m_bWebServiceCredentialsValidField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bWebServiceCredentialsValidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A promo code: a numeric code, a description and the value of a single point.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cGivexPromoCode

        Private m_lCodeField As Long

        Private m_szDescField As String

        ''' <summary>
        ''' Double holding the worth of one point. The class only stores the figure, and no
        ''' conversion of points to cash happens here.
        ''' </summary>
        Private m_dSinglePointValueField As Double

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lCode() As Long
            Get
                Return Me.m_lCodeField
            End Get
            Set(ByVal value As Long)
                Me.m_lCodeField = value
            End Set
        End Property

        Public Property m_szDesc() As String
            Get
                Return Me.m_szDescField
            End Get
            Set(ByVal value As String)
                Me.m_szDescField = value
            End Set
        End Property

        Public Property m_dSinglePointValue() As Double
            Get
                Return Me.m_dSinglePointValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dSinglePointValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Promo code list with an error flag and text. The count and the array are set separately.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cGetGivexPromoCodesResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' Not derived from m_arrCodes. For example, assigning a three-element array leaves this at
        ''' 0 until it is set to 3, so readers should not size loops from it without checking the
        ''' array.
        ''' </summary>
        Private m_iCodesCountField As Integer

        ''' <summary>
        ''' Array of cGivexPromoCode entries; Nothing until assigned.
        ''' </summary>
        Private m_arrCodesField() As cGivexPromoCode

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_iCodesCount() As Integer
            Get
                Return Me.m_iCodesCountField
            End Get
            Set(ByVal value As Integer)
                Me.m_iCodesCountField = value
            End Set
        End Property

        Public Property m_arrCodes() As cGivexPromoCode()
            Get
                Return Me.m_arrCodesField
            End Get
            Set(ByVal value As cGivexPromoCode())
                Me.m_arrCodesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of a text-message send: an error flag and text, a test-mode value, echoed message
    ''' details, and credit and count figures. All values are stored as given, and no credit sums
    ''' are worked out here.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cSendTxtMsgResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' Held as Integer rather than Boolean, so it can carry more than two values; the class
        ''' gives no meaning to any of them.
        ''' </summary>
        Private m_iTestModeField As Integer

        Private m_szMessageReceivedField As String

        ''' <summary>
        ''' Kept as a String, not a Date, so no parsing or format checking happens here; the reader
        ''' must parse it.
        ''' </summary>
        Private m_szScheduledDateField As String

        Private m_szCustomField As String

        Private m_szFromField As String

        ''' <summary>
        ''' Long, while m_iCreditsRequired is Integer. Comparing or subtracting them widens to Long,
        ''' so a required value of 5 against 3 available gives -2 as a Long.
        ''' </summary>
        Private m_lCreditsAvailableField As Long

        ''' <summary>
        ''' Declared Integer despite its prefix, so its range is the 32-bit Integer range, as is
        ''' m_lMessageCount's.
        ''' </summary>
        Private m_lMessageLengthField As Integer

        Private m_lMessageCountField As Integer

        Private m_iNumberContactsField As Integer

        Private m_iCreditsRequiredField As Integer

        ''' <summary>
        ''' Stored on its own; it is not computed from m_lCreditsAvailable and m_iCreditsRequired,
        ''' so the three can disagree if the producer does not set them together.
        ''' </summary>
        Private m_lCreditsRemainingField As Long

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_iTestMode() As Integer
            Get
                Return Me.m_iTestModeField
            End Get
            Set(ByVal value As Integer)
                Me.m_iTestModeField = value
            End Set
        End Property

        Public Property m_szMessageReceived() As String
            Get
                Return Me.m_szMessageReceivedField
            End Get
            Set(ByVal value As String)
                Me.m_szMessageReceivedField = value
            End Set
        End Property

        Public Property m_szScheduledDate() As String
            Get
                Return Me.m_szScheduledDateField
            End Get
            Set(ByVal value As String)
                Me.m_szScheduledDateField = value
            End Set
        End Property

        Public Property m_szCustom() As String
            Get
                Return Me.m_szCustomField
            End Get
            Set(ByVal value As String)
                Me.m_szCustomField = value
            End Set
        End Property

        Public Property m_szFrom() As String
            Get
                Return Me.m_szFromField
            End Get
            Set(ByVal value As String)
                Me.m_szFromField = value
            End Set
        End Property

        Public Property m_lCreditsAvailable() As Long
            Get
                Return Me.m_lCreditsAvailableField
            End Get
            Set(ByVal value As Long)
                Me.m_lCreditsAvailableField = value
            End Set
        End Property

        Public Property m_lMessageLength() As Integer
            Get
                Return Me.m_lMessageLengthField
            End Get
            Set(ByVal value As Integer)
                Me.m_lMessageLengthField = value
            End Set
        End Property

        Public Property m_lMessageCount() As Integer
            Get
                Return Me.m_lMessageCountField
            End Get
            Set(ByVal value As Integer)
                Me.m_lMessageCountField = value
            End Set
        End Property

        Public Property m_iNumberContacts() As Integer
            Get
                Return Me.m_iNumberContactsField
            End Get
            Set(ByVal value As Integer)
                Me.m_iNumberContactsField = value
            End Set
        End Property

        Public Property m_iCreditsRequired() As Integer
            Get
                Return Me.m_iCreditsRequiredField
            End Get
            Set(ByVal value As Integer)
                Me.m_iCreditsRequiredField = value
            End Set
        End Property

        Public Property m_lCreditsRemaining() As Long
            Get
                Return Me.m_lCreditsRemainingField
            End Get
            Set(ByVal value As Long)
                Me.m_lCreditsRemainingField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of a processing call: an error flag and text, the data received as a string, start
    ''' time, duration, total bytes received and a fail-over flag.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cGivexProcResult

        Private m_bErrorField As Boolean

        Private m_szErrorField As String

        ''' <summary>
        ''' The received data kept as one string; nothing here parses it.
        ''' </summary>
        Private m_szGotDataField As String

        ''' <summary>
        ''' Double stored independently of m_dtStartTime; nothing in the class computes one from the
        ''' other.
        ''' </summary>
        Private m_dDurationField As Double

        ''' <summary>
        ''' Date defaults to Date.MinValue, which XmlSerializer still writes as a real xs:dateTime.
        ''' An unset start time therefore looks like a very early date rather than a missing value.
        ''' </summary>
        Private m_dtStartTimeField As Date

        ''' <summary>
        ''' Integer byte total, limited to about 2.1 billion before an overflow on addition.
        ''' </summary>
        Private m_iTotalBytesRecievedField As Integer

        ''' <summary>
        ''' Defaults to False, so an unset result reads as no fail-over.
        ''' </summary>
        Private m_bFailOverField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bErrorField = value
            End Set
        End Property

        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set(ByVal value As String)
                Me.m_szErrorField = value
            End Set
        End Property

        Public Property m_szGotData() As String
            Get
                Return Me.m_szGotDataField
            End Get
            Set(ByVal value As String)
                Me.m_szGotDataField = value
            End Set
        End Property

        Public Property m_dDuration() As Double
            Get
                Return Me.m_dDurationField
            End Get
            Set(ByVal value As Double)
                Me.m_dDurationField = value
            End Set
        End Property

        Public Property m_dtStartTime() As Date
            Get
                Return Me.m_dtStartTimeField
            End Get
            Set(ByVal value As Date)
                Me.m_dtStartTimeField = value
            End Set
        End Property

        Public Property m_iTotalBytesRecieved() As Integer
            Get
                Return Me.m_iTotalBytesRecievedField
            End Get
            Set(ByVal value As Integer)
                Me.m_iTotalBytesRecievedField = value
            End Set
        End Property

        Public Property m_bFailOver() As Boolean
            Get
                Return Me.m_bFailOverField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bFailOverField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of a customer de-duplication: a count of removed records and an array of customer
    ''' records.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cDeDupeCustomersResult

        ''' <summary>
        ''' Set apart from m_arrCustomers and not derived from its length.
        ''' </summary>
        Private m_lRecordsRemovedField As Long

        Private m_arrCustomersField() As cCustomerRec

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lRecordsRemoved() As Long
            Get
                Return Me.m_lRecordsRemovedField
            End Get
            Set(ByVal value As Long)
                Me.m_lRecordsRemovedField = value
            End Set
        End Property

        Public Property m_arrCustomers() As cCustomerRec()
            Get
                Return Me.m_arrCustomersField
            End Get
            Set(ByVal value As cCustomerRec())
                Me.m_arrCustomersField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Spend position for one value type and transaction type: spend so far, limit, the period's
    ''' start and end dates, the available amount, a reset flag and a rule type.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cSpendResult

        Private m_eValueTypeField As eNumValueType

        Private m_eTransTypeField As eNumTransType

        Private m_dValueField As Double

        Private m_dLimitField As Double

        Private m_dtStartDateField As Date

        Private m_dtEndDateField As Date

        ''' <summary>
        ''' Not computed from m_dValue and m_dLimit. If a producer sets a limit of 50 and a spend of
        ''' 20, this stays 0 until it is assigned 30 explicitly.
        ''' </summary>
        Private m_dAvailableField As Double

        ''' <summary>
        ''' Defaults to False; nothing here acts on the flag or moves the dates.
        ''' </summary>
        Private m_bResetsField As Boolean

        ''' <summary>
        ''' Starts at the enum's zero value until assigned.
        ''' </summary>
        Private m_eRuleTypeField As eRuleType

        Public Sub New()
            MyBase.New()
        End Sub

        'Cash Points etc
        Public Property m_eValueType() As eNumValueType
            Get
                Return Me.m_eValueTypeField
            End Get
            Set(ByVal value As eNumValueType)
                Me.m_eValueTypeField = value
            End Set
        End Property

        Public Property m_eTransType() As eNumTransType
            Get
                Return Me.m_eTransTypeField
            End Get
            Set(ByVal value As eNumTransType)
                Me.m_eTransTypeField = value
            End Set
        End Property

        'Spend so far.
        Public Property m_dValue() As Double
            Get
                Return Me.m_dValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dValueField = value
            End Set
        End Property

        Public Property m_dLimit() As Double
            Get
                Return Me.m_dLimitField
            End Get
            Set(ByVal value As Double)
                Me.m_dLimitField = value
            End Set
        End Property

        'Might not be today if set rule resets it.
        Public Property m_dtStartDate() As Date
            Get
                Return Me.m_dtStartDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtStartDateField = value
            End Set
        End Property

        'Might not be today if set rule resets it.
        Public Property m_dtEndDate() As Date
            Get
                Return Me.m_dtEndDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtEndDateField = value
            End Set
        End Property

        Public Property m_dAvailable() As Double
            Get
                Return Me.m_dAvailableField
            End Get
            Set(ByVal value As Double)
                Me.m_dAvailableField = value
            End Set
        End Property

        Public Property m_bResets() As Boolean
            Get
                Return Me.m_bResetsField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bResetsField = value
            End Set
        End Property

        Public Property m_eRuleType() As eRuleType
            Get
                Return Me.m_eRuleTypeField
            End Get
            Set(ByVal value As eRuleType)
                Me.m_eRuleTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One line of printable text with bold, double-height and double-width flags. The flags are
    ''' independent Booleans, so any combination, including all three, can be set.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cTextItem

        ''' <summary>
        ''' Nothing until set, which XmlSerializer omits from the output.
        ''' </summary>
        Private m_szTextField As String

        Private m_bBoldField As Boolean

        Private m_bDBLHeightField As Boolean

        Private m_bDBLWidthField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_szText() As String
            Get
                Return Me.m_szTextField
            End Get
            Set(ByVal value As String)
                Me.m_szTextField = value
            End Set
        End Property

        Public Property m_bBold() As Boolean
            Get
                Return Me.m_bBoldField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bBoldField = value
            End Set
        End Property

        Public Property m_bDBLHeight() As Boolean
            Get
                Return Me.m_bDBLHeightField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bDBLHeightField = value
            End Set
        End Property

        Public Property m_bDBLWidth() As Boolean
            Get
                Return Me.m_bDBLWidthField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bDBLWidthField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One adjustment rule: from and to dates, a period restriction, maximum value and quantity, an
    ''' in-use flag, current quantity and value, a rule set ID, a second date range and an
    ''' adjustment number. The class only stores these; no limit is checked against the current
    ''' totals.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cEmployeeAdjustmentRulesRec

        Private m_dtFromDateField As Date

        Private m_dtToDateField As Date

        Private m_ePeriodRestrictionField As ePeriodType

        ''' <summary>
        ''' Double maximum, with no check that m_dCurrentValue stays at or below it.
        ''' </summary>
        Private m_dMaxValueField As Double

        ''' <summary>
        ''' Integer maximum, while m_lCurrentQty is Long, so comparing a current quantity of 12 with
        ''' a maximum of 10 widens both to Long; nothing here stops the current figure passing the
        ''' maximum.
        ''' </summary>
        Private m_iMaxQtyField As Integer

        Private m_bInUseField As Boolean

        Private m_lCurrentQtyField As Long

        Private m_dCurrentValueField As Double

        ''' <summary>
        ''' Kept as a plain String; no GUID format is checked, so any text or Nothing can be stored.
        ''' </summary>
        Private m_szRuleGUIDField As String

        ''' <summary>
        ''' A second date pair, separate from m_dtFromDate and m_dtToDate; neither pair is derived
        ''' from or checked against the other, and both default to Date.MinValue.
        ''' </summary>
        Private m_dtDateRangeFromField As Date

        Private m_dtDateRangeToField As Date

        ''' <summary>
        ''' Long number starting at 0 and never assigned inside the class.
        ''' </summary>
        Private m_lAdjustmentNoField As Long

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_dtFromDate() As Date
            Get
                Return Me.m_dtFromDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtFromDateField = value
            End Set
        End Property

        Public Property m_dtToDate() As Date
            Get
                Return Me.m_dtToDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtToDateField = value
            End Set
        End Property

        Public Property m_ePeriodRestriction() As ePeriodType
            Get
                Return Me.m_ePeriodRestrictionField
            End Get
            Set(ByVal value As ePeriodType)
                Me.m_ePeriodRestrictionField = value
            End Set
        End Property

        Public Property m_dMaxValue() As Double
            Get
                Return Me.m_dMaxValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dMaxValueField = value
            End Set
        End Property

        Public Property m_iMaxQty() As Integer
            Get
                Return Me.m_iMaxQtyField
            End Get
            Set(ByVal value As Integer)
                Me.m_iMaxQtyField = value
            End Set
        End Property

        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bInUseField = value
            End Set
        End Property

        Public Property m_lCurrentQty() As Long
            Get
                Return Me.m_lCurrentQtyField
            End Get
            Set(ByVal value As Long)
                Me.m_lCurrentQtyField = value
            End Set
        End Property

        Public Property m_dCurrentValue() As Double
            Get
                Return Me.m_dCurrentValueField
            End Get
            Set(ByVal value As Double)
                Me.m_dCurrentValueField = value
            End Set
        End Property

        'ID of set which this rule is part of.
        Public Property m_szRuleGUID() As String
            Get
                Return Me.m_szRuleGUIDField
            End Get
            Set(ByVal value As String)
                Me.m_szRuleGUIDField = value
            End Set
        End Property

        Public Property m_dtDateRangeFrom() As Date
            Get
                Return Me.m_dtDateRangeFromField
            End Get
            Set(ByVal value As Date)
                Me.m_dtDateRangeFromField = value
            End Set
        End Property

        Public Property m_dtDateRangeTo() As Date
            Get
                Return Me.m_dtDateRangeToField
            End Get
            Set(ByVal value As Date)
                Me.m_dtDateRangeToField = value
            End Set
        End Property

        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set(ByVal value As Long)
                Me.m_lAdjustmentNoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a scheme number with a media number. A scheme holds a list of these to limit which
    ''' media it applies to.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cMediaRestrictionRec

        ''' <summary>
        ''' Not checked against the m_lSchemeNo of the cEmployeeSchemeRec that holds this record.
        ''' </summary>
        Private m_lSchemeNoField As Long

        Private m_lMediaNoField As Long

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set(ByVal value As Long)
                Me.m_lSchemeNoField = value
            End Set
        End Property

        Public Property m_lMediaNo() As Long
            Get
                Return Me.m_lMediaNoField
            End Get
            Set(ByVal value As Long)
                Me.m_lMediaNoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One rule line of an employee scheme: scheme number, line number, date range, rule type and
    ''' value, a reset-balance flag, an in-use flag, a rule set ID and a pro-rata type.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cEmployeeRulesRec

        Private m_lSchemeNoField As Long

        ''' <summary>
        ''' Integer line number with no uniqueness check, so duplicates within a scheme are
        ''' possible.
        ''' </summary>
        Private m_iLineNumField As Integer

        Private m_dtFromDateField As Date

        Private m_dtToDateField As Date

        Private m_eRuleTypeField As eRuleType

        Private m_dRuleValField As Double

        Private m_bResetBalanceField As Boolean

        ''' <summary>
        ''' XML element names are case-sensitive, so this flag travels as m_bInuse, not as the
        ''' m_bInUse used by other records here.
        ''' </summary>
        Private m_bInuseField As Boolean

        Private m_szRuleGUIDField As String

        ''' <summary>
        ''' Starts at the enum's zero value until assigned; the class applies no pro-rata logic.
        ''' </summary>
        Private m_eProRataTypeField As eProRataRule

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set(ByVal value As Long)
                Me.m_lSchemeNoField = value
            End Set
        End Property

        Public Property m_iLineNum() As Integer
            Get
                Return Me.m_iLineNumField
            End Get
            Set(ByVal value As Integer)
                Me.m_iLineNumField = value
            End Set
        End Property

        Public Property m_dtFromDate() As Date
            Get
                Return Me.m_dtFromDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtFromDateField = value
            End Set
        End Property

        Public Property m_dtToDate() As Date
            Get
                Return Me.m_dtToDateField
            End Get
            Set(ByVal value As Date)
                Me.m_dtToDateField = value
            End Set
        End Property

        Public Property m_eRuleType() As eRuleType
            Get
                Return Me.m_eRuleTypeField
            End Get
            Set(ByVal value As eRuleType)
                Me.m_eRuleTypeField = value
            End Set
        End Property

        Public Property m_dRuleVal() As Double
            Get
                Return Me.m_dRuleValField
            End Get
            Set(ByVal value As Double)
                Me.m_dRuleValField = value
            End Set
        End Property

        Public Property m_bResetBalance() As Boolean
            Get
                Return Me.m_bResetBalanceField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bResetBalanceField = value
            End Set
        End Property

        Public Property m_bInuse() As Boolean
            Get
                Return Me.m_bInuseField
            End Get
            Set(ByVal value As Boolean)
                Me.m_bInuseField = value
            End Set
        End Property

        Public Property m_szRuleGUID() As String
            Get
                Return Me.m_szRuleGUIDField
            End Get
            Set(ByVal value As String)
                Me.m_szRuleGUIDField = value
            End Set
        End Property

        Public Property m_eProRataType() As eProRataRule
            Get
                Return Me.m_eProRataTypeField
            End Get
            Set(ByVal value As eProRataRule)
                Me.m_eProRataTypeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An employee scheme: number, descriptions and a leave-days prompt, plus arrays of rules,
    ''' media restrictions, adjustment rules, and points and cash print text. Each array is Nothing
    ''' until assigned, and nested records keep their own scheme numbers with no check against this
    ''' one.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://loyaltyservice.example/")> _
    Public Class cEmployeeSchemeRec

        Private m_lSchemeNoField As Long

        Private m_szDescriptionField As String

        ''' <summary>
        ''' Long day count starting at 0; the class does not use it in any calculation.
        ''' </summary>
        Private m_lPromptLeaveDaysField As Long

        Private m_szValueDescriptionField As String

        Private m_szPointsDescriptionField As String

        ''' <summary>
        ''' Array of cEmployeeRulesRec handed out by reference; each entry's m_lSchemeNo may differ
        ''' from this scheme's number, since nothing checks it.
        ''' </summary>
        Private m_arrRulesField() As cEmployeeRulesRec

        ''' <summary>
        ''' An empty array means no restriction per the comment above, but the field can also be
        ''' Nothing. Readers should treat both cases alike or decide explicitly, since XmlSerializer
        ''' may produce either.
        ''' </summary>
        Private m_arrMediaRestrictionsField() As cMediaRestrictionRec

        Private m_arrAdjustmentRulesField() As cEmployeeAdjustmentRulesRec

        ''' <summary>
        ''' Lines of cTextItem printed for points; the order in the array is the only ordering kept.
        ''' </summary>
        Private m_arrPointsTextField() As cTextItem

        ''' <summary>
        ''' Cash counterpart of m_arrPointsText, set separately and Nothing until assigned.
        ''' </summary>
        Private m_arrCashTextField() As cTextItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property m_lSchemeNo() As Long
            Get
                Return Me.m_lSchemeNoField
            End Get
            Set(ByVal value As Long)
                Me.m_lSchemeNoField = value
            End Set
        End Property

        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set(ByVal value As String)
                Me.m_szDescriptionField = value
            End Set
        End Property

        Public Property m_lPromptLeaveDays() As Long
            Get
                Return Me.m_lPromptLeaveDaysField
            End Get
            Set(ByVal value As Long)
                Me.m_lPromptLeaveDaysField = value
            End Set
        End Property

        Public Property m_szValueDescription() As String
            Get
                Return Me.m_szValueDescriptionField
            End Get
            Set(ByVal value As String)
                Me.m_szValueDescriptionField = value
            End Set
        End Property

        Public Property m_szPointsDescription() As String
            Get
                Return Me.m_szPointsDescriptionField
            End Get
            Set(ByVal value As String)
                Me.m_szPointsDescriptionField = value
            End Set
        End Property

        Public Property m_arrRules() As cEmployeeRulesRec()
            Get
                Return Me.m_arrRulesField
            End Get
            Set(ByVal value As cEmployeeRulesRec())
                Me.m_arrRulesField = value
            End Set
        End Property

        'Restrict to specific media (empty = no restrictions)
        Public Property m_arrMediaRestrictions() As cMediaRestrictionRec()
            Get
                Return Me.m_arrMediaRestrictionsField
            End Get
            Set(ByVal value As cMediaRestrictionRec())
                Me.m_arrMediaRestrictionsField = value
            End Set
        End Property

        Public Property m_arrAdjustmentRules() As cEmployeeAdjustmentRulesRec()
            Get
                Return Me.m_arrAdjustmentRulesField
            End Get
            Set(ByVal value As cEmployeeAdjustmentRulesRec())
                Me.m_arrAdjustmentRulesField = value
            End Set
        End Property

        Public Property m_arrPointsText() As cTextItem()
            Get
                Return Me.m_arrPointsTextField
            End Get
            Set(ByVal value As cTextItem())
                Me.m_arrPointsTextField = value
            End Set
        End Property

        Public Property m_arrCashText() As cTextItem()
            Get
                Return Me.m_arrCashTextField
            End Get
            Set(ByVal value As cTextItem())
                Me.m_arrCashTextField = value
            End Set
        End Property
    End Class
End Namespace
