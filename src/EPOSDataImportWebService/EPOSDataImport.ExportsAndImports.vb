' Wraps a set of remote SOAP operations so that each one can be run as a blocking call or as a
' non-blocking call that reports back through an event. For each operation, the synchronous method
' packs its arguments into an object array in the order the parameters are declared. It hands that
' array to the base protocol's Invoke and casts the first element of the reply to the operation's
' result type. The asynchronous pair supplies a default Nothing state, creates one completion
' delegate per operation on first use, and passes it to InvokeAsync. The matching private handler
' turns the base completion data into a typed event argument and raises the operation's Completed
' event only when a handler is attached. Every operation carries the company code and the user
' name and password as ordinary parameters.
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
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header and the request and response namespaces.
        ''' Literal use with Wrapped style sends the arguments as child elements of one element
        ''' named after the operation, in declared parameter order. Renaming or reordering these
        ''' parameters therefore changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/GetReceiptsList", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReceiptsList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szDateFrom As String, ByVal szDateTo As String, ByVal szTimeFrom As String, ByVal szTimeTo As String, ByVal lTerminalNo As Long, ByVal lClerkNo As Long, ByVal lTrackType As Long, ByVal lTrackOffset As Long, ByVal lMediaNo As Long, ByVal bAdjustedOnly As Boolean, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal szCulture As String, ByVal szUserName As String, ByVal szPassword As String) As cGetReceiptsListResult
            ' The array must list the 18 arguments in exactly the declared order, because Invoke
            ' matches values to message elements by position. The Integer iTerminalNo and the Long
            ' lTerminalNo are separate elements. The XmlSerializer writes the first as an int and
            ' the second as a long, so each must suit the type the server expects.
            Dim results() As Object = Me.Invoke("GetReceiptsList", New Object() {szCompanyCode, szLocation, iTerminalNo, szDateFrom, szDateTo, szTimeFrom, szTimeTo, lTerminalNo, lClerkNo, lTrackType, lTrackOffset, lMediaNo, bAdjustedOnly, lStartID, lMaxRecords, szCulture, szUserName, szPassword})
            ' Invoke returns the return value first, followed by any out values, so element 0 is
            ' the deserialized result. A server fault is raised as an exception from Invoke before
            ' this cast is reached. If the response carries no result element, CType passes
            ' Nothing through to the caller.
            Return CType(results(0),cGetReceiptsListResult)
        End Function
        
        ''' <summary>
        ''' Starts the same call with a Nothing user state. Callers running several GetReceiptsList
        ''' requests at once should use the overload that takes a state, so that each completion can
        ''' be matched to its request.
        ''' </summary>
        Public Overloads Sub GetReceiptsListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szDateFrom As String, ByVal szDateTo As String, ByVal szTimeFrom As String, ByVal szTimeTo As String, ByVal lTerminalNo As Long, ByVal lClerkNo As Long, ByVal lTrackType As Long, ByVal lTrackOffset As Long, ByVal lMediaNo As Long, ByVal bAdjustedOnly As Boolean, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal szCulture As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards every argument unchanged, so argument checking and message building happen
            ' in one place only: the overload below.
            Me.GetReceiptsListAsync(szCompanyCode, szLocation, iTerminalNo, szDateFrom, szDateTo, szTimeFrom, szTimeTo, lTerminalNo, lClerkNo, lTrackType, lTrackOffset, lMediaNo, bAdjustedOnly, lStartID, lMaxRecords, szCulture, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the server replies. The result later arrives through the
        ''' GetReceiptsListCompleted event, and userState is handed back unchanged in the event
        ''' arguments.
        ''' </summary>
        Public Overloads Sub GetReceiptsListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szDateFrom As String, ByVal szDateTo As String, ByVal szTimeFrom As String, ByVal szTimeTo As String, ByVal lTerminalNo As Long, ByVal lClerkNo As Long, ByVal lTrackType As Long, ByVal lTrackOffset As Long, ByVal lMediaNo As Long, ByVal bAdjustedOnly As Boolean, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal szCulture As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and then reused for
            ' every later GetReceiptsList call on this instance, instead of being allocated each
            ' time.
            If (Me.GetReceiptsListOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance, so completions are always
                ' reported by the proxy object that started the call.
                Me.GetReceiptsListOperationCompleted = AddressOf Me.OnGetReceiptsListOperationCompleted
            End If
            ' InvokeAsync posts the callback through the synchronization context captured when the
            ' call starts, so in a UI application the handler runs on the starting thread. The
            ' base class rejects a second outstanding call with the same userState, and this
            ' includes two overlapping calls that both pass Nothing.
            Me.InvokeAsync("GetReceiptsList", New Object() {szCompanyCode, szLocation, iTerminalNo, szDateFrom, szDateTo, szTimeFrom, szTimeTo, lTerminalNo, lClerkNo, lTrackType, lTrackOffset, lMediaNo, bAdjustedOnly, lStartID, lMaxRecords, szCulture, szUserName, szPassword}, Me.GetReceiptsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data from the base class typed only as Object and turns it into
        ''' the typed arguments for this operation's event.
        ''' </summary>
        Private Sub OnGetReceiptsListOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate. With no subscribers, the completion, including
            ' any error it carries, is dropped without any event arguments being built.
            If (Not (Me.GetReceiptsListCompletedEvent) Is Nothing) Then
                ' The cast depends on the base class handing InvokeCompletedEventArgs to this
                ' callback. Passing any other object here would throw an InvalidCastException on
                ' the callback thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Handlers
                ' should check Error and Cancelled before they use the result, because a failed or
                ' cancelled call has no deserialized response.
                RaiseEvent GetReceiptsListCompleted(Me, New GetReceiptsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding settings as the other operations. Only the action name and the
        ''' wrapper element differ, and the server uses these to route the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/GetTransactionList", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eQueryType As eTransactionQuery, ByVal szQueryVal As String, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal bThisLocationOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String) As cGetReceiptsListResult
            ' The XmlSerializer writes eQueryType as the enum member's name, not as its number.
            ' Adding or renaming a member of eTransactionQuery therefore changes what the server
            ' receives. Ten values are sent, in declared order.
            Dim results() As Object = Me.Invoke("GetTransactionList", New Object() {szCompanyCode, szLocation, iTerminalNo, eQueryType, szQueryVal, lStartID, lMaxRecords, bThisLocationOnly, szUserName, szPassword})
            ' The reply is read as cGetReceiptsListResult, the same type that GetReceiptsList
            ' returns, so code that consumes receipt lists can handle this result as well.
            Return CType(results(0),cGetReceiptsListResult)
        End Function
        
        ''' <summary>
        ''' Starts GetTransactionList without blocking and with a Nothing user state. The same
        ''' one-outstanding-call limit applies as for the other operations.
        ''' </summary>
        Public Overloads Sub GetTransactionListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eQueryType As eTransactionQuery, ByVal szQueryVal As String, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal bThisLocationOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String)
            ' Delegates to the overload below with all ten arguments and a Nothing state.
            Me.GetTransactionListAsync(szCompanyCode, szLocation, iTerminalNo, eQueryType, szQueryVal, lStartID, lMaxRecords, bThisLocationOnly, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as GetReceiptsListAsync, but with its own callback field and
        ''' event, so completions of the two operations never cross.
        ''' </summary>
        Public Overloads Sub GetTransactionListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eQueryType As eTransactionQuery, ByVal szQueryVal As String, ByVal lStartID As Long, ByVal lMaxRecords As Long, ByVal bThisLocationOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Lazily creates the GetTransactionList completion delegate once per instance.
            If (Me.GetTransactionListOperationCompleted Is Nothing) Then
                Me.GetTransactionListOperationCompleted = AddressOf Me.OnGetTransactionListOperationCompleted
            End If
            ' The argument order must match the synchronous GetTransactionList, because both
            ' serialize against the same operation description.
            Me.InvokeAsync("GetTransactionList", New Object() {szCompanyCode, szLocation, iTerminalNo, eQueryType, szQueryVal, lStartID, lMaxRecords, bThisLocationOnly, szUserName, szPassword}, Me.GetTransactionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion data for GetTransactionList into its own event-argument
        ''' type.
        ''' </summary>
        Private Sub OnGetTransactionListOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result and any error are discarded.
            If (Not (Me.GetTransactionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies all four completion fields unchanged into
                ' GetTransactionListCompletedEventArgs.
                RaiseEvent GetTransactionListCompleted(Me, New GetTransactionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a date range as six separate integers rather than a date value, so nothing on this
        ''' side checks that the days exist or that the range runs forward.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ExportSelima", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportSelima(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cExportSelimaRes
            ' For a range from day 5 of month 3 to day 9 of month 4 in the same year, the array
            ' carries 5, 3, the year, 9, 4, the year, followed by the user name and password.
            Dim results() As Object = Me.Invoke("ExportSelima", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' The first element of the reply is cast to cExportSelimaRes. A fault never reaches
            ' this line, because Invoke throws first.
            Return CType(results(0),cExportSelimaRes)
        End Function
        
        ''' <summary>
        ''' Starts ExportSelima with a Nothing user state by forwarding to the overload that takes a
        ''' state.
        ''' </summary>
        Public Overloads Sub ExportSelimaAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.ExportSelimaAsync(szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same nine-element array as the synchronous ExportSelima, so any change to the
        ''' parameter list has to be made in all three ExportSelima methods.
        ''' </summary>
        Public Overloads Sub ExportSelimaAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ExportSelima callback only once, on first asynchronous use.
            If (Me.ExportSelimaOperationCompleted Is Nothing) Then
                Me.ExportSelimaOperationCompleted = AddressOf Me.OnExportSelimaOperationCompleted
            End If
            ' Returns immediately. The outcome is reported only through ExportSelimaCompleted.
            Me.InvokeAsync("ExportSelima", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ExportSelimaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the generic completion for ExportSelima onto ExportSelimaCompletedEventArgs.
        ''' </summary>
        Private Sub OnExportSelimaOperationCompleted(ByVal arg As Object)
            ' The handler does nothing when no subscriber is attached, so errors from unobserved
            ' calls go unreported.
            If (Not (Me.ExportSelimaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation flag and user state straight through.
                RaiseEvent ExportSelimaCompleted(Me, New ExportSelimaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument list as ExportSelima but a different action and result type, so the two
        ''' operations can be changed independently on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ExportCaterNetSales", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportCaterNetSales(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cExportSalesResult
            ' Nine values, with the date range split into day, month and year for each end, in
            ' declared order.
            Dim results() As Object = Me.Invoke("ExportCaterNetSales", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' The reply is cast to cExportSalesResult.
            Return CType(results(0),cExportSalesResult)
        End Function
        
        ''' <summary>
        ''' Starts ExportCaterNetSales without blocking and with a Nothing state.
        ''' </summary>
        Public Overloads Sub ExportCaterNetSalesAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.ExportCaterNetSalesAsync(szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the synchronous call's nine arguments and adds userState for matching the
        ''' completion.
        ''' </summary>
        Public Overloads Sub ExportCaterNetSalesAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ExportCaterNetSales callback once and reuses it afterwards.
            If (Me.ExportCaterNetSalesOperationCompleted Is Nothing) Then
                Me.ExportCaterNetSalesOperationCompleted = AddressOf Me.OnExportCaterNetSalesOperationCompleted
            End If
            ' Uses the ExportCaterNetSales action, so the reply goes to this operation's handler
            ' and not to another export's handler.
            Me.InvokeAsync("ExportCaterNetSales", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ExportCaterNetSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion into ExportCaterNetSalesCompletedEventArgs.
        ''' </summary>
        Private Sub OnExportCaterNetSalesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.ExportCaterNetSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion fields unchanged.
                RaiseEvent ExportCaterNetSalesCompleted(Me, New ExportCaterNetSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same date range as the other exports plus iNumber, which is sent as a plain
        ''' integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TriggerGenericExport", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TriggerGenericExport(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String) As cGenericSalesExportResult
            ' iNumber is the eighth of ten elements, after the range's end year and before the
            ' credentials. Moving it in the signature shifts every element after it.
            Dim results() As Object = Me.Invoke("TriggerGenericExport", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, iNumber, szUserName, szPassword})
            ' The reply is cast to cGenericSalesExportResult, the same type TriggerGenericImport
            ' returns.
            Return CType(results(0),cGenericSalesExportResult)
        End Function
        
        ''' <summary>
        ''' Starts TriggerGenericExport without blocking and with a Nothing state.
        ''' </summary>
        Public Overloads Sub TriggerGenericExportAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.TriggerGenericExportAsync(szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, iNumber, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Carries the same ten values as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub TriggerGenericExportAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the TriggerGenericExport callback once per instance.
            If (Me.TriggerGenericExportOperationCompleted Is Nothing) Then
                Me.TriggerGenericExportOperationCompleted = AddressOf Me.OnTriggerGenericExportOperationCompleted
            End If
            ' Returns immediately. Completion arrives through TriggerGenericExportCompleted.
            Me.InvokeAsync("TriggerGenericExport", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, iNumber, szUserName, szPassword}, Me.TriggerGenericExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data into TriggerGenericExportCompletedEventArgs.
        ''' </summary>
        Private Sub OnTriggerGenericExportOperationCompleted(ByVal arg As Object)
            ' Skips the event when there are no subscribers.
            If (Not (Me.TriggerGenericExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation and state through unchanged.
                RaiseEvent TriggerGenericExportCompleted(Me, New TriggerGenericExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no date range, only the company code, iNumber and the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TriggerGenericImport", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TriggerGenericImport(ByVal szCompanyCode As String, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String) As cGenericSalesExportResult
            ' Four values in declared order.
            Dim results() As Object = Me.Invoke("TriggerGenericImport", New Object() {szCompanyCode, iNumber, szUserName, szPassword})
            ' The reply is read as cGenericSalesExportResult, the same type TriggerGenericExport
            ' uses, so one piece of code can inspect both import and export outcomes.
            Return CType(results(0),cGenericSalesExportResult)
        End Function
        
        ''' <summary>
        ''' Starts TriggerGenericImport with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TriggerGenericImportAsync(ByVal szCompanyCode As String, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.TriggerGenericImportAsync(szCompanyCode, iNumber, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub TriggerGenericImportAsync(ByVal szCompanyCode As String, ByVal iNumber As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the TriggerGenericImport callback on first use only.
            If (Me.TriggerGenericImportOperationCompleted Is Nothing) Then
                Me.TriggerGenericImportOperationCompleted = AddressOf Me.OnTriggerGenericImportOperationCompleted
            End If
            ' Returns immediately. The result is reported through TriggerGenericImportCompleted.
            Me.InvokeAsync("TriggerGenericImport", New Object() {szCompanyCode, iNumber, szUserName, szPassword}, Me.TriggerGenericImportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion onto TriggerGenericImportCompletedEventArgs.
        ''' </summary>
        Private Sub OnTriggerGenericImportOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.TriggerGenericImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion fields unchanged.
                RaiseEvent TriggerGenericImportCompleted(Me, New TriggerGenericImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub because the operation returns no value. The caller still waits for the
        ''' full response, and a server fault still throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ImportQuinyxEmployees", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ImportQuinyxEmployees(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' The array that Invoke returns is discarded, since there is no result element to
            ' read.
            Me.Invoke("ImportQuinyxEmployees", New Object() {szCompanyCode, szUserName, szPassword})
        End Sub
        
        ''' <summary>
        ''' Starts ImportQuinyxEmployees with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ImportQuinyxEmployeesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.ImportQuinyxEmployeesAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub ImportQuinyxEmployeesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ImportQuinyxEmployees callback once per instance.
            If (Me.ImportQuinyxEmployeesOperationCompleted Is Nothing) Then
                Me.ImportQuinyxEmployeesOperationCompleted = AddressOf Me.OnImportQuinyxEmployeesOperationCompleted
            End If
            ' Returns immediately. Success or failure is reported only through
            ' ImportQuinyxEmployeesCompleted.
            Me.InvokeAsync("ImportQuinyxEmployees", New Object() {szCompanyCode, szUserName, szPassword}, Me.ImportQuinyxEmployeesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for the one shown operation that has no return value.
        ''' </summary>
        Private Sub OnImportQuinyxEmployeesOperationCompleted(ByVal arg As Object)
            ' Without subscribers, any error from the call is not seen by the caller.
            If (Not (Me.ImportQuinyxEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs and leaves invokeArgs.Results out.
                ' Handlers receive only the error, the cancellation flag and the user state.
                RaiseEvent ImportQuinyxEmployeesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Works on a single day for one location. The day, month and year are sent as separate
        ''' integers, after szLocation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TriggerFourthTransactionExport", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TriggerFourthTransactionExport(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cDoExportResult
            ' Seven values in declared order: company, location, day, month, year, user name,
            ' password.
            Dim results() As Object = Me.Invoke("TriggerFourthTransactionExport", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword})
            ' The reply is cast to cDoExportResult.
            Return CType(results(0),cDoExportResult)
        End Function
        
        ''' <summary>
        ''' Starts TriggerFourthTransactionExport with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TriggerFourthTransactionExportAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.TriggerFourthTransactionExportAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub TriggerFourthTransactionExportAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the TriggerFourthTransactionExport callback once per instance.
            If (Me.TriggerFourthTransactionExportOperationCompleted Is Nothing) Then
                Me.TriggerFourthTransactionExportOperationCompleted = AddressOf Me.OnTriggerFourthTransactionExportOperationCompleted
            End If
            ' Returns immediately. The outcome arrives through
            ' TriggerFourthTransactionExportCompleted.
            Me.InvokeAsync("TriggerFourthTransactionExport", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword}, Me.TriggerFourthTransactionExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into TriggerFourthTransactionExportCompletedEventArgs.
        ''' </summary>
        Private Sub OnTriggerFourthTransactionExportOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.TriggerFourthTransactionExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancellation flag and state unchanged.
                RaiseEvent TriggerFourthTransactionExportCompleted(Me, New TriggerFourthTransactionExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has exactly the same parameter list as TriggerFourthTransactionExport but its own action
        ''' and the result type cTransactionExportResult. The two calls are not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TriggerTransactionExport", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TriggerTransactionExport(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cTransactionExportResult
            ' Seven values, with the single day given as separate day, month and year.
            Dim results() As Object = Me.Invoke("TriggerTransactionExport", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword})
            ' The reply is cast to cTransactionExportResult.
            Return CType(results(0),cTransactionExportResult)
        End Function
        
        ''' <summary>
        ''' Starts TriggerTransactionExport with a Nothing user state.
        ''' </summary>
        Public Overloads Sub TriggerTransactionExportAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.TriggerTransactionExportAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same seven arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub TriggerTransactionExportAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the TriggerTransactionExport callback on first use.
            If (Me.TriggerTransactionExportOperationCompleted Is Nothing) Then
                Me.TriggerTransactionExportOperationCompleted = AddressOf Me.OnTriggerTransactionExportOperationCompleted
            End If
            ' Returns immediately. Completion is delivered through
            ' TriggerTransactionExportCompleted.
            Me.InvokeAsync("TriggerTransactionExport", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword}, Me.TriggerTransactionExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion onto TriggerTransactionExportCompletedEventArgs.
        ''' </summary>
        Private Sub OnTriggerTransactionExportOperationCompleted(ByVal arg As Object)
            ' Skips the event when there are no subscribers.
            If (Not (Me.TriggerTransactionExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes all four completion fields through unchanged.
                RaiseEvent TriggerTransactionExportCompleted(Me, New TriggerTransactionExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the company code and the credentials. Unlike ImportQuinyxEmployees, it
        ''' returns a result object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ImportFourthEmployees", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFourthEmployees(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cImportEmployeesResult
            ' Three values in declared order.
            Dim results() As Object = Me.Invoke("ImportFourthEmployees", New Object() {szCompanyCode, szUserName, szPassword})
            ' The reply is cast to cImportEmployeesResult.
            Return CType(results(0),cImportEmployeesResult)
        End Function
        
        ''' <summary>
        ''' Starts ImportFourthEmployees with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ImportFourthEmployeesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.ImportFourthEmployeesAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub ImportFourthEmployeesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ImportFourthEmployees callback once per instance.
            If (Me.ImportFourthEmployeesOperationCompleted Is Nothing) Then
                Me.ImportFourthEmployeesOperationCompleted = AddressOf Me.OnImportFourthEmployeesOperationCompleted
            End If
            ' Returns immediately. The result is reported through ImportFourthEmployeesCompleted.
            Me.InvokeAsync("ImportFourthEmployees", New Object() {szCompanyCode, szUserName, szPassword}, Me.ImportFourthEmployeesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into ImportFourthEmployeesCompletedEventArgs.
        ''' </summary>
        Private Sub OnImportFourthEmployeesOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.ImportFourthEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the ImportQuinyxEmployees handler, this one passes Results along, so
                ' handlers can read the import result.
                RaiseEvent ImportFourthEmployeesCompleted(Me, New ImportFourthEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same nine-integer date-range layout as ExportSelima and ExportCaterNetSales, but its own
        ''' action and the result type cExportQuinyxSalesResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ExportQuinyxSales", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportQuinyxSales(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cExportQuinyxSalesResult
            ' Nine values: company, then from day, month and year, then to day, month and year,
            ' then the credentials.
            Dim results() As Object = Me.Invoke("ExportQuinyxSales", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' The reply is cast to cExportQuinyxSalesResult.
            Return CType(results(0),cExportQuinyxSalesResult)
        End Function
        
        ''' <summary>
        ''' Starts ExportQuinyxSales with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ExportQuinyxSalesAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.ExportQuinyxSalesAsync(szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same nine arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub ExportQuinyxSalesAsync(ByVal szCompanyCode As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ExportQuinyxSales callback on first use.
            If (Me.ExportQuinyxSalesOperationCompleted Is Nothing) Then
                Me.ExportQuinyxSalesOperationCompleted = AddressOf Me.OnExportQuinyxSalesOperationCompleted
            End If
            ' Returns immediately. Completion comes through ExportQuinyxSalesCompleted.
            Me.InvokeAsync("ExportQuinyxSales", New Object() {szCompanyCode, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ExportQuinyxSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion onto ExportQuinyxSalesCompletedEventArgs.
        ''' </summary>
        Private Sub OnExportQuinyxSalesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when there are no subscribers.
            If (Not (Me.ExportQuinyxSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and state unchanged.
                RaiseEvent ExportQuinyxSalesCompleted(Me, New ExportQuinyxSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like ValidateSales but with iTill added, so the check can be narrowed to one till on the
        ''' given day and location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ValidateJournal", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateJournal(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTill As Integer, ByVal szUserName As String, ByVal szPassword As String) As cValidateSalesResult
            ' iTill is the sixth of eight values, after the year and before the user name.
            ' ValidateSales has no value in that position.
            Dim results() As Object = Me.Invoke("ValidateJournal", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, iTill, szUserName, szPassword})
            ' Shares the result type cValidateSalesResult with ValidateSales, so the same code can
            ' read both kinds of validation outcome.
            Return CType(results(0),cValidateSalesResult)
        End Function
        
        ''' <summary>
        ''' Starts ValidateJournal with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ValidateJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTill As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.ValidateJournalAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, iTill, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight arguments as the synchronous call, plus userState.
        ''' </summary>
        Public Overloads Sub ValidateJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTill As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the ValidateJournal callback once per instance.
            If (Me.ValidateJournalOperationCompleted Is Nothing) Then
                Me.ValidateJournalOperationCompleted = AddressOf Me.OnValidateJournalOperationCompleted
            End If
            ' Returns immediately. The outcome arrives through ValidateJournalCompleted.
            Me.InvokeAsync("ValidateJournal", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, iTill, szUserName, szPassword}, Me.ValidateJournalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into ValidateJournalCompletedEventArgs.
        ''' </summary>
        Private Sub OnValidateJournalOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.ValidateJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes all four completion fields through unchanged.
                RaiseEvent ValidateJournalCompleted(Me, New ValidateJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Validates one day for one location across all tills. Its arguments match
        ''' ValidateJournal's without iTill.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ValidateSales", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateSales(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cValidateSalesResult
            ' Seven values: company, location, day, month, year, user name, password.
            Dim results() As Object = Me.Invoke("ValidateSales", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword})
            ' The reply is cast to the same cValidateSalesResult that ValidateJournal returns.
            Return CType(results(0),cValidateSalesResult)
        End Function
        
        ''' <summary>
        ''' Starts ValidateSales without blocking, using the same default-state pattern as every
        ''' other operation.
        ''' </summary>
        Public Overloads Sub ValidateSalesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Passes Nothing as userState to the overload that takes a state. Two overlapping
            ' calls made through this overload therefore share the same state.
            Me.ValidateSalesAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
    End Class
    
End Namespace
