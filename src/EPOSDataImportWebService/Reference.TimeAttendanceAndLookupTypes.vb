Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    ''' <summary>
    ''' Time and attendance record for a clerk, with its job codes and breaks. The serializer
    ''' matches XML against the XmlType namespace and the property names. An element it does not
    ''' recognise is ignored, not rejected, so a renamed property or a changed namespace leaves that
    ''' value at its default with no error. Serializable lets binary serialization store the private
    ''' field names, so renaming a Field member breaks binary data written before the rename.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cTimeAttendanceRec
        
        ''' <summary>
        ''' Backing field for m_ID. Every property in these classes reads or writes its own private
        ''' field with no check, so the serializer writes exactly the value last assigned. Each
        ''' class relies on its implicit parameterless constructor, which the serializer needs to
        ''' build instances. Adding a constructor that takes arguments, without also declaring a
        ''' parameterless one, makes the serializer fail for that type at run time.
        ''' </summary>
        Private m_IDField As Long
        
        ''' <summary>
        ''' A String left unset stays Nothing, and the serializer then writes no element for it. The
        ''' receiver sees such a member as absent, not as an empty string.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Long, like m_ID. Under Option Strict Off, assigning an Integer or a numeric String to
        ''' m_lClerkID converts without a cast. A String such as "12a" compiles but throws
        ''' InvalidCastException when the assignment runs.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        ''' <summary>
        ''' The value keeps whatever DateTimeKind the caller gave it. The serializer writes local,
        ''' UTC and unspecified kinds differently, so two values for the same instant can produce
        ''' different text.
        ''' </summary>
        Private m_dtTimeOnField As Date
        
        ''' <summary>
        ''' Subtraction does not throw when one time is unset. With only m_dtTimeOn set, m_dtTimeOff
        ''' - m_dtTimeOn gives a large negative TimeSpan, so a check that the duration is greater
        ''' than TimeSpan.Zero catches that case.
        ''' </summary>
        Private m_dtTimeOffField As Date
        
        Private m_bUpdatedField As Boolean
        
        ''' <summary>
        ''' An unset enum field holds the value 0. If eLogonLogOffType has no member equal to 0,
        ''' serializing the record throws, because 0 then names no member.
        ''' </summary>
        Private m_eCurrentTypeField As eLogonLogOffType
        
        Private m_bWasNotClockedOFFField As Boolean
        
        ''' <summary>
        ''' The Boolean flags in this record are independent of each other. Nothing here makes them
        ''' mutually exclusive, so a record can hold both m_bFound and m_bCommsError as True at the
        ''' same time.
        ''' </summary>
        Private m_bFoundField As Boolean
        
        Private m_bCommsErrorField As Boolean
        
        ''' <summary>
        ''' Under Option Strict Off, assigning a Long above 2147483647 to m_lJobCode compiles but
        ''' throws OverflowException at run time. A Double such as 2.5 is rounded to the even value
        ''' and stored as 2.
        ''' </summary>
        Private m_lJobCodeField As Integer
        
        ''' <summary>
        ''' Holds a single description, while m_arrJobCodes holds a list. Nothing here keeps
        ''' m_lJobCode or m_szJobDescription in step with any entry of that list.
        ''' </summary>
        Private m_szJobDescriptionField As String
        
        ''' <summary>
        ''' Plain text kept beside the flags. Nothing here clears it when a flag changes, so a
        ''' message can remain after m_bCommsError is set back to False.
        ''' </summary>
        Private m_szErrorDescField As String
        
        ''' <summary>
        ''' Written as a wrapper element named after the property, with one child per entry. Each
        ''' child is named after its type, cReasonCodesRec, because no XmlArrayItem attribute
        ''' renames it. An entry that is Nothing is written as a nil element.
        ''' </summary>
        Private m_arrJobCodesField() As cReasonCodesRec
        
        ''' <summary>
        ''' A String identifier, held apart from the Long clerk number. Nothing here derives either
        ''' value from the other.
        ''' </summary>
        Private m_szEmployeeIDField As String
        
        Private m_szEmployeeNameField As String
        
        ''' <summary>
        ''' Worked example of the Double rule: 0.1 + 0.2 gives 0.30000000000000004, so testing that
        ''' sum with = 0.3 gives False. Math.Abs(a - b) &lt; 0.000001 is the form of test that
        ''' tolerates this.
        ''' </summary>
        Private m_dRateField As Double
        
        ''' <summary>
        ''' Stored on its own, apart from m_dtTimeOn and m_dtTimeOff. Setting either time does not
        ''' recompute this value, so after editing a time the caller must also update it if the two
        ''' are to agree.
        ''' </summary>
        Private m_dHoursWorkedField As Double
        
        Private m_bManualEntryField As Boolean
        
        ''' <summary>
        ''' A plain Integer with no unit or range enforced here. Nothing checks that the start is
        ''' below m_iUnsocialEndTime, so a start greater than the end is stored as given.
        ''' </summary>
        Private m_iUnsocialStartTimeField As Integer
        
        Private m_iUnsocialEndTimeField As Integer
        
        ''' <summary>
        ''' The entries stay in whatever order the sender used. Nothing here sorts them or checks
        ''' for overlapping breaks.
        ''' </summary>
        Private m_arrBreaksField() As cBreakInBreakOutRec
        
        Private m_bRotaErrorField As Boolean
        
        ''' <summary>
        ''' The serializer maps only public read and write properties to elements, and on output it
        ''' writes them in declaration order. A property made read-only silently drops out of the
        ''' XML.
        ''' </summary>
        Public Property m_ID() As Long
            Get
                Return Me.m_IDField
            End Get
            Set
                ' The setter stores the value as given. No event or validation runs, so this class
                ' cannot reject a bad value on a caller's behalf.
                Me.m_IDField = value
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
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date left unset stays at Date.MinValue. A missing time therefore reads as that
        ''' minimum, so test for it before doing arithmetic with m_dtTimeOff.
        ''' </summary>
        Public Property m_dtTimeOn() As Date
            Get
                Return Me.m_dtTimeOnField
            End Get
            Set
                Me.m_dtTimeOnField = value
            End Set
        End Property
        
        Public Property m_dtTimeOff() As Date
            Get
                Return Me.m_dtTimeOffField
            End Get
            Set
                Me.m_dtTimeOffField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean members default to False when their element is absent. False here cannot tell a
        ''' value that was not sent from one sent as false, and the same applies to every flag in
        ''' these records.
        ''' </summary>
        Public Property m_bUpdated() As Boolean
            Get
                Return Me.m_bUpdatedField
            End Get
            Set
                Me.m_bUpdatedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum values are written as member names. An incoming value that names no member of
        ''' eLogonLogOffType makes the whole deserialization call fail, not just this property. The
        ''' same holds for every other enum property in these records.
        ''' </summary>
        Public Property m_eCurrentType() As eLogonLogOffType
            Get
                ' DebuggerStepThroughAttribute on each class makes the debugger step over these
                ' accessor bodies. Stepping into a property access therefore lands on the caller's
                ' next line, not on the getter.
                Return Me.m_eCurrentTypeField
            End Get
            Set
                Me.m_eCurrentTypeField = value
            End Set
        End Property
        
        Public Property m_bWasNotClockedOFF() As Boolean
            Get
                Return Me.m_bWasNotClockedOFFField
            End Get
            Set
                Me.m_bWasNotClockedOFFField = value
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
        
        Public Property m_bCommsError() As Boolean
            Get
                Return Me.m_bCommsErrorField
            End Get
            Set
                Me.m_bCommsErrorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Integer, so it holds 32-bit values, unlike m_ID and m_lClerkID, which are Long.
        ''' </summary>
        Public Property m_lJobCode() As Integer
            Get
                Return Me.m_lJobCodeField
            End Get
            Set
                Me.m_lJobCodeField = value
            End Set
        End Property
        
        Public Property m_szJobDescription() As String
            Get
                Return Me.m_szJobDescriptionField
            End Get
            Set
                Me.m_szJobDescriptionField = value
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
        
        ''' <summary>
        ''' The getter returns the stored array itself and the setter keeps the reference it is
        ''' given, so changing an element through either one changes this record. The array stays
        ''' Nothing when the response has no element for it, so check before looping.
        ''' </summary>
        Public Property m_arrJobCodes() As cReasonCodesRec()
            Get
                Return Me.m_arrJobCodesField
            End Get
            Set
                Me.m_arrJobCodesField = value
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
        
        Public Property m_szEmployeeName() As String
            Get
                Return Me.m_szEmployeeNameField
            End Get
            Set
                Me.m_szEmployeeNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' m_dRate and m_dHoursWorked are Double, so a value such as 7.1 is stored approximately.
        ''' Compare them with a tolerance, not with =, and expect small rounding in anything
        ''' multiplied from them.
        ''' </summary>
        Public Property m_dRate() As Double
            Get
                Return Me.m_dRateField
            End Get
            Set
                Me.m_dRateField = value
            End Set
        End Property
        
        Public Property m_dHoursWorked() As Double
            Get
                Return Me.m_dHoursWorkedField
            End Get
            Set
                Me.m_dHoursWorkedField = value
            End Set
        End Property
        
        Public Property m_bManualEntry() As Boolean
            Get
                Return Me.m_bManualEntryField
            End Get
            Set
                Me.m_bManualEntryField = value
            End Set
        End Property
        
        Public Property m_iUnsocialStartTime() As Integer
            Get
                Return Me.m_iUnsocialStartTimeField
            End Get
            Set
                Me.m_iUnsocialStartTimeField = value
            End Set
        End Property
        
        Public Property m_iUnsocialEndTime() As Integer
            Get
                Return Me.m_iUnsocialEndTimeField
            End Get
            Set
                Me.m_iUnsocialEndTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference and Nothing rules as m_arrJobCodes. An empty break list can arrive as
        ''' Nothing, not as a zero-length array.
        ''' </summary>
        Public Property m_arrBreaks() As cBreakInBreakOutRec()
            Get
                Return Me.m_arrBreaksField
            End Get
            Set
                Me.m_arrBreaksField = value
            End Set
        End Property
        
        Public Property m_bRotaError() As Boolean
            Get
                Return Me.m_bRotaErrorField
            End Get
            Set
                Me.m_bRotaErrorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each break time is split into six Integer parts, and nothing here checks their range. An
    ''' unset break has all twelve parts at 0, and New Date(0, 0, 0, 0, 0, 0) throws
    ''' ArgumentOutOfRangeException, so check for zero parts before building a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cBreakInBreakOutRec
        
        ''' <summary>
        ''' The parts are declared day, month, year, which is the reverse of the Date(year, month,
        ''' day, hour, minute, second) constructor. Passing them in declared order puts the day in
        ''' the year slot, so map each part to its argument by name.
        ''' </summary>
        Private m_iBreakInDayField As Integer
        
        Private m_iBreakInMonthField As Integer
        
        Private m_iBreakInYearField As Integer
        
        ''' <summary>
        ''' No range is enforced. An hour of 24 or a minute of 60 is stored, but the Date
        ''' constructor throws ArgumentOutOfRangeException for either.
        ''' </summary>
        Private m_iBreakInHourField As Integer
        
        Private m_iBreakInMinField As Integer
        
        Private m_iBreakInSecField As Integer
        
        ''' <summary>
        ''' Break-out parts are independent of the break-in parts. Nothing makes the out time later
        ''' than the in time, so a duration built from them can come out negative.
        ''' </summary>
        Private m_iBreakOutDayField As Integer
        
        ''' <summary>
        ''' Whether a day is valid depends on the month and year together. Day 29 with month 2 is
        ''' accepted only in a leap year, so checking each part's range on its own is not enough
        ''' before building a Date.
        ''' </summary>
        Private m_iBreakOutMonthField As Integer
        
        Private m_iBreakOutYearField As Integer
        
        Private m_iBreakOutHourField As Integer
        
        Private m_iBreakOutMinField As Integer
        
        Private m_iBreakOutSecField As Integer
        
        ''' <summary>
        ''' Like every part here, this Integer is 0 when its element is absent. That 0 cannot be
        ''' told apart from a sent 0, and it lies outside the valid day range of 1 to 31.
        ''' </summary>
        Public Property m_iBreakInDay() As Integer
            Get
                Return Me.m_iBreakInDayField
            End Get
            Set
                Me.m_iBreakInDayField = value
            End Set
        End Property
        
        Public Property m_iBreakInMonth() As Integer
            Get
                Return Me.m_iBreakInMonthField
            End Get
            Set
                Me.m_iBreakInMonthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date constructor accepts years 1 to 9999 only. An Integer allows far more, and
        ''' nothing here limits it.
        ''' </summary>
        Public Property m_iBreakInYear() As Integer
            Get
                Return Me.m_iBreakInYearField
            End Get
            Set
                Me.m_iBreakInYearField = value
            End Set
        End Property
        
        Public Property m_iBreakInHour() As Integer
            Get
                Return Me.m_iBreakInHourField
            End Get
            Set
                Me.m_iBreakInHourField = value
            End Set
        End Property
        
        Public Property m_iBreakInMin() As Integer
            Get
                Return Me.m_iBreakInMinField
            End Get
            Set
                Me.m_iBreakInMinField = value
            End Set
        End Property
        
        Public Property m_iBreakInSec() As Integer
            Get
                Return Me.m_iBreakInSecField
            End Get
            Set
                Me.m_iBreakInSecField = value
            End Set
        End Property
        
        Public Property m_iBreakOutDay() As Integer
            Get
                Return Me.m_iBreakOutDayField
            End Get
            Set
                Me.m_iBreakOutDayField = value
            End Set
        End Property
        
        Public Property m_iBreakOutMonth() As Integer
            Get
                Return Me.m_iBreakOutMonthField
            End Get
            Set
                Me.m_iBreakOutMonthField = value
            End Set
        End Property
        
        Public Property m_iBreakOutYear() As Integer
            Get
                Return Me.m_iBreakOutYearField
            End Get
            Set
                Me.m_iBreakOutYearField = value
            End Set
        End Property
        
        Public Property m_iBreakOutHour() As Integer
            Get
                Return Me.m_iBreakOutHourField
            End Get
            Set
                Me.m_iBreakOutHourField = value
            End Set
        End Property
        
        Public Property m_iBreakOutMin() As Integer
            Get
                Return Me.m_iBreakOutMinField
            End Get
            Set
                Me.m_iBreakOutMinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The twelve parts travel as twelve separate elements. A partial message can set some
        ''' parts and leave the rest at 0, giving a mix such as a valid hour with a zero day.
        ''' </summary>
        Public Property m_iBreakOutSec() As Integer
            Get
                Return Me.m_iBreakOutSecField
            End Get
            Set
                Me.m_iBreakOutSecField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of a time and attendance fetch. The status is in m_eErrorCode, the text is in
    ''' m_szMessage and the records are in m_arrRecs. m_arrRecs stays Nothing when no records
    ''' element is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cGetTARecordsResult
        
        ''' <summary>
        ''' The text has no tie to m_eErrorCode. Read the status to decide success, and use this
        ''' text only to describe it.
        ''' </summary>
        Private m_szMessageField As String
        
        ''' <summary>
        ''' An absent status element leaves the field at the enum's value 0, whichever member that
        ''' is in eNumErrorStatus. A truncated reply is therefore read as that status.
        ''' </summary>
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' Each record in the array keeps its own job code and break arrays by reference. Copying
        ''' this array, for example with Clone, copies only the references, not the records.
        ''' </summary>
        Private m_arrRecsField() As cTimeAttendanceRec
        
        Public Property m_szMessage() As String
            Get
                Return Me.m_szMessageField
            End Get
            Set
                Me.m_szMessageField = value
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
        
        Public Property m_arrRecs() As cTimeAttendanceRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Clerk lookup result. Members whose elements are absent keep their defaults, 0 for m_lClerkID
    ''' and Nothing for the strings, so check m_bError before reading them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cGetClerkDetailsResult
        
        ''' <summary>
        ''' The flag and m_szError are independent members. True with no text, and False with text
        ''' present, can both occur in a received result.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Zero is the default, so an absent element cannot be told apart from a clerk number sent
        ''' as 0.
        ''' </summary>
        Private m_lClerkIDField As Long
        
        Private m_szClerkDescField As String
        
        ''' <summary>
        ''' Named m_szEmployeeCode here, while the time record names its String identifier
        ''' m_szEmployeeID. The element names differ, so the two types do not map onto each other by
        ''' name.
        ''' </summary>
        Private m_szEmployeeCodeField As String
        
        Private m_szEmployeeNameField As String
        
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
        
        Public Property m_lClerkID() As Long
            Get
                Return Me.m_lClerkIDField
            End Get
            Set
                Me.m_lClerkIDField = value
            End Set
        End Property
        
        Public Property m_szClerkDesc() As String
            Get
                Return Me.m_szClerkDescField
            End Get
            Set
                Me.m_szClerkDescField = value
            End Set
        End Property
        
        Public Property m_szEmployeeCode() As String
            Get
                Return Me.m_szEmployeeCodeField
            End Get
            Set
                Me.m_szEmployeeCodeField = value
            End Set
        End Property
        
        Public Property m_szEmployeeName() As String
            Get
                Return Me.m_szEmployeeNameField
            End Get
            Set
                Me.m_szEmployeeNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-location entry of a reservation import result. m_dtDateImported follows the
    ''' Date.MinValue rule noted on cTimeAttendanceRec when it is not sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cRezDataImportResultRec
        
        ''' <summary>
        ''' Nothing checks for duplicates, so two entries in m_arrResults can carry the same
        ''' location text.
        ''' </summary>
        Private m_szLocationField As String
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' In Visual Basic, Nothing for a Date is Date.MinValue. Testing the value with = Nothing
        ''' and with = Date.MinValue therefore gives the same result.
        ''' </summary>
        Private m_dtDateImportedField As Date
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The enum rule noted on cTimeAttendanceRec applies here too. A value that names no
        ''' eRoomsSystem member fails the whole import result, not only this entry.
        ''' </summary>
        Private m_eRoomsTypeField As eRoomsSystem
        
        ''' <summary>
        ''' Kept as a String. Nothing here parses it or checks it against Uri rules, so a malformed
        ''' value fails only where it is later used.
        ''' </summary>
        Private m_szURLField As String
        
        Private m_szUserNameField As String
        
        Private m_szPasswordField As String
        
        Public Property m_szLocation() As String
            Get
                Return Me.m_szLocationField
            End Get
            Set
                Me.m_szLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry carries its own status value, separate from the overall flag on
        ''' cRezDataImportResult.
        ''' </summary>
        Public Property m_eErrorCode() As eNumErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_dtDateImported() As Date
            Get
                Return Me.m_dtDateImportedField
            End Get
            Set
                Me.m_dtDateImportedField = value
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
        
        Public Property m_eRoomsType() As eRoomsSystem
            Get
                Return Me.m_eRoomsTypeField
            End Get
            Set
                Me.m_eRoomsTypeField = value
            End Set
        End Property
        
        Public Property m_szURL() As String
            Get
                Return Me.m_szURLField
            End Get
            Set
                Me.m_szURLField = value
            End Set
        End Property
        
        Public Property m_szUserName() As String
            Get
                Return Me.m_szUserNameField
            End Get
            Set
                Me.m_szUserNameField = value
            End Set
        End Property
        
        Public Property m_szPassword() As String
            Get
                Return Me.m_szPasswordField
            End Get
            Set
                Me.m_szPasswordField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The overall m_bError sits beside per-location entries, and each entry carries its own
    ''' m_eErrorCode. A False m_bError therefore does not by itself show that every entry in
    ''' m_arrResults succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cRezDataImportResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' To find failed locations, first check the array for Nothing, then loop over the entries
        ''' and check each m_eErrorCode.
        ''' </summary>
        Private m_arrResultsField() As cRezDataImportResultRec
        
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
        
        Public Property m_arrResults() As cRezDataImportResultRec()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One stock-taking recipe line. m_dProdSize with m_szProdUnit and m_dRSize with m_szRUnit are
    ''' independent size and unit pairs, and nothing in this class converts between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTakerRecipeRec
        
        ''' <summary>
        ''' A plain Long holding a category number. Nothing here checks that a cCategoryRec with the
        ''' same number exists.
        ''' </summary>
        Private m_lCategoryField As Long
        
        ''' <summary>
        ''' Nothing here keeps the pair of m_lRecipeNum and m_lLineNum unique across entries, so
        ''' duplicates are stored as sent.
        ''' </summary>
        Private m_lRecipeNumField As Long
        
        Private m_szDescriptionField As String
        
        Private m_lLineNumField As Long
        
        ''' <summary>
        ''' Defaults to 0 when its element is absent. m_dRSize / m_dProdSize then gives Infinity, or
        ''' NaN when m_dRSize is also 0, instead of throwing.
        ''' </summary>
        Private m_dProdSizeField As Double
        
        Private m_szProdUnitField As String
        
        Private m_dRSizeField As Double
        
        Private m_szRUnitField As String
        
        ''' <summary>
        ''' Held as a String, so leading zeros survive. Converting it to a number drops them:
        ''' "00123" becomes 123, and two different codes can then compare equal.
        ''' </summary>
        Private m_szBarCodeField As String
        
        Private m_bisStockTakeRecipeField As Boolean
        
        Private m_binUseField As Boolean
        
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
            End Set
        End Property
        
        Public Property m_lRecipeNum() As Long
            Get
                Return Me.m_lRecipeNumField
            End Get
            Set
                Me.m_lRecipeNumField = value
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
        
        Public Property m_lLineNum() As Long
            Get
                Return Me.m_lLineNumField
            End Get
            Set
                Me.m_lLineNumField = value
            End Set
        End Property
        
        Public Property m_dProdSize() As Double
            Get
                Return Me.m_dProdSizeField
            End Get
            Set
                Me.m_dProdSizeField = value
            End Set
        End Property
        
        Public Property m_szProdUnit() As String
            Get
                Return Me.m_szProdUnitField
            End Get
            Set
                Me.m_szProdUnitField = value
            End Set
        End Property
        
        Public Property m_dRSize() As Double
            Get
                Return Me.m_dRSizeField
            End Get
            Set
                Me.m_dRSizeField = value
            End Set
        End Property
        
        Public Property m_szRUnit() As String
            Get
                Return Me.m_szRUnitField
            End Get
            Set
                Me.m_szRUnitField = value
            End Set
        End Property
        
        Public Property m_szBarCode() As String
            Get
                Return Me.m_szBarCodeField
            End Get
            Set
                Me.m_szBarCodeField = value
            End Set
        End Property
        
        Public Property m_bisStockTakeRecipe() As Boolean
            Get
                Return Me.m_bisStockTakeRecipeField
            End Get
            Set
                Me.m_bisStockTakeRecipeField = value
            End Set
        End Property
        
        Public Property m_binUse() As Boolean
            Get
                Return Me.m_binUseField
            End Get
            Set
                Me.m_binUseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Batched result. The same five members (m_bError, m_szError, m_lLastID, m_bEOF, m_arrRecs)
    ''' appear again in the tax rate, location, unit, sub-category and category results. The classes
    ''' share no base type, so each one must be read through its own type. m_arrRecs is Nothing when
    ''' the response has no records element, so check it before looping even when m_bError is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetRecipesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The sender fills this value, and this class never computes it from m_arrRecs. It need
        ''' not equal any member of the last record received.
        ''' </summary>
        Private m_lLastIDField As Long
        
        ''' <summary>
        ''' Defaults to False when the element is absent. A caller that repeats its request until
        ''' m_bEOF is True never stops if the element keeps missing, so the loop needs another exit
        ''' condition too.
        ''' </summary>
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cStockTakerRecipeRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cStockTakerRecipeRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Block data arrives as a String array alongside m_lExpectedBlocks and m_lCurrentEndBlock.
    ''' Nothing here checks that the length of m_arrData agrees with either count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cGetStockTakerDataResult
        
        ''' <summary>
        ''' Uses eNumStockTakerErrorCodes, not the eNumErrorStatus of the other results. Values from
        ''' the two enums cannot be compared directly.
        ''' </summary>
        Private m_eErrorCodeField As eNumStockTakerErrorCodes
        
        ''' <summary>
        ''' A Long, while an array length is an Integer. A count above 2147483647 can be stored here
        ''' but can never match m_arrData.Length, and CInt on it throws OverflowException.
        ''' </summary>
        Private m_lExpectedBlocksField As Long
        
        ''' <summary>
        ''' Each item is written as a child element named string inside the wrapper. An item that is
        ''' Nothing is written as a nil element and comes back as Nothing, so check items as well as
        ''' the array.
        ''' </summary>
        Private m_arrDataField() As String
        
        ''' <summary>
        ''' Stored as given, beside the expected count. This class derives neither value from the
        ''' other or from the array.
        ''' </summary>
        Private m_lCurrentEndBlockField As Long

        Public Property m_eErrorCode() As eNumStockTakerErrorCodes
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
            End Set
        End Property
        
        Public Property m_lExpectedBlocks() As Long
            Get
                Return Me.m_lExpectedBlocksField
            End Get
            Set
                Me.m_lExpectedBlocksField = value
            End Set
        End Property
        
        Public Property m_arrData() As String()
            Get
                Return Me.m_arrDataField
            End Get
            Set
                Me.m_arrDataField = value
            End Set
        End Property
        
        Public Property m_lCurrentEndBlock() As Long
            Get
                Return Me.m_lCurrentEndBlockField
            End Get
            Set
                Me.m_lCurrentEndBlockField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Tax rate row. Every member is Decimal, Long, Short or String, with no arrays, so the
    ''' serializer creates a separate object for each received row and rows never share state after
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cTaxRatesRec
        
        ''' <summary>
        ''' m_nAddOn and AddOn are separate fields with separate XML elements, and so is each m_d
        ''' subtotal or tax member and its counterpart without the prefix. Setting one never changes
        ''' the other, so both members of a pair must be set for them to agree.
        ''' </summary>
        Private m_nAddOnField As Short
        
        ''' <summary>
        ''' Decimal arithmetic keeps scale: 100D * 0.175D gives 17.500, not 17.5. The serializer
        ''' writes those trailing zeros, although 17.500D = 17.5D is still True.
        ''' </summary>
        Private m_dAddOnTaxableSubtotalField As Decimal
        
        Private m_dNonAddTaxableSubtotalField As Decimal
        
        ''' <summary>
        ''' Nothing here computes a total from a subtotal and TaxRate. Each total is whatever was
        ''' last assigned, so recompute it whenever a subtotal or the rate changes.
        ''' </summary>
        Private m_dTotalAddOnTaxField As Decimal
        
        Private m_dTotalNonAddOnTaxField As Decimal
        
        ''' <summary>
        ''' From here on the properties have no m_ prefix. The serializer takes element names from
        ''' property names, so these travel as TaxNo, Description and so on, and renaming any of
        ''' them changes the XML the service receives.
        ''' </summary>
        Private taxNoField As Long
        
        Private descriptionField As String
        
        ''' <summary>
        ''' This type does not fix the scale of the rate. Both 0.175 and 17.5 are valid Decimals, so
        ''' check the form existing data uses before multiplying.
        ''' </summary>
        Private taxRateField As Decimal
        
        ''' <summary>
        ''' A Long code. Nothing here maps it to a MidpointRounding value or checks its range.
        ''' </summary>
        Private roundMethodField As Long
        
        Private minValField As Decimal
        
        Private shiftTaxRate1Field As Decimal
        
        Private shiftTaxRate2Field As Decimal
        
        Private shiftTaxRate3Field As Decimal
        
        Private shiftTaxRate4Field As Decimal
        
        ''' <summary>
        ''' Stored as a single Long. Nothing here names, masks or checks any of its bits.
        ''' </summary>
        Private flags1Field As Long
        
        ''' <summary>
        ''' Worked example of the Short limit: under Option Strict Off, assigning the Integer 40000
        ''' to AddOn compiles but throws OverflowException at run time.
        ''' </summary>
        Private addOnField As Short
        
        Private addOnTaxableSubtotalField As Decimal
        
        Private nonAddTaxableSubtotalField As Decimal
        
        Private totalAddOnTaxField As Decimal
        
        Private totalNonAddOnTaxField As Decimal
        
        Private exportRefField As String
        
        Public Property m_nAddOn() As Short
            Get
                Return Me.m_nAddOnField
            End Get
            Set
                Me.m_nAddOnField = value
            End Set
        End Property
        
        Public Property m_dAddOnTaxableSubtotal() As Decimal
            Get
                Return Me.m_dAddOnTaxableSubtotalField
            End Get
            Set
                Me.m_dAddOnTaxableSubtotalField = value
            End Set
        End Property
        
        Public Property m_dNonAddTaxableSubtotal() As Decimal
            Get
                Return Me.m_dNonAddTaxableSubtotalField
            End Get
            Set
                Me.m_dNonAddTaxableSubtotalField = value
            End Set
        End Property
        
        Public Property m_dTotalAddOnTax() As Decimal
            Get
                Return Me.m_dTotalAddOnTaxField
            End Get
            Set
                Me.m_dTotalAddOnTaxField = value
            End Set
        End Property
        
        Public Property m_dTotalNonAddOnTax() As Decimal
            Get
                Return Me.m_dTotalNonAddOnTaxField
            End Get
            Set
                Me.m_dTotalNonAddOnTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxNo and RoundMethod are Long, while AddOn is Short. Each type sets the range its
        ''' element accepts on the wire.
        ''' </summary>
        Public Property TaxNo() As Long
            Get
                Return Me.taxNoField
            End Get
            Set
                Me.taxNoField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxRate and the other tax members are Decimal, so a fraction such as 0.175 is held
        ''' exactly, unlike the Double sizes and rates in the other records.
        ''' </summary>
        Public Property TaxRate() As Decimal
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property
        
        Public Property RoundMethod() As Long
            Get
                Return Me.roundMethodField
            End Get
            Set
                Me.roundMethodField = value
            End Set
        End Property
        
        Public Property MinVal() As Decimal
            Get
                Return Me.minValField
            End Get
            Set
                Me.minValField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four shift rates are separate properties, not an array. Adding a fifth means adding
        ''' a new property and a new element.
        ''' </summary>
        Public Property ShiftTaxRate1() As Decimal
            Get
                Return Me.shiftTaxRate1Field
            End Get
            Set
                Me.shiftTaxRate1Field = value
            End Set
        End Property
        
        Public Property ShiftTaxRate2() As Decimal
            Get
                Return Me.shiftTaxRate2Field
            End Get
            Set
                Me.shiftTaxRate2Field = value
            End Set
        End Property
        
        Public Property ShiftTaxRate3() As Decimal
            Get
                Return Me.shiftTaxRate3Field
            End Get
            Set
                Me.shiftTaxRate3Field = value
            End Set
        End Property
        
        Public Property ShiftTaxRate4() As Decimal
            Get
                Return Me.shiftTaxRate4Field
            End Get
            Set
                Me.shiftTaxRate4Field = value
            End Set
        End Property
        
        Public Property Flags1() As Long
            Get
                Return Me.flags1Field
            End Get
            Set
                Me.flags1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short limits AddOn and m_nAddOn to -32768 through 32767. A larger value in the XML makes
        ''' deserialization fail.
        ''' </summary>
        Public Property AddOn() As Short
            Get
                Return Me.addOnField
            End Get
            Set
                Me.addOnField = value
            End Set
        End Property
        
        Public Property AddOnTaxableSubtotal() As Decimal
            Get
                Return Me.addOnTaxableSubtotalField
            End Get
            Set
                Me.addOnTaxableSubtotalField = value
            End Set
        End Property
        
        Public Property NonAddTaxableSubtotal() As Decimal
            Get
                Return Me.nonAddTaxableSubtotalField
            End Get
            Set
                Me.nonAddTaxableSubtotalField = value
            End Set
        End Property
        
        Public Property TotalAddOnTax() As Decimal
            Get
                Return Me.totalAddOnTaxField
            End Get
            Set
                Me.totalAddOnTaxField = value
            End Set
        End Property
        
        Public Property TotalNonAddOnTax() As Decimal
            Get
                Return Me.totalNonAddOnTaxField
            End Get
            Set
                Me.totalNonAddOnTaxField = value
            End Set
        End Property
        
        Public Property ExportRef() As String
            Get
                Return Me.exportRefField
            End Get
            Set
                Me.exportRefField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The serializer builds each cTaxRatesRec entry as a separate object. Changing one entry in
    ''' m_arrRecs never changes another, unless the caller has placed the same reference in two
    ''' slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetTaxRatesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cTaxRatesRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cTaxRatesRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetLocationsResult
        
        ''' <summary>
        ''' This class does not clear the array when the flag is set, so m_bError True with records
        ''' present can occur. Decide on the flag first.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cLocationRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cLocationRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' m_dUnitFactor is a Double that defaults to 0 when its element is absent. Dividing a Double
    ''' by 0 returns Infinity or NaN instead of throwing, so a missing factor can spread silently
    ''' through any conversion that divides by it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cUnitsRec
        
        ''' <summary>
        ''' Compared with =, names and types are case-sensitive under Option Compare Binary, so two
        ''' spellings that differ only in case count as different units.
        ''' </summary>
        Private m_szUnitNameField As String
        
        Private m_szUnitTypeField As String
        
        ''' <summary>
        ''' Worked example: with a factor of 1000, dividing 2500 by it gives 2.5. With the default 0
        ''' the same division gives Infinity, and 0 / 0 gives NaN, which compares unequal even to
        ''' itself.
        ''' </summary>
        Private m_dUnitFactorField As Double
        
        Public Property m_szUnitName() As String
            Get
                Return Me.m_szUnitNameField
            End Get
            Set
                Me.m_szUnitNameField = value
            End Set
        End Property
        
        Public Property m_szUnitType() As String
            Get
                Return Me.m_szUnitTypeField
            End Get
            Set
                Me.m_szUnitTypeField = value
            End Set
        End Property
        
        Public Property m_dUnitFactor() As Double
            Get
                Return Me.m_dUnitFactorField
            End Get
            Set
                Me.m_dUnitFactorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each cUnitsRec in a batch carries its own factor. Check every entry's m_dUnitFactor for 0,
    ''' not just the first, before dividing by it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetUnitsResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cUnitsRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cUnitsRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' m_lCategory and m_lSubCategory are plain Long values. Nothing here checks that the category
    ''' exists among the cCategoryRec records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cSubCategoryRec
        
        Private m_lCategoryField As Long
        
        ''' <summary>
        ''' Nothing here shows whether this number is unique on its own or only within m_lCategory.
        ''' A lookup keyed on both values does not depend on which holds.
        ''' </summary>
        Private m_lSubCategoryField As Long
        
        Private m_szDescriptionField As String
        
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
            End Set
        End Property
        
        Public Property m_lSubCategory() As Long
            Get
                Return Me.m_lSubCategoryField
            End Get
            Set
                Me.m_lSubCategoryField = value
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
    ''' Each entry repeats its own m_lCategory, so one batch can mix sub-categories of several
    ''' categories, with nothing grouping them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetSubCategoriesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cSubCategoryRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cSubCategoryRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Minimal category row of a Long number and a description. cSubCategoryRec and
    ''' cStockTakerRecipeRec have members with the same name, m_lCategory, but nothing in this code
    ''' links them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cCategoryRec
        
        ''' <summary>
        ''' Compared as a number. Comparing a Long with an Integer widens the Integer first, so 5L =
        ''' 5 is True.
        ''' </summary>
        Private m_lCategoryField As Long
        
        Private m_szDescriptionField As String
        
        Public Property m_lCategory() As Long
            Get
                Return Me.m_lCategoryField
            End Get
            Set
                Me.m_lCategoryField = value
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
    ''' Like every result here, its members fall back to False, Nothing and 0 when absent. An empty
    ''' result element therefore reads as m_bError False with m_arrRecs Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.example/")>  _
    Public Class cStockTaker_GetCategoriesResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Zero is the default, so an absent element reads the same as a value sent as 0.
        ''' </summary>
        Private m_lLastIDField As Long
        
        Private m_bEOFField As Boolean
        
        Private m_arrRecsField() As cCategoryRec
        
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
        
        Public Property m_lLastID() As Long
            Get
                Return Me.m_lLastIDField
            End Get
            Set
                Me.m_lLastIDField = value
            End Set
        End Property
        
        Public Property m_bEOF() As Boolean
            Get
                Return Me.m_bEOFField
            End Get
            Set
                Me.m_bEOFField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cCategoryRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
    End Class
End Namespace
