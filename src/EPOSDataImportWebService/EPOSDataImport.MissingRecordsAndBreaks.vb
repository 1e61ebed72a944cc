' Client-side proxy calls for a remote SOAP web service. Through it a caller can purge reporting
' data for a date range, upload and fetch lists of missing records for a till, read logged-on
' time-and-attendance records and record clerk break periods. Each blocking method packs its
' arguments into an object array for Invoke. Each Async pair funnels into one overload that
' creates a shared completion delegate on first use, calls InvokeAsync, and later raises a
' Completed event through a private handler. Dates and times travel as separate integers, and
' where credentials are used they travel inside each request body.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/PurgeReportingTables", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurgeReportingTables(ByVal szCompanyCode As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szuserName As String, ByVal szPassword As String)
            ' Invoke serializes the array as the wrapped request element, so the array order must
            ' match the parameter order the service declares. Reordering it would silently swap
            ' values such as day and month. No result is read because the operation returns
            ' nothing, and a server fault surfaces here as an exception.
            Me.Invoke("PurgeReportingTables", New Object() {szCompanyCode, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szuserName, szPassword})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurgeReportingTablesAsync(ByVal szCompanyCode As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szuserName As String, ByVal szPassword As String)
            ' Passing Nothing as user state means callers of this overload cannot tell two
            ' concurrent purges apart in the completed event.
            Me.PurgeReportingTablesAsync(szCompanyCode, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szuserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurgeReportingTablesAsync(ByVal szCompanyCode As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szuserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and reused for every later
            ' call, so all purges on this proxy share one callback.
            If (Me.PurgeReportingTablesOperationCompleted Is Nothing) Then
                Me.PurgeReportingTablesOperationCompleted = AddressOf Me.OnPurgeReportingTablesOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback receives the outcome, including any
            ' fault, instead of it being thrown here.
            Me.InvokeAsync("PurgeReportingTables", New Object() {szCompanyCode, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szuserName, szPassword}, Me.PurgeReportingTablesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous purge ends and converts the generic completion arguments into
        ''' the event signature exposed to callers.
        ''' </summary>
        Private Sub OnPurgeReportingTablesOperationCompleted(ByVal arg As Object)
            ' PurgeReportingTablesCompletedEvent is the hidden backing field of the event. It is
            ' Nothing while nobody has subscribed, and in that case the outcome, including any
            ' error, is dropped.
            If (Not (Me.PurgeReportingTablesCompletedEvent) Is Nothing) Then
                ' This handler is private and is only passed to InvokeAsync, so arg is the
                ' InvokeCompletedEventArgs that InvokeAsync hands to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because the purge has no return value, so
                ' only the error, the cancellation flag and the user state travel back.
                RaiseEvent PurgeReportingTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/SendMissingRecordList", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SendMissingRecordList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal szUserName As String, ByVal szPassword As String)
            ' The attribute sends the byte array as a base64Binary element, and its content passes
            ' through without inspection, so formatting it is the caller's job. Location and till
            ' number sit between company code and buffer in the wrapped element.
            Me.Invoke("SendMissingRecordList", New Object() {szCompanyCode, szLocation, iTillNo, arrBuff, szUserName, szPassword})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMissingRecordListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal arrBuff() As Byte, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards with a Nothing user state, so use the longer overload to correlate several
            ' uploads running at once.
            Me.SendMissingRecordListAsync(szCompanyCode, szLocation, iTillNo, arrBuff, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMissingRecordListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal arrBuff() As Byte, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Two threads passing this check together would each store an equivalent delegate, so
            ' the outcome is the same either way.
            If (Me.SendMissingRecordListOperationCompleted Is Nothing) Then
                Me.SendMissingRecordListOperationCompleted = AddressOf Me.OnSendMissingRecordListOperationCompleted
            End If
            ' This argument array mirrors the one in SendMissingRecordList, and the two must be
            ' kept in step if the service signature changes.
            Me.InvokeAsync("SendMissingRecordList", New Object() {szCompanyCode, szLocation, iTillNo, arrBuff, szUserName, szPassword}, Me.SendMissingRecordListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the upload, which, like the purge, carries no result.
        ''' </summary>
        Private Sub OnSendMissingRecordListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMissingRecordListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check e.Error, because a failed upload is reported here rather
                ' than thrown.
                RaiseEvent SendMissingRecordListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/MissingRecordList", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MissingRecordList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cMissingRecord()
            ' The response body is unwrapped into results, whose first slot holds the returned
            ' list for the given till and calendar day. No local date check is made on iDay,
            ' iMonth and iYear, so a combination such as 31, 2 goes to the server as it is.
            Dim results() As Object = Me.Invoke("MissingRecordList", New Object() {szCompanyCode, szLocation, iTillNo, iDay, iMonth, iYear, szUserName, szPassword})
            ' CType throws InvalidCastException if the slot holds another type. If the slot is
            ' Nothing, the caller receives Nothing rather than an empty array, so callers should
            ' test for both.
            Return CType(results(0),cMissingRecord())
        End Function
        
        '''<remarks/>
        Public Overloads Sub MissingRecordListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Same forwarding as the other short overloads, with no user state.
            Me.MissingRecordListAsync(szCompanyCode, szLocation, iTillNo, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MissingRecordListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so this check does not depend on the
            ' callbacks of the other operations.
            If (Me.MissingRecordListOperationCompleted Is Nothing) Then
                Me.MissingRecordListOperationCompleted = AddressOf Me.OnMissingRecordListOperationCompleted
            End If
            ' The returned records reach the caller through the callback and event rather than
            ' through a return value.
            Me.InvokeAsync("MissingRecordList", New Object() {szCompanyCode, szLocation, iTillNo, iDay, iMonth, iYear, szUserName, szPassword}, Me.MissingRecordListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the purge and upload handlers, this one forwards invokeArgs.Results so that the
        ''' returned records reach subscribers.
        ''' </summary>
        Private Sub OnMissingRecordListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MissingRecordListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' MissingRecordListCompletedEventArgs receives the raw results array, and pulling
                ' the typed list out of it is left to that class.
                RaiseEvent MissingRecordListCompleted(Me, New MissingRecordListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TaGetLoggedOnRecords", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaGetLoggedOnRecords(ByVal szCompanyCode As String, ByVal szLocation As String) As cTimeAttendanceRec()
            ' Only company code and location are sent, with no user name or password, unlike the
            ' purge and missing-record calls.
            Dim results() As Object = Me.Invoke("TaGetLoggedOnRecords", New Object() {szCompanyCode, szLocation})
            ' Returns the first response element as cTimeAttendanceRec records, and a Nothing
            ' element reaches the caller as Nothing.
            Return CType(results(0),cTimeAttendanceRec())
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaGetLoggedOnRecordsAsync(ByVal szCompanyCode As String, ByVal szLocation As String)
            ' Forwards with Nothing as user state.
            Me.TaGetLoggedOnRecordsAsync(szCompanyCode, szLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaGetLoggedOnRecordsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            ' Binds the callback once per proxy instance.
            If (Me.TaGetLoggedOnRecordsOperationCompleted Is Nothing) Then
                Me.TaGetLoggedOnRecordsOperationCompleted = AddressOf Me.OnTaGetLoggedOnRecordsOperationCompleted
            End If
            ' Sends the same two values as the blocking call, in the same order.
            Me.InvokeAsync("TaGetLoggedOnRecords", New Object() {szCompanyCode, szLocation}, Me.TaGetLoggedOnRecordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the logged-on records query.
        ''' </summary>
        Private Sub OnTaGetLoggedOnRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaGetLoggedOnRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results travel in TaGetLoggedOnRecordsCompletedEventArgs alongside the
                ' error, the cancellation flag and the user state, and they are discarded if
                ' nobody subscribes.
                RaiseEvent TaGetLoggedOnRecordsCompleted(Me, New TaGetLoggedOnRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TaBreakInOutOnOff", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaBreakInOutOnOff(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDayOn As Integer, ByVal iMonthOn As Integer, ByVal iYearOn As Integer, ByVal iHourOn As Integer, ByVal iMinOn As Integer, ByVal iSecondOn As Integer, ByVal iDayOff As Integer, ByVal iMonthOff As Integer, ByVal iYearOff As Integer, ByVal iHourOff As Integer, ByVal iMinOff As Integer, ByVal iSecondOff As Integer) As cTaBreakInOutResult
            ' The on and off timestamps are each split into six integers, sent after szKey and
            ' lClerkID in the fixed order day, month, year, hour, minute, second. For a break from
            ' 12:30:00 to 12:45:00 on one date, the date fields and hours match, the minutes are
            ' 30 and 45, and the seconds are both 0. Nothing here checks that the off time follows
            ' the on time.
            Dim results() As Object = Me.Invoke("TaBreakInOutOnOff", New Object() {szKey, lClerkID, iDayOn, iMonthOn, iYearOn, iHourOn, iMinOn, iSecondOn, iDayOff, iMonthOff, iYearOff, iHourOff, iMinOff, iSecondOff})
            ' The single returned object is cast to cTaBreakInOutResult, and what it reports is
            ' decided by the server.
            Return CType(results(0),cTaBreakInOutResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaBreakInOutOnOffAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDayOn As Integer, ByVal iMonthOn As Integer, ByVal iYearOn As Integer, ByVal iHourOn As Integer, ByVal iMinOn As Integer, ByVal iSecondOn As Integer, ByVal iDayOff As Integer, ByVal iMonthOff As Integer, ByVal iYearOff As Integer, ByVal iHourOff As Integer, ByVal iMinOff As Integer, ByVal iSecondOff As Integer)
            ' Forwards with no user state.
            Me.TaBreakInOutOnOffAsync(szKey, lClerkID, iDayOn, iMonthOn, iYearOn, iHourOn, iMinOn, iSecondOn, iDayOff, iMonthOff, iYearOff, iHourOff, iMinOff, iSecondOff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaBreakInOutOnOffAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDayOn As Integer, ByVal iMonthOn As Integer, ByVal iYearOn As Integer, ByVal iHourOn As Integer, ByVal iMinOn As Integer, ByVal iSecondOn As Integer, ByVal iDayOff As Integer, ByVal iMonthOff As Integer, ByVal iYearOff As Integer, ByVal iHourOff As Integer, ByVal iMinOff As Integer, ByVal iSecondOff As Integer, ByVal userState As Object)
            ' Binds the completion callback on first use.
            If (Me.TaBreakInOutOnOffOperationCompleted Is Nothing) Then
                Me.TaBreakInOutOnOffOperationCompleted = AddressOf Me.OnTaBreakInOutOnOffOperationCompleted
            End If
            ' The argument order must mirror the blocking TaBreakInOutOnOff call exactly, or the
            ' on and off fields would be mixed up.
            Me.InvokeAsync("TaBreakInOutOnOff", New Object() {szKey, lClerkID, iDayOn, iMonthOn, iYearOn, iHourOn, iMinOn, iSecondOn, iDayOff, iMonthOff, iYearOff, iHourOff, iMinOff, iSecondOff}, Me.TaBreakInOutOnOffOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the break result to subscribers when the asynchronous call finishes.
        ''' </summary>
        Private Sub OnTaBreakInOutOnOffOperationCompleted(ByVal arg As Object)
            If (Not (Me.TaBreakInOutOnOffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed to TaBreakInOutOnOffCompletedEventArgs, which
                ' unpacks the typed result.
                RaiseEvent TaBreakInOutOnOffCompleted(Me, New TaBreakInOutOnOffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TaBreakInOut", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaBreakInOut(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bStatusOnly As Boolean) As cTaBreakInOutResult
            ' Sends a single timestamp split into six integers, with bStatusOnly as the last
            ' element after the seconds field.
            Dim results() As Object = Me.Invoke("TaBreakInOut", New Object() {szKey, lClerkID, iDay, iMonth, iYear, iHour, iMin, iSecond, bStatusOnly})
            ' Returns the same result type as TaBreakInOutOnOff, cast from the first response
            ' element.
            Return CType(results(0),cTaBreakInOutResult)
        End Function
        
    End Class
    
End Namespace
