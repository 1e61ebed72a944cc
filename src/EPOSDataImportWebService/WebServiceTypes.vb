' Brings in XmlType, which each class below uses to put its XML element names in the service's
' namespace so that the XML written and read by XmlSerializer matches the web service's messages.
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService

    ''' <summary>
    ''' Result of building a transaction from a journal. XmlSerializer writes each public read-write
    ''' property as a child element named exactly after the property, in declaration order, so
    ''' renaming or reordering a property changes the XML callers parse. DebuggerStepThrough makes
    ''' the debugger step over these accessors, and Serializable also allows runtime serialization.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cBuildTXNFromJNLResult
        ''' <summary>
        ''' A Boolean value type is always written and reads as false when the element is absent, so
        ''' a missing element looks like success; m_szError carries the text that goes with it.
        ''' </summary>
        Public Property m_bError As Boolean
        ''' <summary>
        ''' XmlSerializer omits a String property left as Nothing, so a reader gets Nothing rather
        ''' than an empty string for an unset message.
        ''' </summary>
        Public Property m_szError As String
    End Class
    ''' <summary>
    ''' Reprocess result: an overall status and message, plus one record per file handled in
    ''' m_arrRecs.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cReProcessJournalFileResult
        Public Property m_szMessage As String
        ''' <summary>
        ''' eNumErrorStatus values serialize by member name, so renaming an enum member changes the
        ''' XML existing callers expect.
        ''' </summary>
        Public Property m_eErrorCode As eNumErrorStatus
        ''' <summary>
        ''' An array serializes as a wrapper element with one child per
        ''' cReProcessJournalFileResultRec; Nothing omits the wrapper, while an empty array writes
        ''' an empty wrapper, so a reader can meet either form for "no records".
        ''' </summary>
        Public Property m_arrRecs As cReProcessJournalFileResultRec()
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cReProcessJournalFileResultRec
        Public Property m_szLocation As String
        Public Property m_iTerminal As Integer
        Public Property m_szError As String
        Public Property m_szFile As String
        Public Property m_eResult As eNumErrorStatus
        ''' <summary>
        ''' Long maps to xsd:long, which holds file sizes above 2,147,483,647, the largest Integer.
        ''' </summary>
        Public Property m_lFileSize As Long
        ''' <summary>
        ''' Date is a value type and is always written; a value never set goes out as
        ''' 0001-01-01T00:00:00.
        ''' </summary>
        Public Property m_dtDate As Date
    End Class
    ''' <summary>
    ''' Self-test result: version text, separate status and message pairs for company and location,
    ''' and two Boolean flags for credentials and till authorisation.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cServiceTestResult
        Public Property m_szVersion As String
        ''' <summary>
        ''' Each status pairs with the message that follows it, m_eCompanyError with
        ''' m_szCompanyError and m_eLocationError with m_szLocationError, so the two checks report
        ''' independently in one reply.
        ''' </summary>
        Public Property m_eCompanyError As eNumErrorStatus
        Public Property m_szCompanyError As String
        Public Property m_eLocationError As eNumErrorStatus
        Public Property m_szLocationError As String
        Public Property m_bWebServiceCredentialsValid As Boolean
        Public Property m_bTillIsAuthed As Boolean
    End Class
    ''' <summary>
    ''' Till authorisation result; m_bAlreadyAuthed is carried separately from the error pair, so
    ''' one reply can report both.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cAuthTillResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
        Public Property m_bAlreadyAuthed As Boolean
    End Class
    ''' <summary>
    ''' Status and message plus two numeric results, a Long and a Double, which serialize as
    ''' xsd:long and xsd:double.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cPosLinkJournalResult
        Public Property m_eErrorCode As eNumErrorStatus
        Public Property m_szMessage As String
        Public Property m_lRCountAdjust As Long
        Public Property m_dMediaTotal As Double
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cExportMenuResult
        Public Property m_bError As Boolean
        Public Property m_szMsg As String
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cGetCustomerFeedBackIDResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
        Public Property m_lID As Long
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cSendBillTransactionResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
    End Class
    ''' <summary>
    ''' Unlike most results here, the error code is a plain Integer instead of eNumErrorStatus, so
    ''' it serializes as a number rather than a member name.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cReceiveKVDataResult
        Public Property m_iErrorCode As Integer
        Public Property m_szError As String
    End Class
    ''' <summary>
    ''' Declared as a class, not an enum, holding a status code and message, so it serializes as an
    ''' element with two children rather than as a single value.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class eNumReturnStatus
        Public Property m_eErrorCode As eNumErrorStatus
        Public Property m_szMessage As String
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cRemovePaidInPaidOutResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cClockOffByIDResult
        Public Property m_eErrorCode As eNumErrorStatus
        Public Property m_szMessage As String
        ''' <summary>
        ''' The nested cTimeAttendanceRec is written as a child element holding that type's own
        ''' properties; Nothing omits it entirely.
        ''' </summary>
        Public Property m_objRec As cTimeAttendanceRec
    End Class

    ''' <summary>
    ''' Comparison result using the Boolean and string error pair, with one cPluSeatAreaRec per
    ''' difference found in m_arrRecs.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cComparePluSeatAreaResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
        Public Property m_arrRecs As cPluSeatAreaRec()
    End Class

    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cPluSeatAreaRec
        Public Property m_szLocation As String
        Public Property m_iTill As Integer
        Public Property m_dtDate As Date
        ''' <summary>
        ''' Declared as Integer, so it serializes as xsd:int and holds values up to 2,147,483,647.
        ''' </summary>
        Public Property m_lPluNo As Integer
        ''' <summary>
        ''' A Double, so the difference can be fractional or negative.
        ''' </summary>
        Public Property m_dDiff As Double
        Public Property m_lSeatingArea As Long
    End Class
    ''' <summary>
    ''' Has the same status, message and record-array layout as cReProcessJournalFileResult, reusing
    ''' its record type, and adds two Double values.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cCompareMediaResult
        Public Property m_szMessage As String
        Public Property m_eErrorCode As eNumErrorStatus
        Public Property m_arrRecs As cReProcessJournalFileResultRec()
        Public Property m_dVal1 As Double
        Public Property m_dVal2 As Double
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cAddSalesFromJournalResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cKVStatsPollResult
        Public Property m_bError As Boolean
        Public Property m_szError As String
    End Class
    ''' <summary>
    ''' One header record keyed by company, location, the three business-date parts and m_lKVNumber.
    ''' Its line-level data is in cKVStatDetailRec, which has no key fields of its own.
    ''' </summary>
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cKVStatHeaderRec
        Public Property m_szCompanyCode As String
        Public Property m_szLocationCode As String
        Public Property m_bIsDelete As Boolean
        ''' <summary>
        ''' The business date arrives as three separate Integer elements rather than a Date, so no
        ''' time-of-day or time-zone conversion is applied to it.
        ''' </summary>
        Public Property m_iBusDay As Integer
        Public Property m_iBusMonth As Integer
        Public Property m_iBusYear As Integer
        Public Property m_lKVNumber As Long
        Public Property m_lOrderNo As Long
        Public Property m_lHourSlot As Long
        ''' <summary>
        ''' These three Date properties are always serialized; an unset one reads back as the
        ''' minimum Date value rather than being absent.
        ''' </summary>
        Public Property m_dtDateTimeIn As Date
        Public Property m_dtDateTimeComplete As Date
        Public Property m_dtDateTimeFirstOut As Date
        ''' <summary>
        ''' Minutes held as a Double allow fractions, for example 2.5 for two minutes thirty
        ''' seconds.
        ''' </summary>
        Public Property m_dFirstOutMins As Double
        Public Property m_lTillNo As Long
        Public Property m_szClerk As String
        Public Property m_bTraining As Boolean
        Public Property m_lTrackType As Integer
        Public Property m_lTrackOffset As Long
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cKVStatDetailRec
        Public Property m_lLineNo As Long
        Public Property m_lLineType As Integer
        Public Property m_lOffset As Long
        Public Property m_szDescription As String
        Public Property m_dtDateTimeComplete As Date
        ''' <summary>
        ''' Fractional minutes, as in the header's m_dFirstOutMins.
        ''' </summary>
        Public Property m_dCompleteMins As Double
        Public Property m_lKPCategory As Long
        Public Property m_bErrorCorrected As Boolean
        Public Property m_bRefunded As Boolean
        Public Property m_bCondiment As Boolean
        Public Property m_lPriceLevel As Long
        Public Property m_lQty As Long
    End Class
    <Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.9032.0"), DebuggerStepThrough(), System.ComponentModel.DesignerCategory("code"), XmlType([Namespace]:="http://server1.epos-service.example/")>
    Public Class cKVStatRec
        Public Property m_szCompanyCode As String
        Public Property m_szLocationCode As String
        Public Property m_bDeleteAllFirst As Boolean
        Public Property m_iBusDay As Integer
        Public Property m_iBusMonth As Integer
        Public Property m_iBusYear As Integer
        Public Property m_lKVNumber As Long
        Public Property m_lInterval As Long
        Public Property m_lStartHour As Long
        Public Property m_lEndHour As Long
        Public Property m_lTotalOrders As Long
        Public Property m_lTotalCompleted As Long
        Public Property m_lAverageTimeMins As Long
        Public Property m_lAverageTimeSeconds As Long
        Public Property m_lCounter1 As Long
        Public Property m_lCounter2 As Long
        Public Property m_lCounter3 As Long
        Public Property m_lCounter4 As Long
        Public Property m_lCounter5 As Long
        ''' <summary>
        ''' Appears just before the m_lHOUR_ group and is serialized as its own element, separate
        ''' from m_lStartHour and m_lEndHour.
        ''' </summary>
        Public Property m_lHourOffset As Long
        Public Property m_lHOUR_TotalOrders As Long
        Public Property m_lHOUR_TotalCompleted As Long
        Public Property m_lHOUR_AverageTimeMins As Long
        Public Property m_lHOUR_AverageTimeSeconds As Long
        Public Property m_lHOUR_Counter1 As Long
        Public Property m_lHOUR_Counter2 As Long
        Public Property m_lHOUR_Counter3 As Long
        Public Property m_lHOUR_Counter4 As Long
        Public Property m_lHOUR_Counter5 As Long
    End Class

End Namespace
