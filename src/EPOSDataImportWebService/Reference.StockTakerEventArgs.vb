' Defines the XML-serializable records exchanged with a SOAP stock and time-attendance web
' service, and the completed-event argument classes its asynchronous calls report through. Each
' record class is a plain property bag over private backing fields with no validation, so
' XmlSerializer maps every public read/write property to an XML element of the same name in the
' namespace set on the type. Each event-argument class takes the raw result array, the exception,
' the cancel flag and the user state from code in the same assembly. It passes the last three to
' AsyncCompletedEventArgs and exposes only element 0 of the array, cast to the call's return type.
' Reading any Result first rethrows a stored error or cancellation, so handlers should test Error
' and Cancelled before touching it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cProductUpdateRec
        
        ''' <summary>
        ''' Backing store for m_szLocation. It stays Nothing until set in code or until
        ''' deserialization finds a matching element, and XmlSerializer leaves an element out when
        ''' the string is Nothing.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Integer fields start at 0, so after deserialization a missing element cannot be told
        ''' apart from an explicit 0.
        ''' </summary>
        Private m_iProdCatField As Integer
        
        ''' <summary>
        ''' Held as Long (64-bit). Code that copies this into an Integer overflows for values above
        ''' 2,147,483,647, so keep the wider type on any local that receives it.
        ''' </summary>
        Private m_lProdNoField As Long
        
        ''' <summary>
        ''' Defaults to 0 like the other Integer fields; nothing here ties it to the record's
        ''' position in any list.
        ''' </summary>
        Private m_iLineNoField As Integer
        
        ''' <summary>
        ''' Kept as text rather than a number, so leading zeros survive: "0012345" round-trips
        ''' unchanged, whereas a numeric type would reduce it to 12345.
        ''' </summary>
        Private m_szBarCodeField As String
        
        ''' <summary>
        ''' Double is binary floating point, so a value such as 0.1 is stored approximately.
        ''' Comparisons against sizes read back from the service should allow a small tolerance
        ''' rather than test for exact equality.
        ''' </summary>
        Private m_dSKSizeField As Double
        
        ''' <summary>
        ''' Same storage and precision rules as m_dSKSizeField; the two sizes are independent and
        ''' nothing here keeps them consistent with each other or with their unit strings.
        ''' </summary>
        Private m_dRUSizeField As Double
        
        ''' <summary>
        ''' Free text with no length or value check. Whatever is assigned, including an empty
        ''' string, is sent as is.
        ''' </summary>
        Private m_szSKUnitField As String
        
        ''' <summary>
        ''' Paired by name with m_dRUSizeField, but the type enforces no link; either can be set
        ''' without the other.
        ''' </summary>
        Private m_szRUUnitField As String
        
        ''' <summary>
        ''' An enum field defaults to the member whose value is 0, so an unset or absent element
        ''' deserializes to that member rather than failing.
        ''' </summary>
        Private m_eItemTypeField As eStockLineType
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                ' The getter hands back the stored reference; strings are immutable, so callers
                ' cannot change the record through it.
                Return Me.m_szLocationField
            End Get
            Set
                ' No trimming or validation: Nothing, empty or padded text is stored exactly as
                ' given and serialized that way.
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iProdCat() As Integer
            Get
                Return Me.m_iProdCatField
            End Get
            Set
                ' Any Integer is accepted, including negatives; range checks, if needed, belong to
                ' the caller.
                Me.m_iProdCatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lProdNo() As Long
            Get
                Return Me.m_lProdNoField
            End Get
            Set
                ' Accepts the full Long range; no uniqueness is checked here, so two records in
                ' one batch may carry the same number.
                Me.m_lProdNoField = value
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
        Public Property m_szBarCode() As String
            Get
                Return Me.m_szBarCodeField
            End Get
            Set
                ' Assigning Nothing removes the element from the serialized output, which differs
                ' from assigning an empty string, which sends an empty element.
                Me.m_szBarCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dSKSize() As Double
            Get
                Return Me.m_dSKSizeField
            End Get
            Set
                ' Negative values, zero and NaN are all stored without complaint; XmlSerializer
                ' writes NaN as the text NaN.
                Me.m_dSKSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dRUSize() As Double
            Get
                Return Me.m_dRUSizeField
            End Get
            Set
                Me.m_dRUSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szSKUnit() As String
            Get
                Return Me.m_szSKUnitField
            End Get
            Set
                ' Stored unchanged; unit text is not normalised for case or spacing.
                Me.m_szSKUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szRUUnit() As String
            Get
                Return Me.m_szRUUnitField
            End Get
            Set
                Me.m_szRUUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eItemType() As eStockLineType
            Get
                Return Me.m_eItemTypeField
            End Get
            Set
                ' An integer value with no named member can be cast into an enum and stored, but
                ' XmlSerializer throws when it has to write such a value, so only named members
                ' should be assigned.
                Me.m_eItemTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cAllowedLocationRec
        
        ''' <summary>
        ''' Backing store for m_szLocation in the allowed-location entry; Nothing until set or
        ''' deserialized.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' The misspelt name is what the property, and so the XML element, is called; correcting
        ''' the spelling here would change the element name and break the match with the service's
        ''' messages.
        ''' </summary>
        Private m_szDesctipionField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so an entry whose flag element is missing reads as not
        ''' allowed.
        ''' </summary>
        Private m_bAllowedField As Boolean
        
        '''<remarks/>
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                ' No check that the location text matches any other list; duplicates across
                ' entries are kept as they come.
                Me.m_szLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szDesctipion() As String
            Get
                Return Me.m_szDesctipionField
            End Get
            Set
                ' Renaming this property, not only its field, changes the element name on the
                ' wire, because no XmlElement attribute overrides the name.
                Me.m_szDesctipionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllowed() As Boolean
            Get
                Return Me.m_bAllowedField
            End Get
            Set
                ' Plain flag with no side effects; flipping it does not alter any other entry or
                ' array that holds this record.
                Me.m_bAllowedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cStockTakerLogonResult
        
        ''' <summary>
        ''' Enum default is the zero-valued member, which is what a response without this element
        ''' yields.
        ''' </summary>
        Private m_eErrorCodeField As eNumStockTakerErrorCodes
        
        ''' <summary>
        ''' Holds whatever token the logon response carried; Nothing when absent. The type neither
        ''' stores it elsewhere nor checks its format.
        ''' </summary>
        Private m_szTokenField As String
        
        ''' <summary>
        ''' Defaults to False. Nothing in this class keeps it consistent with
        ''' m_arrAllowedLocationsField, so a response can set the flag and still carry a list, or
        ''' clear it and carry none.
        ''' </summary>
        Private m_bAllowedAllLocationsField As Boolean
        
        ''' <summary>
        ''' Array of plain location strings. After deserialization it is Nothing when the element is
        ''' absent and a zero-length array when the element is present but empty, so callers must
        ''' handle both before reading Length.
        ''' </summary>
        Private m_arrAllowedLocationsField() As String
        
        ''' <summary>
        ''' Unlike m_arrAllowedLocationsField this list carries full cAllowedLocationRec entries,
        ''' each with its own allowed flag, so a location can appear here yet be marked as not
        ''' allowed.
        ''' </summary>
        Private m_arrAllowedTransferLocationsField() As cAllowedLocationRec
        
        ''' <summary>
        ''' Error text that sits beside m_eErrorCodeField; the type does not tie the two, so either
        ''' may be set without the other.
        ''' </summary>
        Private m_szErrorField As String
        
        '''<remarks/>
        Public Property m_eErrorCode() As eNumStockTakerErrorCodes
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szToken() As String
            Get
                ' Returns the stored token unchanged.
                Return Me.m_szTokenField
            End Get
            Set
                Me.m_szTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bAllowedAllLocations() As Boolean
            Get
                Return Me.m_bAllowedAllLocationsField
            End Get
            Set
                ' Setting this does not clear or fill either location array.
                Me.m_bAllowedAllLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAllowedLocations() As String()
            Get
                ' Returns the same array instance that is stored, so changing its elements changes
                ' this result's contents.
                Return Me.m_arrAllowedLocationsField
            End Get
            Set
                ' Stores the reference as given, with no copy; later edits to the caller's array
                ' show up here.
                Me.m_arrAllowedLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrAllowedTransferLocations() As cAllowedLocationRec()
            Get
                ' Same sharing rule as m_arrAllowedLocations: the stored array is handed out and
                ' taken in by reference.
                Return Me.m_arrAllowedTransferLocationsField
            End Get
            Set
                Me.m_arrAllowedTransferLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                ' No link to m_eErrorCode; setting one leaves the other as it was.
                Me.m_szErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cTaBreakInOutResult
        
        ''' <summary>
        ''' Defaults to False, so a response missing this element reads as no error.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Text kept separately from m_bErrorField; nothing here forces it to be filled when the
        ''' flag is True or empty when it is False.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Enum default is the zero-valued member when the element is missing.
        ''' </summary>
        Private m_eModeField As eBreakInBreakOutMode
        
        ''' <summary>
        ''' Employee identifier held as text, so any leading zeros are kept.
        ''' </summary>
        Private m_szEmployeeIDField As String
        
        Private m_szEmployeeNameField As String
        
        ''' <summary>
        ''' 64-bit job code; narrowing to Integer overflows above 2,147,483,647.
        ''' </summary>
        Private m_lJobCodeField As Long
        
        Private m_szJobDescField As String
        
        ''' <summary>
        ''' 64-bit identifier; like every numeric field here it reads 0 when the response omits it.
        ''' </summary>
        Private m_lClockOnTimesIDField As Long
        
        ''' <summary>
        ''' Independent of m_lClockOnTimesIDField; the type does not check that the two belong
        ''' together.
        ''' </summary>
        Private m_lBreakOutIDField As Long
        
        ''' <summary>
        ''' The break-in moment is split over six Integer fields, from day down to second, instead
        ''' of one DateTime. A caller rebuilding it with New DateTime(year, month, day, hour,
        ''' minute, second) must guard the all-zero default, because DateTime rejects year 0, month
        ''' 0 and day 0 with ArgumentOutOfRangeException.
        ''' </summary>
        Private m_iBreakInDayField As Integer
        
        ''' <summary>
        ''' Any Integer is accepted; a value such as 13 is stored and only fails when someone builds
        ''' a DateTime from it.
        ''' </summary>
        Private m_iBreakInMonthField As Integer
        
        ''' <summary>
        ''' No range check; whether this holds a full four-digit year or something shorter is not
        ''' fixed by this type.
        ''' </summary>
        Private m_iBreakInYearField As Integer
        
        ''' <summary>
        ''' Stored as given. DateTime accepts hours 0 to 23, so 24 would be stored here and fail
        ''' later.
        ''' </summary>
        Private m_iBreakInHourField As Integer
        
        ''' <summary>
        ''' DateTime accepts minutes 0 to 59; anything outside that is stored here without
        ''' complaint.
        ''' </summary>
        Private m_iBreakInMinField As Integer
        
        ''' <summary>
        ''' Same 0 to 59 limit as the minute when the parts are combined into a DateTime.
        ''' </summary>
        Private m_iBreakInSecField As Integer
        
        ''' <summary>
        ''' The break-out moment uses the same six-field layout as break-in and carries the same
        ''' all-zero hazard when it is unset.
        ''' </summary>
        Private m_iBreakOutDayField As Integer
        
        ''' <summary>
        ''' No validation, same as m_iBreakInMonthField.
        ''' </summary>
        Private m_iBreakOutMonthField As Integer
        
        ''' <summary>
        ''' Nothing here orders break-out against break-in; a caller comparing them must build both
        ''' DateTimes first.
        ''' </summary>
        Private m_iBreakOutYearField As Integer
        
        ''' <summary>
        ''' Range 0 to 23 applies only when combined into a DateTime.
        ''' </summary>
        Private m_iBreakOutHourField As Integer
        
        ''' <summary>
        ''' Stored as given; range 0 to 59 is checked only by DateTime.
        ''' </summary>
        Private m_iBreakOutMinField As Integer
        
        ''' <summary>
        ''' Last of the six break-out parts; all six must be valid together for DateTime to accept
        ''' them.
        ''' </summary>
        Private m_iBreakOutSecField As Integer
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                ' Plain flag; setting it does not fill or clear m_szError.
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
        Public Property m_eMode() As eBreakInBreakOutMode
            Get
                Return Me.m_eModeField
            End Get
            Set
                ' Stored as given; the result does not check that the mode matches which break
                ' fields are filled.
                Me.m_eModeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEmployeeID() As String
            Get
                Return Me.m_szEmployeeIDField
            End Get
            Set
                Me.m_szEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szEmployeeName() As String
            Get
                Return Me.m_szEmployeeNameField
            End Get
            Set
                Me.m_szEmployeeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lJobCode() As Long
            Get
                Return Me.m_lJobCodeField
            End Get
            Set
                ' Accepts the full Long range.
                Me.m_lJobCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szJobDesc() As String
            Get
                Return Me.m_szJobDescField
            End Get
            Set
                Me.m_szJobDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lClockOnTimesID() As Long
            Get
                Return Me.m_lClockOnTimesIDField
            End Get
            Set
                ' No uniqueness or existence check is made on this identifier.
                Me.m_lClockOnTimesIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lBreakOutID() As Long
            Get
                Return Me.m_lBreakOutIDField
            End Get
            Set
                Me.m_lBreakOutIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInDay() As Integer
            Get
                Return Me.m_iBreakInDayField
            End Get
            Set
                ' Each date or time part is set on its own, so a record can briefly hold a mix of
                ' old and new parts; set all six together before reading them back as one moment.
                Me.m_iBreakInDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInMonth() As Integer
            Get
                Return Me.m_iBreakInMonthField
            End Get
            Set
                Me.m_iBreakInMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInYear() As Integer
            Get
                Return Me.m_iBreakInYearField
            End Get
            Set
                Me.m_iBreakInYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInHour() As Integer
            Get
                Return Me.m_iBreakInHourField
            End Get
            Set
                Me.m_iBreakInHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInMin() As Integer
            Get
                Return Me.m_iBreakInMinField
            End Get
            Set
                Me.m_iBreakInMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakInSec() As Integer
            Get
                Return Me.m_iBreakInSecField
            End Get
            Set
                Me.m_iBreakInSecField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutDay() As Integer
            Get
                Return Me.m_iBreakOutDayField
            End Get
            Set
                ' Same rule as the break-in parts: set all six together so the fields never
                ' describe two different moments.
                Me.m_iBreakOutDayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutMonth() As Integer
            Get
                Return Me.m_iBreakOutMonthField
            End Get
            Set
                Me.m_iBreakOutMonthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutYear() As Integer
            Get
                Return Me.m_iBreakOutYearField
            End Get
            Set
                Me.m_iBreakOutYearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutHour() As Integer
            Get
                Return Me.m_iBreakOutHourField
            End Get
            Set
                Me.m_iBreakOutHourField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutMin() As Integer
            Get
                Return Me.m_iBreakOutMinField
            End Get
            Set
                Me.m_iBreakOutMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iBreakOutSec() As Integer
            Get
                Return Me.m_iBreakOutSecField
            End Get
            Set
                ' Last setter of the record; like the rest it has no side effects.
                Me.m_iBreakOutSecField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class MissingRecordListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the completed call; only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these arguments. The exception, cancel
        ''' flag and user state go to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference, not a copy; the array must not be reused for
            ' another call while handlers may still read Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cMissingRecord()
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled and a TargetInvocationException wrapping Error when it failed, so the
                ' cast below runs only after a successful call.
                Me.RaiseExceptionIfNecessary
                ' An array-typed result: Nothing in element 0 yields Nothing, and an element of
                ' any other type throws InvalidCastException.
                Return CType(Me.results(0),cMissingRecord())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class TaGetLoggedOnRecordsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern as every event-argument class here: base state first, then the result
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTimeAttendanceRec()
            Get
                ' Rethrows a stored failure or cancellation before any result is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the array held in element 0 itself, not a copy.
                Return CType(Me.results(0),cTimeAttendanceRec())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class TaBreakInOutOnOffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTaBreakInOutResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Break-in/out results reuse cTaBreakInOutResult, the same return type as
                ' TaBreakInOutCompletedEventArgs.
                Return CType(Me.results(0),cTaBreakInOutResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class TaBreakInOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTaBreakInOutResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same return type as TaBreakInOutOnOffCompletedEventArgs; handlers written for
                ' one can read the other's Result the same way.
                Return CType(Me.results(0),cTaBreakInOutResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class TaLogOnLogOffV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cTimeAttendanceRec
            Get
                Me.RaiseExceptionIfNecessary
                ' A single cTimeAttendanceRec, where TaGetLoggedOnRecordsCompletedEventArgs
                ' returns an array of them.
                Return CType(Me.results(0),cTimeAttendanceRec)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_KillSessionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' For a Boolean result, reading it after a failure or cancellation throws here
                ' rather than quietly returning False.
                Me.RaiseExceptionIfNecessary
                ' CType unboxes element 0; if that element is Nothing, VB yields False, so a
                ' successful call that returned no value reads the same as a False result.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_LogonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTakerLogonResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Hands back the cStockTakerLogonResult whose location arrays may be Nothing,
                ' empty or filled, as described on that class.
                Return CType(Me.results(0),cStockTakerLogonResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_SendProductUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_SendProductUpdatesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Any non-matching object in element 0 throws InvalidCastException here, not when
                ' the event is raised.
                Return CType(Me.results(0),cStockTaker_SendProductUpdatesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_SendStockCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_SendStockCountResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Like every Result here, each read repeats the error check and the cast; nothing
                ' is cached.
                Return CType(Me.results(0),cStockTaker_SendStockCountResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetProductsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetProductsResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cStockTaker_GetProductsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetTaxRates2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' This call and the other calls whose names end in 2 share the
                ' cStockTaker_GetStockDataResult return type, eight classes in all, so a single
                ' handler can process any of them.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetCategories2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same shared result type as the other calls whose names end in 2.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetUnits2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Shares cStockTaker_GetStockDataResult, while the call without the 2 returns
                ' cStockTaker_GetUnitsResult.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetSubCategories2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Shared result type; the call without the 2 returns
                ' cStockTaker_GetSubCategoriesResult instead.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetLocations2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Shared result type; the call without the 2 returns
                ' cStockTaker_GetLocationsResult.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetSuppliers2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Shared result type; the call without the 2 returns
                ' cStockTaker_GetSuppliersResult.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetProducts2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Shared result type; the call without the 2 returns
                ' cStockTaker_GetProductsResult.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetRecipies2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetStockDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Last of the eight calls whose names end in 2 that return
                ' cStockTaker_GetStockDataResult.
                Return CType(Me.results(0),cStockTaker_GetStockDataResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetNextNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTakerNextNoResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns its own cStockTakerNextNoResult type rather than the shared stock-data
                ' result.
                Return CType(Me.results(0),cStockTakerNextNoResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_SendOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_SendOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The result is read only after the error check, so a failed order send surfaces
                ' as an exception from this getter.
                Return CType(Me.results(0),cStockTaker_SendOrderResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetOrdersResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the list form, cStockTaker_GetOrdersResult; the single-order call below
                ' returns cStockTaker_GetOrderResult.
                Return CType(Me.results(0),cStockTaker_GetOrdersResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Single-order counterpart of StockTaker_GetOrdersCompletedEventArgs.
                Return CType(Me.results(0),cStockTaker_GetOrderResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetSuppliersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetSuppliersResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns its own type, unlike StockTaker_GetSuppliers2CompletedEventArgs.
                Return CType(Me.results(0),cStockTaker_GetSuppliersResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetCategoriesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns cStockTaker_GetCategoriesResult, unlike the shared type used by the call
                ' whose name ends in 2.
                Return CType(Me.results(0),cStockTaker_GetCategoriesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetSubCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetSubCategoriesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns its own dedicated result type.
                Return CType(Me.results(0),cStockTaker_GetSubCategoriesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetUnitsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetUnitsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns its own dedicated result type.
                Return CType(Me.results(0),cStockTaker_GetUnitsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetLocationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetLocationsResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns its own dedicated result type.
                Return CType(Me.results(0),cStockTaker_GetLocationsResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetTaxRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cStockTaker_GetTaxRatesResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns cStockTaker_GetTaxRatesResult, while the call whose name ends in 2
                ' returns the shared stock-data type.
                Return CType(Me.results(0),cStockTaker_GetTaxRatesResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class StockTaker_GetDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As cGetStockTakerDataResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns cGetStockTakerDataResult, a different type from the shared
                ' cStockTaker_GetStockDataResult despite the similar name.
                Return CType(Me.results(0),cGetStockTakerDataResult)
            End Get
        End Property
    End Class
    
End Namespace
