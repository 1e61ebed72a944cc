' Wraps a set of remote SOAP operations as methods of a client proxy, and offers each one in a
' blocking form and in an event-based asynchronous form. The blocking form passes its arguments to
' the inherited Invoke. Invoke sends them as a wrapped, literal document request and returns an
' object array: slot 0 holds the cResponse result and the later slots hold the ByRef parameters in
' the order they are declared. The asynchronous form caches one completion delegate per operation
' on first use and starts InvokeAsync. When the call ends, the matching private handler wraps the
' completion data in a typed event argument and raises that operation's Completed event. The async
' overloads take every parameter ByVal, so their outputs reach the caller only through that event,
' never through the variables passed in.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Binds pmscfg_RoomTypeList to its SOAP action and its request and response namespaces. In
        ''' Wrapped style each parameter becomes a child element named after the parameter, so
        ''' renaming a parameter here changes the element names used on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_RoomTypeList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_RoomTypeList(ByVal SessionID As String, ByVal SiteID As String, ByRef RoomTypeList As RoomTypeItems) As cResponse
            ' Blocks until the reply arrives or the call fails. SessionID, SiteID and the caller's
            ' current RoomTypeList all go into the request, and a transport error or SOAP fault
            ' comes out of Invoke as an exception, not as a cResponse.
            Dim results() As Object = Me.Invoke("pmscfg_RoomTypeList", New Object() {SessionID, SiteID, RoomTypeList})
            ' Slot 1 holds RoomTypeList because it is the first and only ByRef parameter. The
            ' caller's variable is replaced with the returned list, and CType throws
            ' InvalidCastException if that slot holds some other type.
            RoomTypeList = CType(results(1),RoomTypeItems)
            ' Example: if Invoke returns {status, list}, the caller's RoomTypeList becomes list
            ' and the function returns status.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, which suits a caller that has no need to tell one
        ''' completion from another.
        ''' </summary>
        Public Overloads Sub pmscfg_RoomTypeListAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal RoomTypeList As RoomTypeItems)
            Me.pmscfg_RoomTypeListAsync(SessionID, SiteID, RoomTypeList, Nothing)
        End Sub
        
        ''' <summary>
        ''' RoomTypeList is ByVal here. It is sent with the request, but the list the server returns
        ''' can be read only from the Results of the pmscfg_RoomTypeListCompleted event arguments.
        ''' </summary>
        Public Overloads Sub pmscfg_RoomTypeListAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal RoomTypeList As RoomTypeItems, ByVal userState As Object)
            ' The delegate is created on the first async call and stored, so every later call of
            ' this operation on the same instance reuses that one delegate.
            If (Me.pmscfg_RoomTypeListOperationCompleted Is Nothing) Then
                Me.pmscfg_RoomTypeListOperationCompleted = AddressOf Me.Onpmscfg_RoomTypeListOperationCompleted
            End If
            ' Returns at once. userState goes with the call and comes back unchanged in the event
            ' arguments, so a handler can match a completion to the call that started it.
            Me.InvokeAsync("pmscfg_RoomTypeList", New Object() {SessionID, SiteID, RoomTypeList}, Me.pmscfg_RoomTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends, whether it succeeded, failed or was cancelled.
        ''' InvokeAsync delivers it through the synchronization context that was current when the
        ''' call started.
        ''' </summary>
        Private Sub Onpmscfg_RoomTypeListOperationCompleted(ByVal arg As Object)
            ' Builds no event arguments when nothing is subscribed, and in that case the outcome,
            ' including any error, is dropped without notice.
            If (Not (Me.pmscfg_RoomTypeListCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object, so it is cast back to
                ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is laid out like the array from the blocking Invoke: slot 0 is cResponse
                ' and slot 1 is the room type list. Error is passed along in the event arguments
                ' rather than thrown here.
                RaiseEvent pmscfg_RoomTypeListCompleted(Me, New pmscfg_RoomTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' For sync_GetEnquiries, AfterTimestamp and EnquiryId are ByVal, so they only shape the
        ''' request; the enquiry list is the one value copied back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetEnquiries", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetEnquiries(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByRef SyncEnquiryList As EnquirySummarys) As cResponse
            ' All four values are sent, but only slots 0 and 1 are read: slot 0 is cResponse and
            ' slot 1 is SyncEnquiryList.
            Dim results() As Object = Me.Invoke("sync_GetEnquiries", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList})
            ' AfterTimestamp is not written back, unlike the ByRef timestamp of
            ' cim_FinancialExportReport, so the caller's value is the same after the call.
            SyncEnquiryList = CType(results(1),EnquirySummarys)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiriesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquirySummarys)
            Me.sync_GetEnquiriesAsync(SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList, Nothing)
        End Sub
        
        ''' <summary>
        ''' The enquiry list passed in is sent as it is; only the Completed event exposes the list
        ''' the server returns.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiriesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquirySummarys, ByVal userState As Object)
            If (Me.sync_GetEnquiriesOperationCompleted Is Nothing) Then
                Me.sync_GetEnquiriesOperationCompleted = AddressOf Me.Onsync_GetEnquiriesOperationCompleted
            End If
            ' InvokeAsync matches this array by position against the parameters of
            ' sync_GetEnquiries, which it finds by the operation name, so this order must stay in
            ' step with that signature.
            Me.InvokeAsync("sync_GetEnquiries", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList}, Me.sync_GetEnquiriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion values in sync_GetEnquiriesCompletedEventArgs, whose Results slot 1
        ''' holds the returned EnquirySummarys.
        ''' </summary>
        Private Sub Onsync_GetEnquiriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetEnquiriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetEnquiriesCompleted(Me, New sync_GetEnquiriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetEnquiryOptions has the same parameter shape as sync_GetEnquiries but carries
        ''' EnquiryOptionSummarys. It keeps the parameter name SyncEnquiryList, and therefore that
        ''' element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetEnquiryOptions", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetEnquiryOptions(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByRef SyncEnquiryList As EnquiryOptionSummarys) As cResponse
            ' Besides the status in slot 0, only slot 1 is copied back, cast to
            ' EnquiryOptionSummarys.
            Dim results() As Object = Me.Invoke("sync_GetEnquiryOptions", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList})
            SyncEnquiryList = CType(results(1),EnquiryOptionSummarys)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiryOptionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquiryOptionSummarys)
            Me.sync_GetEnquiryOptionsAsync(SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds Onsync_GetEnquiryOptionsOperationCompleted the first time it is needed, then
        ''' starts the call; the option list given here is request data only.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiryOptionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquiryOptionSummarys, ByVal userState As Object)
            If (Me.sync_GetEnquiryOptionsOperationCompleted Is Nothing) Then
                Me.sync_GetEnquiryOptionsOperationCompleted = AddressOf Me.Onsync_GetEnquiryOptionsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetEnquiryOptions", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList}, Me.sync_GetEnquiryOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sync_GetEnquiryOptionsCompleted only when that event has a subscriber.
        ''' </summary>
        Private Sub Onsync_GetEnquiryOptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetEnquiryOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetEnquiryOptionsCompleted(Me, New sync_GetEnquiryOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetEnquiryWebs follows the sync_GetEnquiries pattern with an EnquiryWebSummarys
        ''' list; AfterTimestamp and EnquiryId are inputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetEnquiryWebs", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetEnquiryWebs(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByRef SyncEnquiryList As EnquiryWebSummarys) As cResponse
            ' Slot 0 is cResponse and slot 1 is the EnquiryWebSummarys written into the caller's
            ' SyncEnquiryList.
            Dim results() As Object = Me.Invoke("sync_GetEnquiryWebs", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList})
            SyncEnquiryList = CType(results(1),EnquiryWebSummarys)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiryWebsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquiryWebSummarys)
            Me.sync_GetEnquiryWebsAsync(SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList, Nothing)
        End Sub
        
        ''' <summary>
        ''' The returned web summaries come only through sync_GetEnquiryWebsCompleted.
        ''' </summary>
        Public Overloads Sub sync_GetEnquiryWebsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal EnquiryId As Integer, ByVal SyncEnquiryList As EnquiryWebSummarys, ByVal userState As Object)
            If (Me.sync_GetEnquiryWebsOperationCompleted Is Nothing) Then
                Me.sync_GetEnquiryWebsOperationCompleted = AddressOf Me.Onsync_GetEnquiryWebsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetEnquiryWebs", New Object() {SessionID, AfterTimestamp, EnquiryId, SyncEnquiryList}, Me.sync_GetEnquiryWebsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds sync_GetEnquiryWebsCompletedEventArgs only when a handler is attached.
        ''' </summary>
        Private Sub Onsync_GetEnquiryWebsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetEnquiryWebsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetEnquiryWebsCompleted(Me, New sync_GetEnquiryWebsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In cim_FinancialExportReport the timestamp is ByRef, so the server's value replaces the
        ''' caller's AfterTimestamp as well as TransactionList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_FinancialExportReport", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_FinancialExportReport(ByVal SessionID As String, ByRef AfterTimestamp As Date, ByRef TransactionList As FinancialExportTransactions) As cResponse
            ' The ByRef values are sent too, so the caller's current AfterTimestamp and
            ' TransactionList go into the request before they are replaced.
            Dim results() As Object = Me.Invoke("cim_FinancialExportReport", New Object() {SessionID, AfterTimestamp, TransactionList})
            ' Slots follow the order of the ByRef parameters, so slot 1 is AfterTimestamp. If that
            ' slot held Nothing, CType would give Date.MinValue rather than fail, because Nothing
            ' converts to the default of a value type.
            AfterTimestamp = CType(results(1),Date)
            ' TransactionList is in slot 2 because AfterTimestamp is declared before it, so
            ' reordering the parameters would need these indexes swapped.
            TransactionList = CType(results(2),FinancialExportTransactions)
            ' Example: if Invoke returns {status, t, list}, the caller's AfterTimestamp becomes t,
            ' TransactionList becomes list, and the method returns status.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Here AfterTimestamp is ByVal, so the server's updated timestamp is in the event's
        ''' Results slot 1, not in the caller's variable.
        ''' </summary>
        Public Overloads Sub cim_FinancialExportReportAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal TransactionList As FinancialExportTransactions)
            Me.cim_FinancialExportReportAsync(SessionID, AfterTimestamp, TransactionList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds Oncim_FinancialExportReportOperationCompleted the first time it is needed, then
        ''' starts the call with the given state.
        ''' </summary>
        Public Overloads Sub cim_FinancialExportReportAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal TransactionList As FinancialExportTransactions, ByVal userState As Object)
            If (Me.cim_FinancialExportReportOperationCompleted Is Nothing) Then
                Me.cim_FinancialExportReportOperationCompleted = AddressOf Me.Oncim_FinancialExportReportOperationCompleted
            End If
            ' The Date is boxed into the array at this point, so changing the caller's variable
            ' after the call starts does not change the request.
            Me.InvokeAsync("cim_FinancialExportReport", New Object() {SessionID, AfterTimestamp, TransactionList}, Me.cim_FinancialExportReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results, Error, Cancelled and UserState unchanged into
        ''' cim_FinancialExportReportCompletedEventArgs.
        ''' </summary>
        Private Sub Oncim_FinancialExportReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_FinancialExportReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cim_FinancialExportReportCompleted(Me, New cim_FinancialExportReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' cim_FinancialExportReportV2 has four ByRef parameters: both timestamps, the transaction
        ''' list and useLessThanToDate, so any of the caller's four variables may change. Its
        ''' parameter names are lower camel case, unlike the other operations, and they are the
        ''' element names used on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_FinancialExportReportV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_FinancialExportReportV2(ByVal sessionId As String, ByRef afterTimestamp As Date, ByRef beforeTimestamp As Date, ByRef transactionList As FinancialExportTransactions, ByRef useLessThanToDate As Boolean) As cResponse
            ' Sends five values in the order they are declared, with sessionId first and
            ' useLessThanToDate last.
            Dim results() As Object = Me.Invoke("cim_FinancialExportReportV2", New Object() {sessionId, afterTimestamp, beforeTimestamp, transactionList, useLessThanToDate})
            ' Slot map: 1 is afterTimestamp, 2 is beforeTimestamp, 3 is transactionList and 4 is
            ' useLessThanToDate. Each index is the parameter's position among the ByRef
            ' parameters, counting from 1.
            afterTimestamp = CType(results(1),Date)
            beforeTimestamp = CType(results(2),Date)
            transactionList = CType(results(3),FinancialExportTransactions)
            ' If slot 4 held Nothing, CType would give False and overwrite a True the caller
            ' passed in.
            useLessThanToDate = CType(results(4),Boolean)
            ' Example: if Invoke returns {status, a, b, list, True}, the method sets
            ' afterTimestamp to a, beforeTimestamp to b, transactionList to list and
            ' useLessThanToDate to True, then returns status.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState; all five values are ByVal here.
        ''' </summary>
        Public Overloads Sub cim_FinancialExportReportV2Async(ByVal sessionId As String, ByVal afterTimestamp As Date, ByVal beforeTimestamp As Date, ByVal transactionList As FinancialExportTransactions, ByVal useLessThanToDate As Boolean)
            Me.cim_FinancialExportReportV2Async(sessionId, afterTimestamp, beforeTimestamp, transactionList, useLessThanToDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' None of the four values the server returns reach the caller's variables; they come back
        ''' only in the Results of the Completed event.
        ''' </summary>
        Public Overloads Sub cim_FinancialExportReportV2Async(ByVal sessionId As String, ByVal afterTimestamp As Date, ByVal beforeTimestamp As Date, ByVal transactionList As FinancialExportTransactions, ByVal useLessThanToDate As Boolean, ByVal userState As Object)
            If (Me.cim_FinancialExportReportV2OperationCompleted Is Nothing) Then
                Me.cim_FinancialExportReportV2OperationCompleted = AddressOf Me.Oncim_FinancialExportReportV2OperationCompleted
            End If
            ' The array order must match cim_FinancialExportReportV2 exactly, because InvokeAsync
            ' maps it to that method's parameters.
            Me.InvokeAsync("cim_FinancialExportReportV2", New Object() {sessionId, afterTimestamp, beforeTimestamp, transactionList, useLessThanToDate}, Me.cim_FinancialExportReportV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion values in cim_FinancialExportReportV2CompletedEventArgs.
        ''' </summary>
        Private Sub Oncim_FinancialExportReportV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_FinancialExportReportV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cim_FinancialExportReportV2Completed(Me, New cim_FinancialExportReportV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' For sync_GetCIMAccounts, AfterTimestamp is an input only; the Accounts list is the one
        ''' value copied back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMAccounts", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMAccounts(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByRef AccountList As Accounts) As cResponse
            ' Sends three values; slot 1 of the result holds the returned Accounts.
            Dim results() As Object = Me.Invoke("sync_GetCIMAccounts", New Object() {SessionID, AfterTimestamp, AccountList})
            AccountList = CType(results(1),Accounts)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetCIMAccountsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AccountList As Accounts)
            Me.sync_GetCIMAccountsAsync(SessionID, AfterTimestamp, AccountList, Nothing)
        End Sub
        
        ''' <summary>
        ''' The accounts the server returns are available only from sync_GetCIMAccountsCompleted.
        ''' </summary>
        Public Overloads Sub sync_GetCIMAccountsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AccountList As Accounts, ByVal userState As Object)
            If (Me.sync_GetCIMAccountsOperationCompleted Is Nothing) Then
                Me.sync_GetCIMAccountsOperationCompleted = AddressOf Me.Onsync_GetCIMAccountsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMAccounts", New Object() {SessionID, AfterTimestamp, AccountList}, Me.sync_GetCIMAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sync_GetCIMAccountsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub Onsync_GetCIMAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMAccountsCompleted(Me, New sync_GetCIMAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetCIMAccountAddresses has the same shape as sync_GetCIMAccounts but carries an
        ''' AccountAddresses list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMAccountAddresses", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMAccountAddresses(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByRef AddressList As AccountAddresses) As cResponse
            ' Slot 1 of the result replaces the caller's AddressList.
            Dim results() As Object = Me.Invoke("sync_GetCIMAccountAddresses", New Object() {SessionID, AfterTimestamp, AddressList})
            AddressList = CType(results(1),AccountAddresses)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetCIMAccountAddressesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AddressList As AccountAddresses)
            Me.sync_GetCIMAccountAddressesAsync(SessionID, AfterTimestamp, AddressList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds Onsync_GetCIMAccountAddressesOperationCompleted the first time it is needed, then
        ''' starts the call.
        ''' </summary>
        Public Overloads Sub sync_GetCIMAccountAddressesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AddressList As AccountAddresses, ByVal userState As Object)
            If (Me.sync_GetCIMAccountAddressesOperationCompleted Is Nothing) Then
                Me.sync_GetCIMAccountAddressesOperationCompleted = AddressOf Me.Onsync_GetCIMAccountAddressesOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMAccountAddresses", New Object() {SessionID, AfterTimestamp, AddressList}, Me.sync_GetCIMAccountAddressesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion values in sync_GetCIMAccountAddressesCompletedEventArgs.
        ''' </summary>
        Private Sub Onsync_GetCIMAccountAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMAccountAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMAccountAddressesCompleted(Me, New sync_GetCIMAccountAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetCIMDocuments adds an Integer AfterKey beside AfterTimestamp. Both are ByVal
        ''' request values and neither is written back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMDocuments", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMDocuments(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByRef DocumentList As Documents) As cResponse
            ' Sends four values; only the Documents in slot 1 comes back to the caller.
            Dim results() As Object = Me.Invoke("sync_GetCIMDocuments", New Object() {SessionID, AfterTimestamp, AfterKey, DocumentList})
            DocumentList = CType(results(1),Documents)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetCIMDocumentsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal DocumentList As Documents)
            Me.sync_GetCIMDocumentsAsync(SessionID, AfterTimestamp, AfterKey, DocumentList, Nothing)
        End Sub
        
        ''' <summary>
        ''' AfterKey goes into the request array as the third element, matching the blocking
        ''' signature.
        ''' </summary>
        Public Overloads Sub sync_GetCIMDocumentsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal DocumentList As Documents, ByVal userState As Object)
            If (Me.sync_GetCIMDocumentsOperationCompleted Is Nothing) Then
                Me.sync_GetCIMDocumentsOperationCompleted = AddressOf Me.Onsync_GetCIMDocumentsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMDocuments", New Object() {SessionID, AfterTimestamp, AfterKey, DocumentList}, Me.sync_GetCIMDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sync_GetCIMDocumentsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub Onsync_GetCIMDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMDocumentsCompleted(Me, New sync_GetCIMDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In sync_GetCIMTransactions the ByRef TransactionList comes before a trailing ByVal flag.
        ''' Only ByRef values take result slots, so the list is still in slot 1 even though it is
        ''' not the last parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMTransactions", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMTransactions(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByRef TransactionList As Transactions, ByVal IncludeAdditionalTransactionTypes As Boolean) As cResponse
            ' IncludeAdditionalTransactionTypes is sent as the fifth element; being ByVal, it has
            ' no slot in the result array.
            Dim results() As Object = Me.Invoke("sync_GetCIMTransactions", New Object() {SessionID, AfterTimestamp, AfterKey, TransactionList, IncludeAdditionalTransactionTypes})
            TransactionList = CType(results(1),Transactions)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState and passes the flag through unchanged.
        ''' </summary>
        Public Overloads Sub sync_GetCIMTransactionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal TransactionList As Transactions, ByVal IncludeAdditionalTransactionTypes As Boolean)
            Me.sync_GetCIMTransactionsAsync(SessionID, AfterTimestamp, AfterKey, TransactionList, IncludeAdditionalTransactionTypes, Nothing)
        End Sub
        
        ''' <summary>
        ''' The returned Transactions come only through sync_GetCIMTransactionsCompleted.
        ''' </summary>
        Public Overloads Sub sync_GetCIMTransactionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal TransactionList As Transactions, ByVal IncludeAdditionalTransactionTypes As Boolean, ByVal userState As Object)
            If (Me.sync_GetCIMTransactionsOperationCompleted Is Nothing) Then
                Me.sync_GetCIMTransactionsOperationCompleted = AddressOf Me.Onsync_GetCIMTransactionsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMTransactions", New Object() {SessionID, AfterTimestamp, AfterKey, TransactionList, IncludeAdditionalTransactionTypes}, Me.sync_GetCIMTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion values in sync_GetCIMTransactionsCompletedEventArgs.
        ''' </summary>
        Private Sub Onsync_GetCIMTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMTransactionsCompleted(Me, New sync_GetCIMTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetCIMDocumentNumbers takes two String inputs in place of a timestamp; both are
        ''' ByVal and shape only the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMDocumentNumbers", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMDocumentNumbers(ByVal SessionID As String, ByVal AfterDocumentName As String, ByVal AfterOrganisationCode As String, ByRef DocumentNumberList As DocumentNumbers) As cResponse
            ' Sends AfterDocumentName and AfterOrganisationCode in the order they are declared,
            ' after SessionID.
            Dim results() As Object = Me.Invoke("sync_GetCIMDocumentNumbers", New Object() {SessionID, AfterDocumentName, AfterOrganisationCode, DocumentNumberList})
            ' The caller's DocumentNumberList is replaced with the DocumentNumbers from slot 1.
            DocumentNumberList = CType(results(1),DocumentNumbers)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetCIMDocumentNumbersAsync(ByVal SessionID As String, ByVal AfterDocumentName As String, ByVal AfterOrganisationCode As String, ByVal DocumentNumberList As DocumentNumbers)
            Me.sync_GetCIMDocumentNumbersAsync(SessionID, AfterDocumentName, AfterOrganisationCode, DocumentNumberList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds Onsync_GetCIMDocumentNumbersOperationCompleted the first time it is needed, then
        ''' starts the call.
        ''' </summary>
        Public Overloads Sub sync_GetCIMDocumentNumbersAsync(ByVal SessionID As String, ByVal AfterDocumentName As String, ByVal AfterOrganisationCode As String, ByVal DocumentNumberList As DocumentNumbers, ByVal userState As Object)
            If (Me.sync_GetCIMDocumentNumbersOperationCompleted Is Nothing) Then
                Me.sync_GetCIMDocumentNumbersOperationCompleted = AddressOf Me.Onsync_GetCIMDocumentNumbersOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMDocumentNumbers", New Object() {SessionID, AfterDocumentName, AfterOrganisationCode, DocumentNumberList}, Me.sync_GetCIMDocumentNumbersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sync_GetCIMDocumentNumbersCompleted only when a handler is attached.
        ''' </summary>
        Private Sub Onsync_GetCIMDocumentNumbersOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMDocumentNumbersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMDocumentNumbersCompleted(Me, New sync_GetCIMDocumentNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sync_GetCIMTransactionTracks uses the same three-parameter shape as sync_GetCIMAccounts,
        ''' carrying a TransactionTracks list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMTransactionTracks", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetCIMTransactionTracks(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByRef TransactionTrackList As TransactionTracks) As cResponse
            ' Slot 1 of the result holds the returned TransactionTracks.
            Dim results() As Object = Me.Invoke("sync_GetCIMTransactionTracks", New Object() {SessionID, AfterTimestamp, TransactionTrackList})
            TransactionTrackList = CType(results(1),TransactionTracks)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sync_GetCIMTransactionTracksAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal TransactionTrackList As TransactionTracks)
            Me.sync_GetCIMTransactionTracksAsync(SessionID, AfterTimestamp, TransactionTrackList, Nothing)
        End Sub
        
        ''' <summary>
        ''' The track list passed here is request data only; the server's list arrives through the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub sync_GetCIMTransactionTracksAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal TransactionTrackList As TransactionTracks, ByVal userState As Object)
            If (Me.sync_GetCIMTransactionTracksOperationCompleted Is Nothing) Then
                Me.sync_GetCIMTransactionTracksOperationCompleted = AddressOf Me.Onsync_GetCIMTransactionTracksOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCIMTransactionTracks", New Object() {SessionID, AfterTimestamp, TransactionTrackList}, Me.sync_GetCIMTransactionTracksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion values in sync_GetCIMTransactionTracksCompletedEventArgs.
        ''' </summary>
        Private Sub Onsync_GetCIMTransactionTracksOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCIMTransactionTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCIMTransactionTracksCompleted(Me, New sync_GetCIMTransactionTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
