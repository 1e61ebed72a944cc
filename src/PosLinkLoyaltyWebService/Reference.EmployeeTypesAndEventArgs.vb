' Holds the XML-serializable message types and completion argument types for a loyalty web service
' client. It covers employee records, employee search, stamps, card-range points and several call
' results. The data classes are plain property bags whose public properties become XML elements in
' SOAP messages, and they nest: a details or search result wraps employee records and arrays of
' other records. The CompletedEventArgs classes wrap the object array returned by an asynchronous
' call together with any exception, a cancelled flag and the caller's user state. Their Result
' getters rethrow a stored failure before casting element 0 to the typed result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    ''' <summary>
    ''' Full employee record, nested inside cGetEmployeeDetailsResult. XmlSerializer maps each
    ''' public property to an element of the same name in the namespace given here. Renaming a
    ''' property or changing that namespace therefore breaks matching with the service's schema,
    ''' even though the code still compiles. Serializable also lets the runtime formatters copy
    ''' instances.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cEmployeeRec
        
        ''' <summary>
        ''' Private backing fields like this one are not serialized themselves; only the public
        ''' properties that wrap them reach the XML.
        ''' </summary>
        Private m_szTitleField As String
        
        Private m_szFirstNameField As String
        
        Private m_szMiddleNameField As String
        
        Private m_szLastNameField As String
        
        ''' <summary>
        ''' A start date travels as three separate integers rather than one date value, and nothing
        ''' here checks that they form a real date. An unset date reads 0, 0, 0 because Integer
        ''' defaults to zero. Code that builds a DateTime from these must test for that first, since
        ''' the DateTime constructor throws ArgumentOutOfRangeException for a month or day of 0.
        ''' </summary>
        Private m_iStartDate_DayField As Integer
        
        Private m_iStartDate_MonthField As Integer
        
        Private m_iStartDate_YearField As Integer
        
        ''' <summary>
        ''' The end date uses the same three-integer scheme as the start date, with the same zero
        ''' default when the element is absent from the XML.
        ''' </summary>
        Private m_iEndDate_DayField As Integer
        
        Private m_iEndDate_MonthField As Integer
        
        Private m_iEndDate_YearField As Integer
        
        ''' <summary>
        ''' Kept as a free-form string with no format or length checks in this class.
        ''' </summary>
        Private m_szSocialSecurityField As String
        
        Private m_szEmailField As String
        
        Private m_szPhone1Field As String
        
        ''' <summary>
        ''' Boolean with no nullable form, so a reply that omits this element deserializes as False.
        ''' That is indistinguishable from an explicit False.
        ''' </summary>
        Private m_bInUseField As Boolean
        
        Private m_szPayrollNoField As String
        
        ''' <summary>
        ''' Scheme number is an Integer here, while cSmallEmployeeRec carries its scheme as the Long
        ''' m_lSchemeID. Copying from the small record into this one needs a narrowing conversion
        ''' that overflows above Integer.MaxValue.
        ''' </summary>
        Private m_iSchemeNoField As Integer
        
        Private m_szCardNoField As String
        
        Private m_szEmployeeIDField As String
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Like every property in these data classes, the getter and setter just read and write the
        ''' backing field with no validation or change notification. The property name is the XML
        ''' element name on the wire.
        ''' </summary>
        Public Property m_szTitle() As String
            Get
                Return Me.m_szTitleField
            End Get
            Set
                Me.m_szTitleField = value
            End Set
        End Property
        
        Public Property m_szFirstName() As String
            Get
                Return Me.m_szFirstNameField
            End Get
            Set
                Me.m_szFirstNameField = value
            End Set
        End Property
        
        Public Property m_szMiddleName() As String
            Get
                Return Me.m_szMiddleNameField
            End Get
            Set
                Me.m_szMiddleNameField = value
            End Set
        End Property
        
        Public Property m_szLastName() As String
            Get
                Return Me.m_szLastNameField
            End Get
            Set
                Me.m_szLastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Day part of the start date; see the start date fields for the zero default.
        ''' </summary>
        Public Property m_iStartDate_Day() As Integer
            Get
                Return Me.m_iStartDate_DayField
            End Get
            Set
                Me.m_iStartDate_DayField = value
            End Set
        End Property
        
        Public Property m_iStartDate_Month() As Integer
            Get
                Return Me.m_iStartDate_MonthField
            End Get
            Set
                Me.m_iStartDate_MonthField = value
            End Set
        End Property
        
        Public Property m_iStartDate_Year() As Integer
            Get
                Return Me.m_iStartDate_YearField
            End Get
            Set
                Me.m_iStartDate_YearField = value
            End Set
        End Property
        
        Public Property m_iEndDate_Day() As Integer
            Get
                Return Me.m_iEndDate_DayField
            End Get
            Set
                Me.m_iEndDate_DayField = value
            End Set
        End Property
        
        Public Property m_iEndDate_Month() As Integer
            Get
                Return Me.m_iEndDate_MonthField
            End Get
            Set
                Me.m_iEndDate_MonthField = value
            End Set
        End Property
        
        Public Property m_iEndDate_Year() As Integer
            Get
                Return Me.m_iEndDate_YearField
            End Get
            Set
                Me.m_iEndDate_YearField = value
            End Set
        End Property
        
        Public Property m_szSocialSecurity() As String
            Get
                Return Me.m_szSocialSecurityField
            End Get
            Set
                Me.m_szSocialSecurityField = value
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
        
        Public Property m_szPhone1() As String
            Get
                Return Me.m_szPhone1Field
            End Get
            Set
                Me.m_szPhone1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Direct wrapper over m_bInUseField; an absent element leaves it False.
        ''' </summary>
        Public Property m_bInUse() As Boolean
            Get
                Return Me.m_bInUseField
            End Get
            Set
                Me.m_bInUseField = value
            End Set
        End Property
        
        Public Property m_szPayrollNo() As String
            Get
                Return Me.m_szPayrollNoField
            End Get
            Set
                Me.m_szPayrollNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer width must match the service's schema type, because a larger value in the
        ''' XML fails deserialization.
        ''' </summary>
        Public Property m_iSchemeNo() As Integer
            Get
                Return Me.m_iSchemeNoField
            End Get
            Set
                Me.m_iSchemeNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Card number is carried as a string, so leading zeros survive the round trip.
        ''' </summary>
        Public Property m_szCardNo() As String
            Get
                Return Me.m_szCardNoField
            End Get
            Set
                Me.m_szCardNoField = value
            End Set
        End Property
        
        Public Property m_szEmployeeID() As String
            Get
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single location string, unlike cSmallEmployeeRec, which splits location into a code
        ''' and a description.
        ''' </summary>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply for an employee details lookup. It carries an error flag and message, the full
    ''' employee record, scheme data, spend limits, balances, maximum spends with their enforcement
    ''' flags, an optional photo and daily spend rule records for cash and points.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cGetEmployeeDetailsResult
        
        ''' <summary>
        ''' Check this flag before reading the other members. When it is True, the nested objects
        ''' may be absent and therefore Nothing.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Error text paired with m_bErrorField; a String left unset stays Nothing rather than
        ''' empty.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' A single Boolean sent by the service; an absent element gives False.
        ''' </summary>
        Private m_bCurrentClerkField As Boolean
        
        ''' <summary>
        ''' Nested record objects are reference types, so an element missing from the reply leaves
        ''' them Nothing. Callers must null-check before dereferencing.
        ''' </summary>
        Private m_objEmployeeRecField As cEmployeeRec
        
        Private m_objSchemeField As cEmployeeSchemeRec
        
        ''' <summary>
        ''' Array of spend results. XmlSerializer writes it as a wrapper element named after the
        ''' property, with one child element per item. A missing wrapper leaves the array Nothing
        ''' rather than empty.
        ''' </summary>
        Private m_arrSpendLimitsField() As cSpendResult
        
        ''' <summary>
        ''' Cash amounts use binary Double, so values such as 0.1 are not stored exactly. Comparing
        ''' a balance against m_dCashMaxSpendField with = can fail by a tiny rounding difference.
        ''' </summary>
        Private m_dCashBalanceField As Double
        
        Private m_dCashMaxSpendField As Double
        
        ''' <summary>
        ''' Points are whole numbers held in a 64-bit Long, so points arithmetic needs no Integer
        ''' overflow concern.
        ''' </summary>
        Private m_lPointsBalanceField As Long
        
        Private m_lPointsMaxSpendField As Long
        
        ''' <summary>
        ''' Raw photo bytes; the property below marks them for base64 text encoding in the XML.
        ''' </summary>
        Private m_arrPhotoBytesField() As Byte
        
        ''' <summary>
        ''' The two enforcement flags pair with m_lPointsMaxSpendField and m_dCashMaxSpendField. The
        ''' maximum values arrive either way; these flags say whether each one applies.
        ''' </summary>
        Private m_bPointsMaxSpendEnforcedField As Boolean
        
        Private m_bCashMaxSpendEnforcedField As Boolean
        
        ''' <summary>
        ''' Separate rule records for the cash and points daily limits, each Nothing if the element
        ''' is missing.
        ''' </summary>
        Private m_objDailySpendLimitCashField As cEmployeeRulesRec
        
        Private m_objDailySpendLimitPointsField As cEmployeeRulesRec
        
        ''' <summary>
        ''' Error flag property; the same name is reused in several result classes here, each
        ''' serialized independently.
        ''' </summary>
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
        
        Public Property m_bCurrentClerk() As Boolean
            Get
                Return Me.m_bCurrentClerkField
            End Get
            Set
                Me.m_bCurrentClerkField = value
            End Set
        End Property
        
        Public Property m_objEmployeeRec() As cEmployeeRec
            Get
                Return Me.m_objEmployeeRecField
            End Get
            Set
                Me.m_objEmployeeRecField = value
            End Set
        End Property
        
        Public Property m_objScheme() As cEmployeeSchemeRec
            Get
                Return Me.m_objSchemeField
            End Get
            Set
                Me.m_objSchemeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored array itself, so a caller that changes an element changes the array
        ''' this result holds.
        ''' </summary>
        Public Property m_arrSpendLimits() As cSpendResult()
            Get
                Return Me.m_arrSpendLimitsField
            End Get
            Set
                Me.m_arrSpendLimitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cash balance as a Double; see the backing field for rounding behaviour.
        ''' </summary>
        Public Property m_dCashBalance() As Double
            Get
                Return Me.m_dCashBalanceField
            End Get
            Set
                Me.m_dCashBalanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maximum cash spend; pair it with m_bCashMaxSpendEnforced before applying it as a limit.
        ''' </summary>
        Public Property m_dCashMaxSpend() As Double
            Get
                Return Me.m_dCashMaxSpendField
            End Get
            Set
                Me.m_dCashMaxSpendField = value
            End Set
        End Property
        
        Public Property m_lPointsBalance() As Long
            Get
                Return Me.m_lPointsBalanceField
            End Get
            Set
                Me.m_lPointsBalanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maximum points spend; pair it with m_bPointsMaxSpendEnforced before applying it as a
        ''' limit.
        ''' </summary>
        Public Property m_lPointsMaxSpend() As Long
            Get
                Return Me.m_lPointsMaxSpendField
            End Get
            Set
                Me.m_lPointsMaxSpendField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the byte array as base64 text. Every 3
        ''' bytes become 4 characters, so a 3,000-byte photo travels as 4,000 characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property m_arrPhotoBytes() As Byte()
            Get
                Return Me.m_arrPhotoBytesField
            End Get
            Set
                Me.m_arrPhotoBytesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The enforcement flags default to False when omitted, which reads as not enforced.
        ''' </summary>
        Public Property m_bPointsMaxSpendEnforced() As Boolean
            Get
                Return Me.m_bPointsMaxSpendEnforcedField
            End Get
            Set
                Me.m_bPointsMaxSpendEnforcedField = value
            End Set
        End Property
        
        Public Property m_bCashMaxSpendEnforced() As Boolean
            Get
                Return Me.m_bCashMaxSpendEnforcedField
            End Get
            Set
                Me.m_bCashMaxSpendEnforcedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the cash daily rule record, or Nothing if the reply left it out.
        ''' </summary>
        Public Property m_objDailySpendLimitCash() As cEmployeeRulesRec
            Get
                Return Me.m_objDailySpendLimitCashField
            End Get
            Set
                Me.m_objDailySpendLimitCashField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the points daily rule record, or Nothing if the reply left it out.
        ''' </summary>
        Public Property m_objDailySpendLimitPoints() As cEmployeeRulesRec
            Get
                Return Me.m_objDailySpendLimitPointsField
            End Get
            Set
                Me.m_objDailySpendLimitPointsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to adding an employee transaction. It carries an identifier string, the error flag and
    ''' message, and the points and cash balances.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cAddEmployeeTransactionResult
        
        ''' <summary>
        ''' The identifier is carried as a plain string, so nothing here checks that it parses as a
        ''' Guid.
        ''' </summary>
        Private m_szGUIDField As String
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Points balance as a Long, the same width as m_lPointsBalance in
        ''' cGetEmployeeDetailsResult.
        ''' </summary>
        Private m_lPointsBalanceField As Long
        
        ''' <summary>
        ''' Cash balance as a Double, matching the type used in cGetEmployeeDetailsResult.
        ''' </summary>
        Private m_dCashBalanceField As Double
        
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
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
        
        Public Property m_lPointsBalance() As Long
            Get
                Return Me.m_lPointsBalanceField
            End Get
            Set
                Me.m_lPointsBalanceField = value
            End Set
        End Property
        
        Public Property m_dCashBalance() As Double
            Get
                Return Me.m_dCashBalanceField
            End Get
            Set
                Me.m_dCashBalanceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Compact employee row used as the item type of cEmployeeSearchResult.m_arrEmployees. It keeps
    ''' identity, name, location code and description, scheme identifier and name, and payroll
    ''' number, but no dates, contact details or card data.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cSmallEmployeeRec
        
        Private m_szEmployeeIDField As String
        
        Private m_szTitleField As String
        
        Private m_szFirstNameField As String
        
        Private m_szMiddleNameField As String
        
        Private m_szLastNameField As String
        
        ''' <summary>
        ''' Location is split into a code and a description here, whereas cEmployeeRec holds a
        ''' single m_szLocation.
        ''' </summary>
        Private m_szLocationCodeField As String
        
        Private m_szLocationDescField As String
        
        ''' <summary>
        ''' Scheme identifier is a Long here but an Integer (m_iSchemeNo) in cEmployeeRec.
        ''' </summary>
        Private m_lSchemeIDField As Long
        
        Private m_szSchemeNameField As String
        
        Private m_szPayrollNoField As String
        
        ''' <summary>
        ''' Employee ID is the first property, mirroring m_szEmployeeID in cEmployeeRec.
        ''' </summary>
        Public Property m_szEmployeeID() As String
            Get
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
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
        
        Public Property m_szFirstName() As String
            Get
                Return Me.m_szFirstNameField
            End Get
            Set
                Me.m_szFirstNameField = value
            End Set
        End Property
        
        Public Property m_szMiddleName() As String
            Get
                Return Me.m_szMiddleNameField
            End Get
            Set
                Me.m_szMiddleNameField = value
            End Set
        End Property
        
        Public Property m_szLastName() As String
            Get
                Return Me.m_szLastNameField
            End Get
            Set
                Me.m_szLastNameField = value
            End Set
        End Property
        
        Public Property m_szLocationCode() As String
            Get
                Return Me.m_szLocationCodeField
            End Get
            Set
                Me.m_szLocationCodeField = value
            End Set
        End Property
        
        Public Property m_szLocationDesc() As String
            Get
                Return Me.m_szLocationDescField
            End Get
            Set
                Me.m_szLocationDescField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long scheme identifier; an omitted element reads as 0.
        ''' </summary>
        Public Property m_lSchemeID() As Long
            Get
                Return Me.m_lSchemeIDField
            End Get
            Set
                Me.m_lSchemeIDField = value
            End Set
        End Property
        
        Public Property m_szSchemeName() As String
            Get
                Return Me.m_szSchemeNameField
            End Get
            Set
                Me.m_szSchemeNameField = value
            End Set
        End Property
        
        Public Property m_szPayrollNo() As String
            Get
                Return Me.m_szPayrollNoField
            End Get
            Set
                Me.m_szPayrollNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply for an employee search: the error flag, the message, and an array of matching compact
    ''' records.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cEmployeeSearchResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds the matches. It stays Nothing when the reply has no array element, so check it
        ''' before calling Length or looping over it.
        ''' </summary>
        Private m_arrEmployeesField() As cSmallEmployeeRec
        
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
        ''' Exposes the stored array directly, without copying.
        ''' </summary>
        Public Property m_arrEmployees() As cSmallEmployeeRec()
            Get
                Return Me.m_arrEmployeesField
            End Get
            Set
                Me.m_arrEmployeesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One search criterion. It pairs a field name with a value, plus a Boolean that marks whether
    ''' the value is to be treated as a string.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cEmployeeSearchField
        
        ''' <summary>
        ''' Field name, sent exactly as given with no checking against cEmployeeRec property names.
        ''' </summary>
        Private m_szFieldField As String
        
        ''' <summary>
        ''' The value is always a string on the wire; m_bStringField is the only type hint that
        ''' travels with it.
        ''' </summary>
        Private m_szValField As String
        
        ''' <summary>
        ''' Defaults to False when not set, so a caller must set it explicitly for string criteria.
        ''' </summary>
        Private m_bStringField As Boolean
        
        Public Property m_szField() As String
            Get
                Return Me.m_szFieldField
            End Get
            Set
                Me.m_szFieldField = value
            End Set
        End Property
        
        Public Property m_szVal() As String
            Get
                Return Me.m_szValField
            End Get
            Set
                Me.m_szValField = value
            End Set
        End Property
        
        Public Property m_bString() As Boolean
            Get
                Return Me.m_bStringField
            End Get
            Set
                Me.m_bStringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result that reports status through an eNumErrorStatus enum value instead of a Boolean flag.
    ''' Enum members serialize as their names, so a name the client enum lacks fails
    ''' deserialization.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cBAAResult
        
        ''' <summary>
        ''' An unset enum field holds the value 0, whichever member that maps to.
        ''' </summary>
        Private m_eNumErrorStatusField As eNumErrorStatus
        
        Private m_szErrorField As String
        
        Public Property m_eNumErrorStatus() As eNumErrorStatus
            Get
                Return Me.m_eNumErrorStatusField
            End Get
            Set
                Me.m_eNumErrorStatusField = value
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
    ''' Same status-plus-message pair as cBAAResult, but under different element names (m_szError,
    ''' m_eErrorCode). Code that reads one type cannot read the other without mapping.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cServiceCallResult
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Status code of the shared enum type; both the world-points and cash top-up completion
        ''' arguments return this class.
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
        
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to adding stamps. It carries stamp positions, cards filled, stamps per card, reward
    ''' limits and counters, reward method and offset, stamp count, card index, a
    ''' duplicate-transaction flag and any newly issued rewards.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cAddStampsResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Named with an l prefix but declared Integer, so it is 32-bit, unlike the Long stamp
        ''' count and card index below.
        ''' </summary>
        Private m_lNewStampPosField As Integer
        
        Private m_iCardsFilledField As Integer
        
        ''' <summary>
        ''' Also an Integer despite its prefix; keep this type if the service schema changes, or
        ''' deserialization fails.
        ''' </summary>
        Private m_lCurrentStampPosField As Integer
        
        ''' <summary>
        ''' Stamps needed per card, as sent by the service; nothing here guards against zero, so
        ''' dividing by it throws DivideByZeroException.
        ''' </summary>
        Private m_iStampsPerCardField As Integer
        
        ''' <summary>
        ''' The reward limits and counters below are plain integers passed through unchanged; this
        ''' class applies no limit itself.
        ''' </summary>
        Private m_iMaxRewardsPerQtyField As Integer
        
        Private m_iTodaysRewardsField As Integer
        
        Private m_iMaxRewardPerVisitField As Integer
        
        Private m_iRewardValidDaysField As Integer
        
        ''' <summary>
        ''' enumMaxRewardMethod value, serialized by member name like the other enums here.
        ''' </summary>
        Private m_eMaxRewardMethodField As enumMaxRewardMethod
        
        Private m_iMaxRewardStartOffsetField As Integer
        
        ''' <summary>
        ''' Stamp count and card index are 64-bit Longs.
        ''' </summary>
        Private m_lStampCountField As Long
        
        Private m_lCardIndexField As Long
        
        ''' <summary>
        ''' Set by the service; when True, the other counts describe an earlier transaction rather
        ''' than a new one only if the service fills them that way, so read them with care.
        ''' </summary>
        Private m_bDuplicateTransactionField As Boolean
        
        ''' <summary>
        ''' New rewards as an array of reward adjustments; Nothing if the reply omits it.
        ''' </summary>
        Private m_arrNewRewardsField() As cRewardAdjustment
        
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
        ''' Integer property over m_lNewStampPosField; the l prefix does not make it a Long.
        ''' </summary>
        Public Property m_lNewStampPos() As Integer
            Get
                Return Me.m_lNewStampPosField
            End Get
            Set
                Me.m_lNewStampPosField = value
            End Set
        End Property
        
        Public Property m_iCardsFilled() As Integer
            Get
                Return Me.m_iCardsFilledField
            End Get
            Set
                Me.m_iCardsFilledField = value
            End Set
        End Property
        
        Public Property m_lCurrentStampPos() As Integer
            Get
                Return Me.m_lCurrentStampPosField
            End Get
            Set
                Me.m_lCurrentStampPosField = value
            End Set
        End Property
        
        Public Property m_iStampsPerCard() As Integer
            Get
                Return Me.m_iStampsPerCardField
            End Get
            Set
                Me.m_iStampsPerCardField = value
            End Set
        End Property
        
        Public Property m_iMaxRewardsPerQty() As Integer
            Get
                Return Me.m_iMaxRewardsPerQtyField
            End Get
            Set
                Me.m_iMaxRewardsPerQtyField = value
            End Set
        End Property
        
        Public Property m_iTodaysRewards() As Integer
            Get
                Return Me.m_iTodaysRewardsField
            End Get
            Set
                Me.m_iTodaysRewardsField = value
            End Set
        End Property
        
        Public Property m_iMaxRewardPerVisit() As Integer
            Get
                Return Me.m_iMaxRewardPerVisitField
            End Get
            Set
                Me.m_iMaxRewardPerVisitField = value
            End Set
        End Property
        
        Public Property m_iRewardValidDays() As Integer
            Get
                Return Me.m_iRewardValidDaysField
            End Get
            Set
                Me.m_iRewardValidDaysField = value
            End Set
        End Property
        
        Public Property m_eMaxRewardMethod() As enumMaxRewardMethod
            Get
                Return Me.m_eMaxRewardMethodField
            End Get
            Set
                Me.m_eMaxRewardMethodField = value
            End Set
        End Property
        
        Public Property m_iMaxRewardStartOffset() As Integer
            Get
                Return Me.m_iMaxRewardStartOffsetField
            End Get
            Set
                Me.m_iMaxRewardStartOffsetField = value
            End Set
        End Property
        
        Public Property m_lStampCount() As Long
            Get
                Return Me.m_lStampCountField
            End Get
            Set
                Me.m_lStampCountField = value
            End Set
        End Property
        
        Public Property m_lCardIndex() As Long
            Get
                Return Me.m_lCardIndexField
            End Get
            Set
                Me.m_lCardIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes m_bDuplicateTransactionField; it defaults to False when absent.
        ''' </summary>
        Public Property m_bDuplicateTransaction() As Boolean
            Get
                Return Me.m_bDuplicateTransactionField
            End Get
            Set
                Me.m_bDuplicateTransactionField = value
            End Set
        End Property
        
        Public Property m_arrNewRewards() As cRewardAdjustment()
            Get
                Return Me.m_arrNewRewardsField
            End Get
            Set
                Me.m_arrNewRewardsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a card-range operation: an error flag, counts of cards updated and in error, an
    ''' error message and a transaction number. AddStampsToCardRangeCompletedEventArgs returns this
    ''' type, not a stamps-specific one.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Public Class cAddPointsToCardRangeResult
        
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Updated and errored counts are separate Longs. A partial run can report both non-zero
        ''' while m_bErrorField stays False, if the service sets it that way.
        ''' </summary>
        Private m_lCardsUpdatedField As Long
        
        Private m_lCardsErroredField As Long
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Transaction number as a Long; 0 when the element is absent.
        ''' </summary>
        Private m_lTransNoField As Long
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_lCardsUpdated() As Long
            Get
                Return Me.m_lCardsUpdatedField
            End Get
            Set
                Me.m_lCardsUpdatedField = value
            End Set
        End Property
        
        Public Property m_lCardsErrored() As Long
            Get
                Return Me.m_lCardsErroredField
            End Get
            Set
                Me.m_lCardsErroredField = value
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
        
        Public Property m_lTransNo() As Long
            Get
                Return Me.m_lTransNoField
            End Get
            Set
                Me.m_lTransNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous stamp-use call. It inherits Error, Cancelled and
    ''' UserState from AsyncCompletedEventArgs and adds a typed Result over the raw results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UseStampCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The object array returned by the web method. Index 0 holds the return value, and any
        ''' further indexes hold extra output values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these arguments; event handlers only
        ''' read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the exception, cancelled flag and user state that
            ' RaiseExceptionIfNecessary checks later.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference without copying it.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed view of element 0. Reading it on a failed or cancelled call throws instead of
        ''' returning a value.
        ''' </summary>
        Public ReadOnly Property Result() As cUseStampResult
            Get
                ' Throws TargetInvocationException wrapping Error if the call failed, or
                ' InvalidOperationException if it was cancelled. This is why handlers should test
                ' Error and Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' CType to a class type passes Nothing through as Nothing and throws
                ' InvalidCastException if element 0 holds another type.
                Return CType(Me.results(0),cUseStampResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the card-range stamps call; its Result is cast to
    ''' cAddPointsToCardRangeResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddStampsToCardRangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddPointsToCardRangeResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddPointsToCardRangeResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adding stamps; Result yields cAddStampsResult after the same failure and
    ''' cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddStampsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddStampsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddStampsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the world-points details call, returning the shared cServiceCallResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PosLinkAddWorldPointsDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cServiceCallResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cServiceCallResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the loyalty call whose Result is a cBAAResult with an enum status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandleBAALoyaltyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cBAAResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cBAAResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for employee search; Result gives the cEmployeeSearchResult, whose array may
    ''' still be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmployeeSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cEmployeeSearchResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cEmployeeSearchResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for adding an employee transaction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddEmployeeTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cAddEmployeeTransactionResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cAddEmployeeTransactionResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for an employee details lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEmployeeDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetEmployeeDetailsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetEmployeeDetailsResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for a call whose return value is a plain Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Boolean result; RaiseExceptionIfNecessary runs first, as in the other getters.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Boolean yields False, so a missing value reads as False
                ' instead of throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the customer de-duplication call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeDupeCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cDeDupeCustomersResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cDeDupeCustomersResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for a call that returns a typed result at index 0 plus a Boolean output
    ''' value at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GivexProcCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGivexProcResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGivexProcResult)
            End Get
        End Property
        
        ''' <summary>
        ''' Second output value of the call; it reads results(1), so the array must hold at least
        ''' two elements.
        ''' </summary>
        Public ReadOnly Property bNoReply() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Runs after the same exception check as Result, so a failed call throws here too
                ' rather than returning False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the text message call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendTxtMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cSendTxtMsgResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cSendTxtMsgResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the keep-alive call, which returns a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KeepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other Boolean results, Nothing in element 0 casts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the promo codes call, with a typed result at index 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGivexPromoCodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cGetGivexPromoCodesResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cGetGivexPromoCodesResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the service test call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cServiceTestResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cServiceTestResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the cash top-up call. It returns cServiceCallResult, the same type as
    ''' the world-points details call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TopUpCashCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Exposes element 0 as cServiceCallResult after RaiseExceptionIfNecessary.
        ''' </summary>
        Public ReadOnly Property Result() As cServiceCallResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cServiceCallResult)
            End Get
        End Property
    End Class
    
End Namespace
