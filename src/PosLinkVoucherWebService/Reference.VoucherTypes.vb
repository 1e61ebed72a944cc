' Declares plain data classes that XmlSerializer maps to and from XML in the namespace named by
' each XmlTypeAttribute. The result classes carry an error flag and text next to their payload,
' and the record classes nest inside them. The poll result holds receipt voucher records, and each
' record holds time windows, a reference record, location strings and print lines. The multi-issue
' result holds an array of the second issue result, and the list result holds code records. Each
' class keeps one private field per public property, and the accessors only read or store it, with
' no checks, copies or computed values. No state is shared between instances and no call order is
' needed: the serializer builds an instance through the implicit parameterless constructor, fills
' it through the setters, and callers then read the getters.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkVoucherWebService
    
    ''' <summary>
    ''' Result holder made of a failure flag and its description text. XmlTypeAttribute places the
    ''' type in the given XML namespace, so changing that string stops XmlSerializer from matching
    ''' elements in the old namespace. SerializableAttribute also permits runtime serialization of
    ''' the private fields. No constructor is declared, so the implicit public parameterless one
    ''' exists. XmlSerializer needs that constructor, and adding only a constructor with parameters
    ''' would remove it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cSetUpdateDateResult
        Inherits Object
        
        ''' <summary>
        ''' Backing store for m_bError. As a Boolean it defaults to False, so an instance read from
        ''' XML that lacks the element reports no error.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Stays Nothing until set, and XmlSerializer writes no element for a Nothing string, so
        ''' the element can be absent. Nothing ties this text to m_bError: text may be present while
        ''' the flag is False, so callers should decide on the flag.
        ''' </summary>
        Private m_szErrorDescField As String
        
        ''' <summary>
        ''' XmlSerializer uses the public property name, not the field name, as the XML element
        ''' name. Renaming this or any other property in these classes changes the element it reads
        ''' and writes.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named m_szErrorDesc here, while the other results use m_szError or m_szErrorMessage.
        ''' Each class therefore produces a differently named error element, and code that reads
        ''' several result types must map each name separately.
        ''' </summary>
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                ' Accepts Nothing or any text unchanged. No setter in these classes validates,
                ' trims, copies or raises a change notification.
                Me.m_szErrorDescField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One survey question: its text, a question type and a display format as enums, an Integer of
    ''' type data, a list of option strings and an Integer of flags. The class only stores these
    ''' values. Nothing here checks that the options fit the question type or that the flags are in
    ''' range.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cSurveyQuestion
        Inherits Object
        
        ''' <summary>
        ''' Question text. It is Nothing when absent from the XML, so display code must allow for a
        ''' missing value.
        ''' </summary>
        Private m_szQuestionField As String
        
        ''' <summary>
        ''' Enum-typed, so XmlSerializer writes the member name rather than the number.
        ''' Deserialization throws if the XML carries a name the enum does not define.
        ''' </summary>
        Private m_eQTypeField As eSurveyQType
        
        ''' <summary>
        ''' Despite the e prefix this is a plain Integer written as xs:int, so any 32-bit value is
        ''' accepted. Its link to m_eQType is not checked here.
        ''' </summary>
        Private m_eQTypeDataField As Integer
        
        ''' <summary>
        ''' Second enum on the question, stored independently of m_eQType. Any pair of the two
        ''' values can be set together.
        ''' </summary>
        Private m_eDisplayFormatField As eSurveyDisplayType
        
        ''' <summary>
        ''' Array of option strings. If it is Nothing, XmlSerializer writes no element. If it is
        ''' zero-length, it writes an empty one. Reading those back gives Nothing and an empty array
        ''' respectively, so callers must handle both before indexing.
        ''' </summary>
        Private m_arrOptionsField() As String
        
        ''' <summary>
        ''' Flags carried as xs:int. No bit meanings are defined in this class, and any value is
        ''' stored as given.
        ''' </summary>
        Private m_iFlagsField As Integer
        
        Public Property m_szQuestion() As String
            Get
                Return Me.m_szQuestionField
            End Get
            Set
                Me.m_szQuestionField = value
            End Set
        End Property
        
        Public Property m_eQType() As eSurveyQType
            Get
                Return Me.m_eQTypeField
            End Get
            Set
                Me.m_eQTypeField = value
            End Set
        End Property
        
        Public Property m_eQTypeData() As Integer
            Get
                Return Me.m_eQTypeDataField
            End Get
            Set
                Me.m_eQTypeDataField = value
            End Set
        End Property
        
        Public Property m_eDisplayFormat() As eSurveyDisplayType
            Get
                Return Me.m_eDisplayFormatField
            End Get
            Set
                Me.m_eDisplayFormatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array reference and the setter keeps the one it is given,
        ''' without copying. Changes a caller makes to the returned array's elements are therefore
        ''' seen by this object and by anyone else holding the array.
        ''' </summary>
        Public Property m_arrOptions() As String()
            Get
                Return Me.m_arrOptionsField
            End Get
            Set
                Me.m_arrOptionsField = value
            End Set
        End Property
        
        Public Property m_iFlags() As Integer
            Get
                Return Me.m_iFlagsField
            End Get
            Set
                Me.m_iFlagsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Survey lookup result made of an error flag and text, a description and the question array.
    ''' When m_bError is True the other members may still hold values, because nothing here clears
    ''' them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cGetSurveysResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Error text element named m_szError. It is separate from m_bError and defaults to
        ''' Nothing.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Description string, passed through unchanged and Nothing when absent.
        ''' </summary>
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Holds cSurveyQuestion items in the order the XML lists them, so question element i
        ''' becomes index i, starting at zero. For example, three question elements give an array of
        ''' length 3 with indexes 0 to 2.
        ''' </summary>
        Private m_arrQuestionsField() As cSurveyQuestion
        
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
        
        Public Property m_szDescription() As String
            Get
                Return Me.m_szDescriptionField
            End Get
            Set
                Me.m_szDescriptionField = value
            End Set
        End Property
        
        Public Property m_arrQuestions() As cSurveyQuestion()
            Get
                Return Me.m_arrQuestionsField
            End Get
            Set
                Me.m_arrQuestionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One receipt text line for an issued voucher with its print attributes: double height, double
    ''' width, bold, underline and a justification number. Every Boolean defaults to False and the
    ''' justification defaults to 0 when the XML omits them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cVoucherDetRec
        Inherits Object
        
        ''' <summary>
        ''' Text to print. It is Nothing when absent, so printing code must allow for it.
        ''' </summary>
        Private m_szReceiptTextField As String
        
        ''' <summary>
        ''' Height and width doubling are separate flags, so all four combinations can be stored.
        ''' For example, True and False means double height only.
        ''' </summary>
        Private m_bDoubleHeightField As Boolean
        
        Private m_bDoubleWidthField As Boolean
        
        Private m_bBoldField As Boolean
        
        Private m_bUnderLineField As Boolean
        
        ''' <summary>
        ''' Justification is a bare Integer. This class defines no values for it, and any number is
        ''' accepted.
        ''' </summary>
        Private m_iJustificationField As Integer
        
        Public Property m_szReceiptText() As String
            Get
                Return Me.m_szReceiptTextField
            End Get
            Set
                Me.m_szReceiptTextField = value
            End Set
        End Property
        
        Public Property m_bDoubleHeight() As Boolean
            Get
                Return Me.m_bDoubleHeightField
            End Get
            Set
                Me.m_bDoubleHeightField = value
            End Set
        End Property
        
        Public Property m_bDoubleWidth() As Boolean
            Get
                Return Me.m_bDoubleWidthField
            End Get
            Set
                Me.m_bDoubleWidthField = value
            End Set
        End Property
        
        Public Property m_bBold() As Boolean
            Get
                Return Me.m_bBoldField
            End Get
            Set
                Me.m_bBoldField = value
            End Set
        End Property
        
        Public Property m_bUnderLine() As Boolean
            Get
                Return Me.m_bUnderLineField
            End Get
            Set
                Me.m_bUnderLineField = value
            End Set
        End Property
        
        Public Property m_iJustification() As Integer
            Get
                Return Me.m_iJustificationField
            End Get
            Set
                Me.m_iJustificationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of issuing one voucher. It carries an error flag and text, the voucher code, and the
    ''' expiry as separate day, month and year integers. It also holds an offset type and amount, a
    ''' Decimal value, issue, method and expiry-type enums, a transaction count and the detail lines
    ''' to print.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cOnIssueVoucherResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Voucher code string, kept exactly as received. It is Nothing when absent.
        ''' </summary>
        Private m_szVoucherCodeField As String
        
        ''' <summary>
        ''' Expiry is split into three Integers with no range checks, and the parts are not
        ''' validated together. A caller building a Date from them must handle impossible
        ''' combinations: day 31 with month 2 makes the DateTime constructor throw
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        ''' <summary>
        ''' This class does not link m_eOffsetType to m_lOffset or m_dVal. All three are stored
        ''' independently.
        ''' </summary>
        Private m_eOffsetTypeField As eVoucherOffsetType
        
        ''' <summary>
        ''' Long, so it is serialized as 64-bit xs:long.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Decimal, written as xs:decimal, keeps base-10 amounts exact. For example, 0.10 stays
        ''' 0.10 instead of becoming the nearest binary fraction a Double would hold.
        ''' </summary>
        Private m_dValField As Decimal
        
        ''' <summary>
        ''' Boolean that defaults to False when the element is missing.
        ''' </summary>
        Private m_bGeneratedField As Boolean
        
        ''' <summary>
        ''' The issue type, method and expire type are enums serialized by member name. An unknown
        ''' name in the XML makes deserialization throw.
        ''' </summary>
        Private m_eIssueTypeField As eVoucherIssueType
        
        Private m_eVoucherMethodField As eVoucherMethod
        
        Private m_eVoucherExpireTypeField As eVoucherExpireType
        
        ''' <summary>
        ''' Long count that travels as xs:long. cOnIssueVoucherResult2 has the same member, while
        ''' cReceiptVoucherRec holds its issue count as an Integer.
        ''' </summary>
        Private m_lIssueOnTransCountField As Long
        
        ''' <summary>
        ''' Detail lines to print. This array exists only in this class and not in
        ''' cOnIssueVoucherResult2, so converting one to the other drops the lines.
        ''' </summary>
        Private m_arrDetailsField() As cVoucherDetRec
        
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
        
        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
            End Set
        End Property
        
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        Public Property m_eOffsetType() As eVoucherOffsetType
            Get
                Return Me.m_eOffsetTypeField
            End Get
            Set
                Me.m_eOffsetTypeField = value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dVal() As Decimal
            Get
                Return Me.m_dValField
            End Get
            Set
                Me.m_dValField = value
            End Set
        End Property
        
        Public Property m_bGenerated() As Boolean
            Get
                Return Me.m_bGeneratedField
            End Get
            Set
                Me.m_bGeneratedField = value
            End Set
        End Property
        
        Public Property m_eIssueType() As eVoucherIssueType
            Get
                Return Me.m_eIssueTypeField
            End Get
            Set
                Me.m_eIssueTypeField = value
            End Set
        End Property
        
        Public Property m_eVoucherMethod() As eVoucherMethod
            Get
                Return Me.m_eVoucherMethodField
            End Get
            Set
                Me.m_eVoucherMethodField = value
            End Set
        End Property
        
        Public Property m_eVoucherExpireType() As eVoucherExpireType
            Get
                Return Me.m_eVoucherExpireTypeField
            End Get
            Set
                Me.m_eVoucherExpireTypeField = value
            End Set
        End Property
        
        Public Property m_lIssueOnTransCount() As Long
            Get
                Return Me.m_lIssueOnTransCountField
            End Get
            Set
                Me.m_lIssueOnTransCountField = value
            End Set
        End Property
        
        Public Property m_arrDetails() As cVoucherDetRec()
            Get
                Return Me.m_arrDetailsField
            End Get
            Set
                Me.m_arrDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One numbered print line of a receipt voucher. Compared with cVoucherDetRec it adds a line
    ''' number and a red flag, and its attribute names differ: m_szText instead of m_szReceiptText,
    ''' and m_bDblHeight instead of m_bDoubleHeight. Code copying between the two types must map
    ''' each member by hand.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cReceiptVoucherLine
        Inherits Object
        
        ''' <summary>
        ''' The line number is an Integer despite the l prefix, so it is limited to 32-bit values.
        ''' The lines are not sorted by it here.
        ''' </summary>
        Private m_lLineNumField As Integer
        
        Private m_bDblHeightField As Boolean
        
        Private m_bDblWidthField As Boolean
        
        Private m_szTextField As String
        
        ''' <summary>
        ''' Integer despite the e prefix. No enum restricts its value.
        ''' </summary>
        Private m_eJustificationField As Integer
        
        Private m_bBoldField As Boolean
        
        Private m_bUnderLineField As Boolean
        
        ''' <summary>
        ''' Red print flag, defaulting to False.
        ''' </summary>
        Private m_bRedField As Boolean
        
        Public Property m_lLineNum() As Integer
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_bDblHeight() As Boolean
            Get
                Return Me.m_bDblHeightField
            End Get
            Set
                Me.m_bDblHeightField = value
            End Set
        End Property
        
        Public Property m_bDblWidth() As Boolean
            Get
                Return Me.m_bDblWidthField
            End Get
            Set
                Me.m_bDblWidthField = value
            End Set
        End Property
        
        Public Property m_szText() As String
            Get
                Return Me.m_szTextField
            End Get
            Set
                Me.m_szTextField = value
            End Set
        End Property
        
        Public Property m_eJustification() As Integer
            Get
                Return Me.m_eJustificationField
            End Get
            Set
                Me.m_eJustificationField = value
            End Set
        End Property
        
        Public Property m_bBold() As Boolean
            Get
                Return Me.m_bBoldField
            End Get
            Set
                Me.m_bBoldField = value
            End Set
        End Property
        
        Public Property m_bUnderLine() As Boolean
            Get
                Return Me.m_bUnderLineField
            End Get
            Set
                Me.m_bUnderLineField = value
            End Set
        End Property
        
        Public Property m_bRed() As Boolean
            Get
                Return Me.m_bRedField
            End Get
            Set
                Me.m_bRedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reference record keyed by a location string and a till number, plus three Integers: a
    ''' reference number, a voucher number and a next number. The class does no incrementing, so
    ''' m_iNextNo holds only what is assigned or read from XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cVRefRec
        Inherits Object
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Till number stored as a 32-bit Integer. Zero and negative values are accepted.
        ''' </summary>
        Private m_iTillField As Integer
        
        Private m_iVRefField As Integer
        
        Private m_iVoucherNoField As Integer
        
        ''' <summary>
        ''' Not derived from m_iVoucherNo. For example, a voucher number of 7 with a next number of
        ''' 3 is stored unchanged.
        ''' </summary>
        Private m_iNextNoField As Integer
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        Public Property m_iTill() As Integer
            Get
                Return Me.m_iTillField
            End Get
            Set
                Me.m_iTillField = value
            End Set
        End Property
        
        Public Property m_iVRef() As Integer
            Get
                Return Me.m_iVRefField
            End Get
            Set
                Me.m_iVRefField = value
            End Set
        End Property
        
        Public Property m_iVoucherNo() As Integer
            Get
                Return Me.m_iVoucherNoField
            End Get
            Set
                Me.m_iVoucherNoField = value
            End Set
        End Property
        
        Public Property m_iNextNo() As Integer
            Get
                Return Me.m_iNextNoField
            End Get
            Set
                Me.m_iNextNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A weekly time window: one Boolean per weekday from Monday to Sunday, an enabled flag, and
    ''' start and end times kept as strings. Nothing here parses the times or checks that the start
    ''' precedes the end. A window with every day False is stored like any other.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cTimesRec
        Inherits Object
        
        ''' <summary>
        ''' Each day flag defaults to False, so a window read from XML with no day elements applies
        ''' to no day.
        ''' </summary>
        Private m_bMonField As Boolean
        
        Private m_bTuesField As Boolean
        
        Private m_bWedField As Boolean
        
        Private m_bThrField As Boolean
        
        Private m_bFriField As Boolean
        
        Private m_bSatField As Boolean
        
        Private m_bSunField As Boolean
        
        ''' <summary>
        ''' Stored separately from the day flags, so a record can have days set while m_bEnabled is
        ''' False. The class stores both without reconciling them.
        ''' </summary>
        Private m_bEnabledField As Boolean
        
        ''' <summary>
        ''' Time kept as a string rather than a Date, so XmlSerializer copies the text unchanged and
        ''' any format passes through. A caller comparing times must parse both strings first.
        ''' </summary>
        Private m_szStartTimeField As String
        
        Private m_szEndTimeField As String
        
        Public Property m_bMon() As Boolean
            Get
                Return Me.m_bMonField
            End Get
            Set
                Me.m_bMonField = value
            End Set
        End Property
        
        Public Property m_bTues() As Boolean
            Get
                Return Me.m_bTuesField
            End Get
            Set
                Me.m_bTuesField = value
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
        
        Public Property m_bEnabled() As Boolean
            Get
                Return Me.m_bEnabledField
            End Get
            Set
                Me.m_bEnabledField = value
            End Set
        End Property
        
        Public Property m_szStartTime() As String
            Get
                Return Me.m_szStartTimeField
            End Get
            Set
                Me.m_szStartTimeField = value
            End Set
        End Property
        
        Public Property m_szEndTime() As String
            Get
                Return Me.m_szEndTimeField
            End Get
            Set
                Me.m_szEndTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Full definition of one receipt voucher as polled. It holds numbering, a description, method
    ''' and type codes, an offset amount and value, the expiry, and usage limits. It also holds
    ''' price-level rules, issue conditions by transaction count, basket and spend, issue window
    ''' dates, a per-location cap, a redemption scheme and a barcode type. Finally it holds issue
    ''' and redemption time windows, location rules, a reference record and print lines. Most codes
    ''' are plain Integers rather than enums, so any number is accepted.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cReceiptVoucherRec
        Inherits Object
        
        ''' <summary>
        ''' Voucher number as a 32-bit Integer. The issue and use results carry it as a Long.
        ''' </summary>
        Private m_iVoucherNoField As Integer
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' Integer here, while cOnIssueVoucherResult uses the eVoucherMethod enum for the
        ''' same-named member. Converting this value to the enum is an unchecked cast: with Option
        ''' Strict Off it can even be implicit, and in either case a number with no matching member
        ''' is kept as is.
        ''' </summary>
        Private m_iVoucherMethodField As Integer
        
        ''' <summary>
        ''' Code string, Nothing when absent from the XML.
        ''' </summary>
        Private m_szVoucherCodeField As String
        
        Private m_iVoucherTypeField As Integer
        
        ''' <summary>
        ''' The Long offset and the Double offset value are stored side by side. Nothing here
        ''' decides which one applies.
        ''' </summary>
        Private m_lOffsetField As Long
        
        ''' <summary>
        ''' Double, unlike the Decimal m_dVal in the issue and use results. An amount such as 0.1 is
        ''' held as the nearest binary value, so converting it to Decimal can show rounding.
        ''' </summary>
        Private m_dOffsetValueField As Double
        
        ''' <summary>
        ''' Date written as xs:dateTime. When the element is absent it stays at Date.MinValue, which
        ''' a caller can test for.
        ''' </summary>
        Private m_dtExpireDateField As Date
        
        Private m_bInUseField As Boolean
        
        ''' <summary>
        ''' Integer with no range check. m_iTimesAllowedRule is stored separately, and nothing here
        ''' combines the two.
        ''' </summary>
        Private m_iTimesAllowedField As Integer
        
        ''' <summary>
        ''' The two price-level Integers are independent, and neither is checked against the other.
        ''' </summary>
        Private m_iPriceLevelField As Integer
        
        Private m_iAllowedOnPriceLevelField As Integer
        
        ''' <summary>
        ''' Integer here but Long in the issue results. Moving a value from there to here narrows
        ''' from 64 to 32 bits.
        ''' </summary>
        Private m_iIssueOnTransactionCountField As Integer
        
        ''' <summary>
        ''' Expiry type code and day count as plain Integers. This class does not compute
        ''' m_dtExpireDate from them.
        ''' </summary>
        Private m_iExpireTypeField As Integer
        
        Private m_iExpireDaysField As Integer
        
        ''' <summary>
        ''' Basket issue rule and quantity per basket are unchecked Integers, and zero is accepted
        ''' for both.
        ''' </summary>
        Private m_iIssueOnBasketField As Integer
        
        Private m_iIssueQtyPerBasketUsedField As Integer
        
        ''' <summary>
        ''' Typed Integer, so only whole numbers travel here as xs:int. Changing the type changes
        ''' the XML both sides must agree on.
        ''' </summary>
        Private m_dIssueMinSpendField As Integer
        
        Private m_dIssueMaxSpendField As Integer
        
        ''' <summary>
        ''' Issue window start and end as Dates. Nothing checks that the start precedes the end, and
        ''' each defaults to Date.MinValue when absent.
        ''' </summary>
        Private m_dtIssueActiveFromField As Date
        
        Private m_dtIssueActiveToField As Date
        
        ''' <summary>
        ''' Long per-location cap. Zero and negative values are stored as given.
        ''' </summary>
        Private m_lMaxVouchersPerLocationField As Long
        
        Private m_iTimesAllowedRuleField As Integer
        
        ''' <summary>
        ''' Issue type, redemption scheme, qualifying points and barcode type are all bare Integers.
        ''' None of them is tied to an enum in this class.
        ''' </summary>
        Private m_iIssueTypeField As Integer
        
        Private m_iRedemptionSchemeField As Integer
        
        Private m_iRedemptionQualifyPointsField As Integer
        
        Private m_iBarcodeTypeField As Integer
        
        ''' <summary>
        ''' Issue and redemption windows are two separate arrays of cTimesRec. Either may be Nothing
        ''' after deserialization when its element is absent, or empty when the element is present
        ''' with no items.
        ''' </summary>
        Private m_arrIssueTimesField() As cTimesRec
        
        Private m_arrRedeemTimesField() As cTimesRec
        
        ''' <summary>
        ''' Stored alongside m_arrAllowedLocations. Nothing here clears the list when the flag is
        ''' True, so both can carry values at once.
        ''' </summary>
        Private m_bWantAllLocationsField As Boolean
        
        ''' <summary>
        ''' Single nested reference record, Nothing when absent. Reading m_objVRef.m_iVRef therefore
        ''' needs a Nothing check first.
        ''' </summary>
        Private m_objVRefField As cVRefRec
        
        ''' <summary>
        ''' Location strings in XML order. Duplicates are kept as given.
        ''' </summary>
        Private m_arrAllowedLocationsField() As String
        
        ''' <summary>
        ''' Print lines in XML order. Each cReceiptVoucherLine also carries its own m_lLineNum, and
        ''' nothing here keeps that number equal to the array index.
        ''' </summary>
        Private m_arrLinesField() As cReceiptVoucherLine
        
        Public Property m_iVoucherNo() As Integer
            Get
                Return Me.m_iVoucherNoField
            End Get
            Set
                Me.m_iVoucherNoField = value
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
        
        Public Property m_iVoucherMethod() As Integer
            Get
                Return Me.m_iVoucherMethodField
            End Get
            Set
                Me.m_iVoucherMethodField = value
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
        
        Public Property m_iVoucherType() As Integer
            Get
                Return Me.m_iVoucherTypeField
            End Get
            Set
                Me.m_iVoucherTypeField = value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dOffsetValue() As Double
            Get
                Return Me.m_dOffsetValueField
            End Get
            Set
                Me.m_dOffsetValueField = value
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
        
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set
                Me.m_bInUseField = value
            End Set
        End Property
        
        Public Property m_iTimesAllowed() As Integer
            Get
                Return Me.m_iTimesAllowedField
            End Get
            Set
                Me.m_iTimesAllowedField = value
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
        
        Public Property m_iAllowedOnPriceLevel() As Integer
            Get
                Return Me.m_iAllowedOnPriceLevelField
            End Get
            Set
                Me.m_iAllowedOnPriceLevelField = value
            End Set
        End Property
        
        Public Property m_iIssueOnTransactionCount() As Integer
            Get
                Return Me.m_iIssueOnTransactionCountField
            End Get
            Set
                Me.m_iIssueOnTransactionCountField = value
            End Set
        End Property
        
        Public Property m_iExpireType() As Integer
            Get
                Return Me.m_iExpireTypeField
            End Get
            Set
                Me.m_iExpireTypeField = value
            End Set
        End Property
        
        Public Property m_iExpireDays() As Integer
            Get
                Return Me.m_iExpireDaysField
            End Get
            Set
                Me.m_iExpireDaysField = value
            End Set
        End Property
        
        Public Property m_iIssueOnBasket() As Integer
            Get
                Return Me.m_iIssueOnBasketField
            End Get
            Set
                Me.m_iIssueOnBasketField = value
            End Set
        End Property
        
        Public Property m_iIssueQtyPerBasketUsed() As Integer
            Get
                Return Me.m_iIssueQtyPerBasketUsedField
            End Get
            Set
                Me.m_iIssueQtyPerBasketUsedField = value
            End Set
        End Property
        
        Public Property m_dIssueMinSpend() As Integer
            Get
                Return Me.m_dIssueMinSpendField
            End Get
            Set
                Me.m_dIssueMinSpendField = value
            End Set
        End Property
        
        Public Property m_dIssueMaxSpend() As Integer
            Get
                Return Me.m_dIssueMaxSpendField
            End Get
            Set
                Me.m_dIssueMaxSpendField = value
            End Set
        End Property
        
        Public Property m_dtIssueActiveFrom() As Date
            Get
                Return Me.m_dtIssueActiveFromField
            End Get
            Set
                Me.m_dtIssueActiveFromField = value
            End Set
        End Property
        
        Public Property m_dtIssueActiveTo() As Date
            Get
                Return Me.m_dtIssueActiveToField
            End Get
            Set
                Me.m_dtIssueActiveToField = value
            End Set
        End Property
        
        Public Property m_lMaxVouchersPerLocation() As Long
            Get
                Return Me.m_lMaxVouchersPerLocationField
            End Get
            Set
                Me.m_lMaxVouchersPerLocationField = value
            End Set
        End Property
        
        Public Property m_iTimesAllowedRule() As Integer
            Get
                Return Me.m_iTimesAllowedRuleField
            End Get
            Set
                Me.m_iTimesAllowedRuleField = value
            End Set
        End Property
        
        Public Property m_iIssueType() As Integer
            Get
                Return Me.m_iIssueTypeField
            End Get
            Set
                Me.m_iIssueTypeField = value
            End Set
        End Property
        
        Public Property m_iRedemptionScheme() As Integer
            Get
                Return Me.m_iRedemptionSchemeField
            End Get
            Set
                Me.m_iRedemptionSchemeField = value
            End Set
        End Property
        
        Public Property m_iRedemptionQualifyPoints() As Integer
            Get
                Return Me.m_iRedemptionQualifyPointsField
            End Get
            Set
                Me.m_iRedemptionQualifyPointsField = value
            End Set
        End Property
        
        Public Property m_iBarcodeType() As Integer
            Get
                Return Me.m_iBarcodeTypeField
            End Get
            Set
                Me.m_iBarcodeTypeField = value
            End Set
        End Property
        
        Public Property m_arrIssueTimes() As cTimesRec()
            Get
                Return Me.m_arrIssueTimesField
            End Get
            Set
                Me.m_arrIssueTimesField = value
            End Set
        End Property
        
        Public Property m_arrRedeemTimes() As cTimesRec()
            Get
                Return Me.m_arrRedeemTimesField
            End Get
            Set
                Me.m_arrRedeemTimesField = value
            End Set
        End Property
        
        Public Property m_bWantAllLocations() As Boolean
            Get
                Return Me.m_bWantAllLocationsField
            End Get
            Set
                Me.m_bWantAllLocationsField = value
            End Set
        End Property
        
        Public Property m_objVRef() As cVRefRec
            Get
                Return Me.m_objVRefField
            End Get
            Set
                Me.m_objVRefField = value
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
        
        Public Property m_arrLines() As cReceiptVoucherLine()
            Get
                Return Me.m_arrLinesField
            End Get
            Set
                Me.m_arrLinesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Poll result holding an error flag and message, an array of receipt voucher records, a flag
    ''' for whether all records were returned, a count, the search time and an update key string.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cPollReceiptVouchersResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Error text element named m_szErrorMessage, unlike the m_szError used by most other
        ''' results.
        ''' </summary>
        Private m_szErrorMessageField As String
        
        ''' <summary>
        ''' May be Nothing or empty when no records come back. Each element is a full
        ''' cReceiptVoucherRec with its own nested arrays.
        ''' </summary>
        Private m_arrRecsField() As cReceiptVoucherRec
        
        ''' <summary>
        ''' Boolean that defaults to False when missing, so an omitted element reads as not all
        ''' records.
        ''' </summary>
        Private m_bAllRecordsField As Boolean
        
        ''' <summary>
        ''' Stored independently of m_arrRecs, and nothing here keeps it equal to the array length.
        ''' For example, a count of 5 with a 3-item array is accepted as is, so iteration should use
        ''' the array's Length.
        ''' </summary>
        Private m_iCountField As Integer
        
        ''' <summary>
        ''' Date that defaults to Date.MinValue when absent. It is passed through unchanged.
        ''' </summary>
        Private m_dtSearchTimeField As Date
        
        ''' <summary>
        ''' String kept exactly as received. This class neither builds nor parses it.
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
        
        Public Property m_arrRecs() As cReceiptVoucherRec()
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
    ''' Single issued voucher used inside cOnIssueMultiVoucherResult. It matches
    ''' cOnIssueVoucherResult except that it adds a Long voucher number and has no detail line
    ''' array. Properties are written in declaration order, so m_lVoucherNo is the first element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cOnIssueVoucherResult2
        Inherits Object
        
        ''' <summary>
        ''' Long voucher number, whereas cReceiptVoucherRec and cVRefRec hold voucher numbers as
        ''' Integer. Assigning this value to them compiles without a cast under Option Strict Off. A
        ''' value beyond Integer range, such as 3000000000, then throws OverflowException at run
        ''' time.
        ''' </summary>
        Private m_lVoucherNoField As Long
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_szVoucherCodeField As String
        
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        Private m_eOffsetTypeField As eVoucherOffsetType
        
        Private m_lOffsetField As Long
        
        Private m_dValField As Decimal
        
        Private m_bGeneratedField As Boolean
        
        Private m_eIssueTypeField As eVoucherIssueType
        
        Private m_eVoucherMethodField As eVoucherMethod
        
        Private m_eVoucherExpireTypeField As eVoucherExpireType
        
        Private m_lIssueOnTransCountField As Long
        
        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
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
        
        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
            End Set
        End Property
        
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        Public Property m_eOffsetType() As eVoucherOffsetType
            Get
                Return Me.m_eOffsetTypeField
            End Get
            Set
                Me.m_eOffsetTypeField = value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dVal() As Decimal
            Get
                Return Me.m_dValField
            End Get
            Set
                Me.m_dValField = value
            End Set
        End Property
        
        Public Property m_bGenerated() As Boolean
            Get
                Return Me.m_bGeneratedField
            End Get
            Set
                Me.m_bGeneratedField = value
            End Set
        End Property
        
        Public Property m_eIssueType() As eVoucherIssueType
            Get
                Return Me.m_eIssueTypeField
            End Get
            Set
                Me.m_eIssueTypeField = value
            End Set
        End Property
        
        Public Property m_eVoucherMethod() As eVoucherMethod
            Get
                Return Me.m_eVoucherMethodField
            End Get
            Set
                Me.m_eVoucherMethodField = value
            End Set
        End Property
        
        Public Property m_eVoucherExpireType() As eVoucherExpireType
            Get
                Return Me.m_eVoucherExpireTypeField
            End Get
            Set
                Me.m_eVoucherExpireTypeField = value
            End Set
        End Property
        
        Public Property m_lIssueOnTransCount() As Long
            Get
                Return Me.m_lIssueOnTransCountField
            End Get
            Set
                Me.m_lIssueOnTransCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of issuing several vouchers in one call. It has one error flag and text for the whole
    ''' result plus an array of cOnIssueVoucherResult2, and each element has its own error flag and
    ''' text, so a caller must check both levels.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cOnIssueMultiVoucherResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing or empty when no vouchers are returned. The getter hands back the stored array,
        ''' not a copy.
        ''' </summary>
        Private m_arrIssuedVouchersField() As cOnIssueVoucherResult2
        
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
        
        Public Property m_arrIssuedVouchers() As cOnIssueVoucherResult2()
            Get
                Return Me.m_arrIssuedVouchersField
            End Get
            Set
                Me.m_arrIssuedVouchersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of using a voucher. It holds an error flag and text, a reference string, and the
    ''' expiry split into day, month and year. It also holds a remaining count, an offset type and
    ''' amount, a Decimal value, a used count, the voucher number, an allowed redemption count and
    ''' an allowed-type enum.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cOnUseVoucherResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Reference string, Nothing when absent. No format is checked here.
        ''' </summary>
        Private m_szRefField As String
        
        Private m_iExpireDayField As Integer
        
        Private m_iExpireMonthField As Integer
        
        Private m_iExpireYearField As Integer
        
        ''' <summary>
        ''' The remaining, used and allowed counts are three independent Longs. Nothing here makes
        ''' remaining plus used equal allowed: values 2, 1 and 5 are accepted together.
        ''' </summary>
        Private m_lRemainField As Long
        
        Private m_eOffsetTypeField As eVoucherOffsetType
        
        Private m_lOffsetField As Long
        
        Private m_dValField As Decimal
        
        Private m_lUsedCountField As Long
        
        ''' <summary>
        ''' Long voucher number, matching cOnIssueVoucherResult2 and cVoucherCodeRec.
        ''' </summary>
        Private m_lVoucherNoField As Long
        
        Private m_lRedemptionTimesAllowedField As Long
        
        ''' <summary>
        ''' Enum serialized by member name. An unknown name in the XML makes deserialization throw.
        ''' </summary>
        Private m_eAllowedTypeField As eVoucherRedemptionAllowedType
        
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
        
        Public Property m_szRef() As String
            Get
                Return Me.m_szRefField
            End Get
            Set
                Me.m_szRefField = value
            End Set
        End Property
        
        Public Property m_iExpireDay() As Integer
            Get
                Return Me.m_iExpireDayField
            End Get
            Set
                Me.m_iExpireDayField = value
            End Set
        End Property
        
        Public Property m_iExpireMonth() As Integer
            Get
                Return Me.m_iExpireMonthField
            End Get
            Set
                Me.m_iExpireMonthField = value
            End Set
        End Property
        
        Public Property m_iExpireYear() As Integer
            Get
                Return Me.m_iExpireYearField
            End Get
            Set
                Me.m_iExpireYearField = value
            End Set
        End Property
        
        Public Property m_lRemain() As Long
            Get
                Return Me.m_lRemainField
            End Get
            Set
                Me.m_lRemainField = value
            End Set
        End Property
        
        Public Property m_eOffsetType() As eVoucherOffsetType
            Get
                Return Me.m_eOffsetTypeField
            End Get
            Set
                Me.m_eOffsetTypeField = value
            End Set
        End Property
        
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dVal() As Decimal
            Get
                Return Me.m_dValField
            End Get
            Set
                Me.m_dValField = value
            End Set
        End Property
        
        Public Property m_lUsedCount() As Long
            Get
                Return Me.m_lUsedCountField
            End Get
            Set
                Me.m_lUsedCountField = value
            End Set
        End Property
        
        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
            End Set
        End Property
        
        Public Property m_lRedemptionTimesAllowed() As Long
            Get
                Return Me.m_lRedemptionTimesAllowedField
            End Get
            Set
                Me.m_lRedemptionTimesAllowedField = value
            End Set
        End Property
        
        Public Property m_eAllowedType() As eVoucherRedemptionAllowedType
            Get
                Return Me.m_eAllowedTypeField
            End Get
            Set
                Me.m_eAllowedTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One voucher code entry: the code, Long voucher and customer numbers, the issue date split
    ''' into day, month and year Integers, and the issuing location string.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cVoucherCodeRec
        Inherits Object
        
        Private m_szVoucherCodeField As String
        
        Private m_lVoucherNoField As Long
        
        ''' <summary>
        ''' Customer number as a Long. Zero is stored like any other value.
        ''' </summary>
        Private m_lCustomerNoField As Long
        
        ''' <summary>
        ''' The issue date parts are unchecked integers, so day 0 still deserializes. Building a
        ''' Date from them is left to the caller, where out-of-range parts throw.
        ''' </summary>
        Private m_iIssueDayField As Integer
        
        Private m_iIssueMonthField As Integer
        
        Private m_iIssueYearField As Integer
        
        ''' <summary>
        ''' Location string kept as received, Nothing when absent.
        ''' </summary>
        Private m_szIssueLocationField As String
        
        Public Property m_szVoucherCode() As String
            Get
                Return Me.m_szVoucherCodeField
            End Get
            Set
                Me.m_szVoucherCodeField = value
            End Set
        End Property
        
        Public Property m_lVoucherNo() As Long
            Get
                Return Me.m_lVoucherNoField
            End Get
            Set
                Me.m_lVoucherNoField = value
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
        
        Public Property m_iIssueDay() As Integer
            Get
                Return Me.m_iIssueDayField
            End Get
            Set
                Me.m_iIssueDayField = value
            End Set
        End Property
        
        Public Property m_iIssueMonth() As Integer
            Get
                Return Me.m_iIssueMonthField
            End Get
            Set
                Me.m_iIssueMonthField = value
            End Set
        End Property
        
        Public Property m_iIssueYear() As Integer
            Get
                Return Me.m_iIssueYearField
            End Get
            Set
                Me.m_iIssueYearField = value
            End Set
        End Property
        
        Public Property m_szIssueLocation() As String
            Get
                Return Me.m_szIssueLocationField
            End Get
            Set
                Me.m_szIssueLocationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List result holding an error flag and text plus an array of cVoucherCodeRec. Each record
    ''' keeps its own issue location, so one result can mix locations.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkvoucherservice.example/")>  _
    Public Class cListVouchersResult
        Inherits Object
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Nothing when the XML has no array element, and zero-length when the element is present
        ''' but empty.
        ''' </summary>
        Private m_arrVouchersField() As cVoucherCodeRec
        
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
        
        Public Property m_arrVouchers() As cVoucherCodeRec()
            Get
                Return Me.m_arrVouchersField
            End Get
            Set
                Me.m_arrVouchersField = value
            End Set
        End Property
    End Class
End Namespace
