' Client-side SOAP proxy code and data classes for a web service. EPOSDataImport extends
' SoapHttpClientProtocol: GetResAnalysisCodesAsync hands its arguments to the base InvokeAsync,
' the base class calls back into OnGetResAnalysisCodesOperationCompleted, and that raises
' GetResAnalysisCodesCompleted to subscribers. The remaining classes hold property values only.
' XmlSerializer fills them from SOAP messages, or writes them out, under the namespace given by
' each XmlType attribute. Several results pair an error flag or status enum and a message with
' counts, totals or arrays of other classes declared here, such as cGetCurrencyRatesResult holding
' cExchRateRec items.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion delegate. It stays Nothing until the first GetResAnalysisCodesAsync
        ''' call creates it, and is reused after that, so every later call hands InvokeAsync this
        ''' same callback instead of allocating a new delegate.
        ''' </summary>
        Private GetResAnalysisCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised once for each GetResAnalysisCodesAsync call when the request finishes, fails or
        ''' is cancelled. InvokeAsync captures the SynchronizationContext current when the call
        ''' starts, so a call started on a UI thread has its handlers run on that thread. A server
        ''' fault is not thrown to the caller; it arrives in e.Error, so handlers must check e.Error
        ''' and e.Cancelled themselves.
        ''' </summary>
        Public Event GetResAnalysisCodesCompleted As GetResAnalysisCodesCompletedEventHandler
        
        ''' <summary>
        ''' Starts the GetResAnalysisCodes web method and returns without waiting for the reply.
        ''' InvokeAsync matches the object array to the named method's parameters by position, so
        ''' the four strings must stay in the order shown; swapping two would send, for example, the
        ''' location as the company code. userState is passed unchanged to the completion event and
        ''' is the key that CancelAsync takes, so overlapping calls each need their own userState
        ''' object.
        ''' </summary>
        Public Overloads Sub GetResAnalysisCodesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetResAnalysisCodesOperationCompleted Is Nothing) Then
                Me.GetResAnalysisCodesOperationCompleted = AddressOf Me.OnGetResAnalysisCodesOperationCompleted
            End If
            ' InvokeAsync resolves the operation by this method-name string at run time, so a
            ' mismatch shows up only when the call is made, not when the code compiles.
            Me.InvokeAsync("GetResAnalysisCodes", New Object() {szCompanyCode, szLocation, szUserName, szPassword}, Me.GetResAnalysisCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback the base class runs when the request ends. arg arrives as the
        ''' InvokeCompletedEventArgs that InvokeAsync creates, which is what the cast below relies
        ''' on.
        ''' </summary>
        Private Sub OnGetResAnalysisCodesOperationCompleted(ByVal arg As Object)
            ' GetResAnalysisCodesCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. Testing it for Nothing skips building event arguments when no handler
            ' is attached, so a call with no subscribers ends silently, including any error it
            ' carried.
            If (Not (Me.GetResAnalysisCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded. invokeArgs.Results is never
                ' read, so no value returned by the service reaches handlers through this event.
                RaiseEvent GetResAnalysisCodesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base CancelAsync behind a method that only forwards to it. Pass the
        ''' same userState object that was given to GetResAnalysisCodesAsync to abort that pending
        ''' call.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url must be turned away here because the Uri constructor throws
            ' ArgumentNullException on Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is System.String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed strings.
            ' Nothing here catches it, so it propagates to whoever called this function.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass. Uri.Port is the port written in the url, or the scheme's
            ' default port when none is written.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cMissingRecord
        
        ''' <summary>
        ''' Holds a record type code and a 64-bit offset. XmlSerializer reads and writes this class,
        ''' like every data class here, through its public properties only. Their names become the
        ''' XML element names under the XmlType namespace, so renaming a property breaks matching
        ''' with the service's messages. The private fields are storage, although
        ''' SerializableAttribute makes field names matter to binary formatters.
        ''' </summary>
        Private m_iTypeField As Integer
        
        ''' <summary>
        ''' Long is 64-bit in Visual Basic and maps to xs:long, so an offset can exceed the 32-bit
        ''' range that m_iType, an Integer, allows.
        ''' </summary>
        Private m_iOffsetField As Long
        
        ''' <summary>
        ''' The setters in these classes accept any value without checks. XmlSerializer calls them
        ''' while reading a response, so a setter that validated and threw would make the whole
        ''' response fail to deserialize.
        ''' </summary>
        Public Property m_iType() As Integer
            Get
                Return Me.m_iTypeField
            End Get
            Set
                Me.m_iTypeField = value
            End Set
        End Property
        
        Public Property m_iOffset() As Long
            Get
                Return Me.m_iOffsetField
            End Get
            Set
                Me.m_iOffsetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cExchRateRec
        
        ''' <summary>
        ''' One exchange-rate entry. When an element is missing from the XML, the strings here stay
        ''' Nothing, the numbers stay 0 and the Boolean stays False, so a caller cannot tell a
        ''' missing value from a real zero or false.
        ''' </summary>
        Private m_szFromCurrencyCodeField As String
        
        Private m_szCodeField As String
        
        ''' <summary>
        ''' The rate is a Double (xs:double), unlike the Decimal totals in cFourthExportResult, so a
        ''' rate such as 1.1 is held only approximately.
        ''' </summary>
        Private m_dRateField As Double
        
        Private m_bManualEntryField As Boolean
        
        ''' <summary>
        ''' The last-update moment is split over six Integer members instead of one Date. Rebuilding
        ''' it with New Date(year, month, day, hour, min, sec) works only when all six were sent. An
        ''' absent month or day leaves 0, and that constructor then throws
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        Private m_iLastUpdateDayField As Integer
        
        Private m_iLastUpdateMonthField As Integer
        
        Private m_iLastUpdateYearField As Integer
        
        Private m_iLastUpdateHourField As Integer
        
        Private m_iLastUpdateMinField As Integer
        
        Private m_iLastUpdateSecField As Integer
        
        Public Property m_szFromCurrencyCode() As String
            Get
                Return Me.m_szFromCurrencyCodeField
            End Get
            Set
                Me.m_szFromCurrencyCodeField = value
            End Set
        End Property
        
        Public Property m_szCode() As String
            Get
                Return Me.m_szCodeField
            End Get
            Set
                Me.m_szCodeField = value
            End Set
        End Property
        
        Public Property m_dRate() As Double
            Get
                Return Me.m_dRateField
            End Get
            Set
                Me.m_dRateField = value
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
        
        Public Property m_iLastUpdateDay() As Integer
            Get
                Return Me.m_iLastUpdateDayField
            End Get
            Set
                Me.m_iLastUpdateDayField = value
            End Set
        End Property
        
        Public Property m_iLastUpdateMonth() As Integer
            Get
                Return Me.m_iLastUpdateMonthField
            End Get
            Set
                Me.m_iLastUpdateMonthField = value
            End Set
        End Property
        
        Public Property m_iLastUpdateYear() As Integer
            Get
                Return Me.m_iLastUpdateYearField
            End Get
            Set
                Me.m_iLastUpdateYearField = value
            End Set
        End Property
        
        Public Property m_iLastUpdateHour() As Integer
            Get
                Return Me.m_iLastUpdateHourField
            End Get
            Set
                Me.m_iLastUpdateHourField = value
            End Set
        End Property
        
        Public Property m_iLastUpdateMin() As Integer
            Get
                Return Me.m_iLastUpdateMinField
            End Get
            Set
                Me.m_iLastUpdateMinField = value
            End Set
        End Property
        
        Public Property m_iLastUpdateSec() As Integer
            Get
                Return Me.m_iLastUpdateSecField
            End Get
            Set
                Me.m_iLastUpdateSecField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cGetCurrencyRatesResult
        
        ''' <summary>
        ''' Outcome of a currency-rate request. Nothing in the class ties m_bError to the other
        ''' members, so a caller checks m_bError, and reads m_szError, before trusting m_arrRecs.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Stays Nothing when the response has no such element, so test for Nothing before looping.
        ''' When the element is present, the items are cExchRateRec instances in the order the
        ''' message lists them.
        ''' </summary>
        Private m_arrRecsField() As cExchRateRec
        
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
        ''' Get returns the stored array itself, not a copy, and Set keeps the caller's array
        ''' reference. A change to an element made through either reference is therefore seen by
        ''' every holder of this result.
        ''' </summary>
        Public Property m_arrRecs() As cExchRateRec()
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cBAASalesExportResult
        
        ''' <summary>
        ''' Holds an error flag and message plus a record count. The count is a 64-bit Long
        ''' (xs:long), and it reads 0 both when the service sends 0 and when the element is absent.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lRecordsToBeExportedField As Long
        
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
        
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cFourthExportResult
        
        ''' <summary>
        ''' Status arrives as an eNumSalesErrorStatus value rather than a Boolean. XmlSerializer
        ''' writes enum members by name, so if the service sends a status name the enum lacks,
        ''' reading the whole response fails. An absent status element leaves the field at the
        ''' enum's zero value.
        ''' </summary>
        Private m_eErrorCodeField As eNumSalesErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' The amounts and quantities in this class are Decimal (xs:decimal), which keeps a value
        ''' such as 0.10 exact. The matching totals in cFourthTeamHoursExportResult are Double.
        ''' Double to Decimal is a narrowing conversion that Option Strict Off lets through
        ''' implicitly, and it throws OverflowException for values beyond Decimal's range.
        ''' </summary>
        Private m_dSalesResultField As Decimal
        
        Private m_szUserIDField As String
        
        ''' <summary>
        ''' m_szUserID, m_szPass and m_szGUID are ordinary string properties. They are written into
        ''' the XML like any other property, and nothing here masks or checks them.
        ''' </summary>
        Private m_szPassField As String
        
        Private m_szGUIDField As String
        
        ''' <summary>
        ''' m_bIncDisc, m_bSendSalesFromPOS and m_bSendSalesRealTime each read False when their
        ''' element is absent, which is the same as an explicit false.
        ''' </summary>
        Private m_bIncDiscField As Boolean
        
        Private m_bSendSalesFromPOSField As Boolean
        
        Private m_bSendSalesRealTimeField As Boolean
        
        ''' <summary>
        ''' The PLU value, PLU VAT value, wastage value and the two quantities are only stored. The
        ''' class does not check that any of them add up to m_dSalesResult or to each other.
        ''' </summary>
        Private m_dPluTotalValueField As Decimal
        
        Private m_dPluTotalVatValueField As Decimal
        
        Private m_dWastageTotalValueField As Decimal
        
        Private m_dPluTotalQtyField As Decimal
        
        Private m_dWastageTotalQtyField As Decimal
        
        Public Property m_eErrorCode() As eNumSalesErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        
        Public Property m_dSalesResult() As Decimal
            Get
                Return Me.m_dSalesResultField
            End Get
            Set
                Me.m_dSalesResultField = value
            End Set
        End Property
        
        Public Property m_szUserID() As String
            Get
                Return Me.m_szUserIDField
            End Get
            Set
                Me.m_szUserIDField = value
            End Set
        End Property
        
        Public Property m_szPass() As String
            Get
                Return Me.m_szPassField
            End Get
            Set
                Me.m_szPassField = value
            End Set
        End Property
        
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
            End Set
        End Property
        
        Public Property m_bIncDisc() As Boolean
            Get
                Return Me.m_bIncDiscField
            End Get
            Set
                Me.m_bIncDiscField = value
            End Set
        End Property
        
        Public Property m_bSendSalesFromPOS() As Boolean
            Get
                Return Me.m_bSendSalesFromPOSField
            End Get
            Set
                Me.m_bSendSalesFromPOSField = value
            End Set
        End Property
        
        Public Property m_bSendSalesRealTime() As Boolean
            Get
                Return Me.m_bSendSalesRealTimeField
            End Get
            Set
                Me.m_bSendSalesRealTimeField = value
            End Set
        End Property
        
        Public Property m_dPluTotalValue() As Decimal
            Get
                Return Me.m_dPluTotalValueField
            End Get
            Set
                Me.m_dPluTotalValueField = value
            End Set
        End Property
        
        Public Property m_dPluTotalVatValue() As Decimal
            Get
                Return Me.m_dPluTotalVatValueField
            End Get
            Set
                Me.m_dPluTotalVatValueField = value
            End Set
        End Property
        
        Public Property m_dWastageTotalValue() As Decimal
            Get
                Return Me.m_dWastageTotalValueField
            End Get
            Set
                Me.m_dWastageTotalValueField = value
            End Set
        End Property
        
        Public Property m_dPluTotalQty() As Decimal
            Get
                Return Me.m_dPluTotalQtyField
            End Get
            Set
                Me.m_dPluTotalQtyField = value
            End Set
        End Property
        
        Public Property m_dWastageTotalQty() As Decimal
            Get
                Return Me.m_dWastageTotalQtyField
            End Get
            Set
                Me.m_dWastageTotalQtyField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cFourthTeamHoursExportResult
        
        ''' <summary>
        ''' Has the same member names as cFourthTAExportResult, but types m_eErrorCode as
        ''' eNumTAErrorStatus where that class uses eNumFourthErrorStatus. The two are therefore
        ''' separate XML types and separate .NET types, and copying one into the other means
        ''' converting the enum member by member.
        ''' </summary>
        Private m_eErrorCodeField As eNumTAErrorStatus
        
        Private m_szErrorField As String
        
        Private m_lRecordsToBeExportedField As Long
        
        ''' <summary>
        ''' An Integer return code kept alongside m_eErrorCode. The class stores both without
        ''' relating them, so a maintainer cannot infer one from the other in this code.
        ''' </summary>
        Private m_iServiceRetField As Integer
        
        Private m_szUserIDField As String
        
        Private m_szPassField As String
        
        Private m_szGUIDField As String
        
        Private m_iExportTypeUsedField As Integer
        
        ''' <summary>
        ''' The totals in this class are Double (xs:double). Summing many of them can leave small
        ''' binary rounding differences, which the Decimal totals of cFourthExportResult would not
        ''' have.
        ''' </summary>
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        Private m_dTotalServiceChgField As Double
        
        Private m_dTotalGrossField As Double
        
        Private m_dTotalQtyField As Double
        
        ''' <summary>
        ''' An absent location string stays Nothing, so call string methods on it only after a
        ''' Nothing check.
        ''' </summary>
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Date maps to xs:dateTime. Date is a value type, so an absent element leaves
        ''' Date.MinValue rather than Nothing, and comparing with Date.MinValue is the only way to
        ''' spot a missing date.
        ''' </summary>
        Private m_dtDateField As Date
        
        Public Property m_eErrorCode() As eNumTAErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        Public Property m_iServiceRet() As Integer
            Get
                Return Me.m_iServiceRetField
            End Get
            Set
                Me.m_iServiceRetField = value
            End Set
        End Property
        
        Public Property m_szUserID() As String
            Get
                Return Me.m_szUserIDField
            End Get
            Set
                Me.m_szUserIDField = value
            End Set
        End Property
        
        Public Property m_szPass() As String
            Get
                Return Me.m_szPassField
            End Get
            Set
                Me.m_szPassField = value
            End Set
        End Property
        
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
            End Set
        End Property
        
        Public Property m_iExportTypeUsed() As Integer
            Get
                Return Me.m_iExportTypeUsedField
            End Get
            Set
                Me.m_iExportTypeUsedField = value
            End Set
        End Property
        
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        Public Property m_dTotalQty() As Double
            Get
                Return Me.m_dTotalQtyField
            End Get
            Set
                Me.m_dTotalQtyField = value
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
        
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cFourthTAExportResult
        
        ''' <summary>
        ''' One item of cExportFourthTAResult.m_arrRet, with its own error code, message, counts,
        ''' totals, location and date. One item can therefore report a failure while another reports
        ''' success.
        ''' </summary>
        Private m_eErrorCodeField As eNumFourthErrorStatus
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Long count of records. It is independent of the totals below, and nothing recomputes it
        ''' from them.
        ''' </summary>
        Private m_lRecordsToBeExportedField As Long
        
        Private m_iServiceRetField As Integer
        
        Private m_szUserIDField As String
        
        Private m_szPassField As String
        
        Private m_szGUIDField As String
        
        Private m_iExportTypeUsedField As Integer
        
        Private m_dTotalVatField As Double
        
        Private m_dTotalAdjField As Double
        
        Private m_dTotalServiceChgField As Double
        
        Private m_dTotalGrossField As Double
        
        Private m_dTotalQtyField As Double
        
        Private m_szLocationField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue when absent, the same as the date in
        ''' cFourthTeamHoursExportResult.
        ''' </summary>
        Private m_dtDateField As Date
        
        Public Property m_eErrorCode() As eNumFourthErrorStatus
            Get
                Return Me.m_eErrorCodeField
            End Get
            Set
                Me.m_eErrorCodeField = value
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
        
        Public Property m_lRecordsToBeExported() As Long
            Get
                Return Me.m_lRecordsToBeExportedField
            End Get
            Set
                Me.m_lRecordsToBeExportedField = value
            End Set
        End Property
        
        Public Property m_iServiceRet() As Integer
            Get
                Return Me.m_iServiceRetField
            End Get
            Set
                Me.m_iServiceRetField = value
            End Set
        End Property
        
        Public Property m_szUserID() As String
            Get
                Return Me.m_szUserIDField
            End Get
            Set
                Me.m_szUserIDField = value
            End Set
        End Property
        
        Public Property m_szPass() As String
            Get
                Return Me.m_szPassField
            End Get
            Set
                Me.m_szPassField = value
            End Set
        End Property
        
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
            End Set
        End Property
        
        Public Property m_iExportTypeUsed() As Integer
            Get
                Return Me.m_iExportTypeUsedField
            End Get
            Set
                Me.m_iExportTypeUsedField = value
            End Set
        End Property
        
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        Public Property m_dTotalAdj() As Double
            Get
                Return Me.m_dTotalAdjField
            End Get
            Set
                Me.m_dTotalAdjField = value
            End Set
        End Property
        
        Public Property m_dTotalServiceChg() As Double
            Get
                Return Me.m_dTotalServiceChgField
            End Get
            Set
                Me.m_dTotalServiceChgField = value
            End Set
        End Property
        
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        Public Property m_dTotalQty() As Double
            Get
                Return Me.m_dTotalQtyField
            End Get
            Set
                Me.m_dTotalQtyField = value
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
        
        Public Property m_dtDate() As Date
            Get
                Return Me.m_dtDateField
            End Get
            Set
                Me.m_dtDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cExportFourthTAResult
        
        ''' <summary>
        ''' The outcome has two levels: m_bError and m_szError cover the call as a whole, and each
        ''' cFourthTAExportResult in m_arrRet carries its own m_eErrorCode. An outer m_bError of
        ''' False says nothing about the items, so a caller has to look at both levels.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Stays Nothing when the element is absent. A present but empty element gives an array
        ''' with no items, so check for Nothing before checking Length.
        ''' </summary>
        Private m_arrRetField() As cFourthTAExportResult
        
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
        ''' Returns and stores the array by reference, so replacing an element through this property
        ''' changes what other code holding the same result sees.
        ''' </summary>
        Public Property m_arrRet() As cFourthTAExportResult()
            Get
                Return Me.m_arrRetField
            End Get
            Set
                Me.m_arrRetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cFourthImportResult
        
        ''' <summary>
        ''' Import outcome with three Long counters, two numeric site identifiers and two site-name
        ''' strings. The class does not enforce relations between the counters, for example
        ''' m_lPlusUpdated not exceeding m_lPlusReturned.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lPlusReturnedField As Long
        
        Private m_lPlusUpdatedField As Long
        
        Private m_lPricesUpdatedField As Long
        
        ''' <summary>
        ''' m_lSiteID and m_lUnitID read 0 when absent. Any code that treats 0 as a real identifier
        ''' cannot tell it from a missing one.
        ''' </summary>
        Private m_lSiteIDField As Long
        
        Private m_lUnitIDField As Long
        
        Private m_szFourthSiteNameField As String
        
        Private m_szStockNetSiteNameField As String
        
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
        
        Public Property m_lPlusReturned() As Long
            Get
                Return Me.m_lPlusReturnedField
            End Get
            Set
                Me.m_lPlusReturnedField = value
            End Set
        End Property
        
        Public Property m_lPlusUpdated() As Long
            Get
                Return Me.m_lPlusUpdatedField
            End Get
            Set
                Me.m_lPlusUpdatedField = value
            End Set
        End Property
        
        Public Property m_lPricesUpdated() As Long
            Get
                Return Me.m_lPricesUpdatedField
            End Get
            Set
                Me.m_lPricesUpdatedField = value
            End Set
        End Property
        
        Public Property m_lSiteID() As Long
            Get
                Return Me.m_lSiteIDField
            End Get
            Set
                Me.m_lSiteIDField = value
            End Set
        End Property
        
        Public Property m_lUnitID() As Long
            Get
                Return Me.m_lUnitIDField
            End Get
            Set
                Me.m_lUnitIDField = value
            End Set
        End Property
        
        Public Property m_szFourthSiteName() As String
            Get
                Return Me.m_szFourthSiteNameField
            End Get
            Set
                Me.m_szFourthSiteNameField = value
            End Set
        End Property
        
        Public Property m_szStockNetSiteName() As String
            Get
                Return Me.m_szStockNetSiteNameField
            End Get
            Set
                Me.m_szStockNetSiteNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cUpdateTransPostSettingsResult
        
        ''' <summary>
        ''' Holds only an error flag and message. With no payload, m_bError being False is the whole
        ''' success signal, and m_szError may be Nothing in that case.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cCreateBAAFileProcessResult
        
        ''' <summary>
        ''' Result of one file-creation run: a transaction count, a Double total and the file name.
        ''' The class is used both on its own and as the item type of
        ''' cReCreateBAAFileResult.m_arrResults, so changing a member here changes both messages.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lTransCountField As Long
        
        Private m_dTotalValField As Double
        
        ''' <summary>
        ''' The file name is stored as received. Nothing here checks that it is a valid path or that
        ''' the file exists.
        ''' </summary>
        Private m_szXMLFileNameField As String
        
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
        
        Public Property m_lTransCount() As Long
            Get
                Return Me.m_lTransCountField
            End Get
            Set
                Me.m_lTransCountField = value
            End Set
        End Property
        
        Public Property m_dTotalVal() As Double
            Get
                Return Me.m_dTotalValField
            End Get
            Set
                Me.m_dTotalValField = value
            End Set
        End Property
        
        Public Property m_szXMLFileName() As String
            Get
                Return Me.m_szXMLFileNameField
            End Get
            Set
                Me.m_szXMLFileNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cReCreateBAAFileResult
        
        ''' <summary>
        ''' Wraps several cCreateBAAFileProcessResult items. Each item has its own m_bError, so the
        ''' outer flag and every item flag need checking separately.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_arrResultsField() As cCreateBAAFileProcessResult
        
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
        ''' Like the other array properties here, it may be Nothing and is returned by reference
        ''' rather than copied.
        ''' </summary>
        Public Property m_arrResults() As cCreateBAAFileProcessResult()
            Get
                Return Me.m_arrResultsField
            End Get
            Set
                Me.m_arrResultsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cCheckCompanyResult
        
        ''' <summary>
        ''' Uses m_szErrorMessage where the other classes here use m_szError. Code that reads error
        ''' text generically across these classes must treat this one separately. The company code
        ''' comes back beside the status, so each result identifies the company it refers to.
        ''' </summary>
        Private m_szCompanyCodeField As String
        
        ''' <summary>
        ''' eNumCompanyResult travels by member name. An absent element leaves the enum's zero
        ''' value, and a name the enum lacks makes deserialization fail.
        ''' </summary>
        Private m_eStatusField As eNumCompanyResult
        
        Private m_szErrorMessageField As String
        
        Public Property m_szCompanyCode() As String
            Get
                Return Me.m_szCompanyCodeField
            End Get
            Set
                Me.m_szCompanyCodeField = value
            End Set
        End Property
        
        Public Property m_eStatus() As eNumCompanyResult
            Get
                Return Me.m_eStatusField
            End Get
            Set
                Me.m_eStatusField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cSessionSalesRec
        
        ''' <summary>
        ''' The only class here with PascalCase properties and camelCase fields, so its XML elements
        ''' are Location, SalDate, Till, SessionNo and ImportDate. Renaming these properties to the
        ''' m_ style of the neighbouring classes would change those element names.
        ''' </summary>
        Private locationField As String
        
        ''' <summary>
        ''' SalDate and ImportDate are value-type Dates, so either one reads Date.MinValue when
        ''' absent.
        ''' </summary>
        Private salDateField As Date
        
        ''' <summary>
        ''' Till and SessionNo are 64-bit Long (xs:long). Together with Location and SalDate they
        ''' are the fields that tell one record from another; the class itself does not enforce that
        ''' they are unique.
        ''' </summary>
        Private tillField As Long
        
        Private sessionNoField As Long
        
        Private importDateField As Date
        
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property SalDate() As Date
            Get
                Return Me.salDateField
            End Get
            Set
                Me.salDateField = value
            End Set
        End Property
        
        Public Property Till() As Long
            Get
                Return Me.tillField
            End Get
            Set
                Me.tillField = value
            End Set
        End Property
        
        Public Property SessionNo() As Long
            Get
                Return Me.sessionNoField
            End Get
            Set
                Me.sessionNoField = value
            End Set
        End Property
        
        Public Property ImportDate() As Date
            Get
                Return Me.importDateField
            End Get
            Set
                Me.importDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cGetJobCodeRecordsResult
        
        ''' <summary>
        ''' Carries its text in m_szMessage and its status in an eNumErrorStatus value, unlike the
        ''' Boolean-plus-m_szError pattern used elsewhere. The records it holds are cReasonCodesRec
        ''' items.
        ''' </summary>
        Private m_szMessageField As String
        
        Private m_eErrorCodeField As eNumErrorStatus
        
        ''' <summary>
        ''' May be Nothing when the response has no records, so check it before iterating.
        ''' </summary>
        Private m_arrRecsField() As cReasonCodesRec
        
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
        
        Public Property m_arrRecs() As cReasonCodesRec()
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cReasonCodesRec
        
        ''' <summary>
        ''' A numbered code with a description, a free-form item-data string and a location. The
        ''' number is a Long and reads 0 when absent.
        ''' </summary>
        Private m_lCodeNoField As Long
        
        Private m_szDescriptionField As String
        
        ''' <summary>
        ''' m_szItemData is kept as an opaque string. Nothing here parses or validates it.
        ''' </summary>
        Private m_szItemDataField As String
        
        Private m_szLocationField As String
        
        Public Property m_lCodeNo() As Long
            Get
                Return Me.m_lCodeNoField
            End Get
            Set
                Me.m_lCodeNoField = value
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
        
        Public Property m_szItemData() As String
            Get
                Return Me.m_szItemDataField
            End Get
            Set
                Me.m_szItemDataField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://server1.jalnodex.co.uk/")>  _
    Partial Public Class cEmployeeRec
        
        ''' <summary>
        ''' Flat employee record: identifiers, name parts, four address lines and a postcode, three
        ''' dates, contact details and several coded attributes. Every text member is a String that
        ''' stays Nothing when its element is absent, so check each one before use.
        ''' </summary>
        Private m_sEmployeeIDField As String
        
        Private m_sTitleField As String
        
        Private m_sFirstNameField As String
        
        Private m_sMiddleNameField As String
        
        Private m_sLastNameField As String
        
        Private m_sAddress1Field As String
        
        Private m_sAddress2Field As String
        
        Private m_sAddress3Field As String
        
        Private m_sAddress4Field As String
        
        Private m_sPostcodeField As String
        
        ''' <summary>
        ''' The start, leave and birth dates are value-type Dates and cannot be Nothing. An absent
        ''' one reads back as Date.MinValue, which is the only marker of a missing value, including
        ''' a leave date that was never sent.
        ''' </summary>
        Private m_oStartDateField As Date
        
        Private m_oLeaveDateField As Date
        
        Private m_oBirthDateField As Date
        
        ''' <summary>
        ''' m_sSocialSecurity, m_sEMail and the three phone strings are stored exactly as received.
        ''' The class applies no format checks to them.
        ''' </summary>
        Private m_sSocialSecurityField As String
        
        Private m_sEMailField As String
        
        Private m_sPhone1Field As String
        
        Private m_sPhone2Field As String
        
        Private m_sPhone3Field As String
        
        Private m_sGenderField As String
        
        Private m_sEmployeeTypeField As String
        
        ''' <summary>
        ''' m_lFullPartTime and m_lMaritalStatus are numeric codes held as Long. Their meanings are
        ''' not defined in this class, and an absent element reads 0.
        ''' </summary>
        Private m_lFullPartTimeField As Long
        
        Private m_lMaritalStatusField As Long
        
        ''' <summary>
        ''' Location is a plain string here, as in cReasonCodesRec and the export results. Matching
        ''' records across these classes relies on the strings being equal, with no normalisation in
        ''' this code.
        ''' </summary>
        Private m_sLocationField As String
        
        Private m_sWeatherCodeField As String
        
        Private m_sEmployeeRoleField As String
        
        Public Property m_sEmployeeID() As String
            Get
                Return Me.m_sEmployeeIDField
            End Get
            Set
                Me.m_sEmployeeIDField = value
            End Set
        End Property
        
        Public Property m_sTitle() As String
            Get
                Return Me.m_sTitleField
            End Get
            Set
                Me.m_sTitleField = value
            End Set
        End Property
        
        Public Property m_sFirstName() As String
            Get
                Return Me.m_sFirstNameField
            End Get
            Set
                Me.m_sFirstNameField = value
            End Set
        End Property
        
        Public Property m_sMiddleName() As String
            Get
                Return Me.m_sMiddleNameField
            End Get
            Set
                Me.m_sMiddleNameField = value
            End Set
        End Property
        
        Public Property m_sLastName() As String
            Get
                Return Me.m_sLastNameField
            End Get
            Set
                Me.m_sLastNameField = value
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
        
        Public Property m_oStartDate() As Date
            Get
                Return Me.m_oStartDateField
            End Get
            Set
                Me.m_oStartDateField = value
            End Set
        End Property
        
        Public Property m_oLeaveDate() As Date
            Get
                Return Me.m_oLeaveDateField
            End Get
            Set
                Me.m_oLeaveDateField = value
            End Set
        End Property
        
        Public Property m_oBirthDate() As Date
            Get
                Return Me.m_oBirthDateField
            End Get
            Set
                Me.m_oBirthDateField = value
            End Set
        End Property
        
        Public Property m_sSocialSecurity() As String
            Get
                Return Me.m_sSocialSecurityField
            End Get
            Set
                Me.m_sSocialSecurityField = value
            End Set
        End Property
        
        Public Property m_sEMail() As String
            Get
                Return Me.m_sEMailField
            End Get
            Set
                Me.m_sEMailField = value
            End Set
        End Property
        
        Public Property m_sPhone1() As String
            Get
                Return Me.m_sPhone1Field
            End Get
            Set
                Me.m_sPhone1Field = value
            End Set
        End Property
        
        Public Property m_sPhone2() As String
            Get
                Return Me.m_sPhone2Field
            End Get
            Set
                Me.m_sPhone2Field = value
            End Set
        End Property
        
        Public Property m_sPhone3() As String
            Get
                Return Me.m_sPhone3Field
            End Get
            Set
                Me.m_sPhone3Field = value
            End Set
        End Property
        
        Public Property m_sGender() As String
            Get
                Return Me.m_sGenderField
            End Get
            Set
                Me.m_sGenderField = value
            End Set
        End Property
        
        Public Property m_sEmployeeType() As String
            Get
                Return Me.m_sEmployeeTypeField
            End Get
            Set
                Me.m_sEmployeeTypeField = value
            End Set
        End Property
        
        Public Property m_lFullPartTime() As Long
            Get
                Return Me.m_lFullPartTimeField
            End Get
            Set
                Me.m_lFullPartTimeField = value
            End Set
        End Property
        
        Public Property m_lMaritalStatus() As Long
            Get
                Return Me.m_lMaritalStatusField
            End Get
            Set
                Me.m_lMaritalStatusField = value
            End Set
        End Property
        
        Public Property m_sLocation() As String
            Get
                Return Me.m_sLocationField
            End Get
            Set
                Me.m_sLocationField = value
            End Set
        End Property
        
        Public Property m_sWeatherCode() As String
            Get
                Return Me.m_sWeatherCodeField
            End Get
            Set
                Me.m_sWeatherCodeField = value
            End Set
        End Property
        
        Public Property m_sEmployeeRole() As String
            Get
                Return Me.m_sEmployeeRoleField
            End Get
            Set
                Me.m_sEmployeeRoleField = value
            End Set
        End Property
    End Class
    
End Namespace
