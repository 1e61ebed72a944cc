' A SOAP client proxy for the loyalty service, with a value class for each result record the
' service returns. Each web operation has a blocking method and a pair of asynchronous overloads.
' The blocking method calls Invoke and casts element 0 of the returned array to the declared
' result type. The asynchronous overloads call InvokeAsync with a shared per-operation callback.
' That callback runs the matching On...OperationCompleted handler, which wraps the outcome in
' typed event arguments and raises the operation's Completed event. Callers therefore subscribe to
' the event before calling the Async method, and read results from the event arguments rather than
' from a return value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each Completed event below is raised by the matching On...OperationCompleted handler
        ''' once the InvokeAsync call it started has finished, failed or been cancelled. A handler
        ''' attached after the Async call may still receive that call's result, because nothing is
        ''' raised until the response arrives.
        ''' </summary>
        Public Event PosLinkAddTransactionDetailsV2Completed As PosLinkAddTransactionDetailsV2CompletedEventHandler
        
        Public Event GetCustomerTransactionItemsCompleted As GetCustomerTransactionItemsCompletedEventHandler
        
        Public Event GetCustomerTransactionsCompleted As GetCustomerTransactionsCompletedEventHandler
        
        Public Event GetAdjustmentCodeCompleted As GetAdjustmentCodeCompletedEventHandler
        
        Public Event GetCylanixAdjustmentCodeCompleted As GetCylanixAdjustmentCodeCompletedEventHandler
        
        Public Event GetCustomerTransactionsDetailCompleted As GetCustomerTransactionsDetailCompletedEventHandler
        
        ''' <summary>
        ''' The PelviVioAddTransactionDetails operation raises this event after an upload, and its
        ''' arguments carry the Boolean outcome.
        ''' </summary>
        Public Event PelviVioAddTransactionDetailsCompleted As PelviVioAddTransactionDetailsCompletedEventHandler
        
        Public Event PosLinkGetCustomerCardsCompleted As PosLinkGetCustomerCardsCompletedEventHandler
        
        Public Event PosLinkUpdateCustomerDetailsCompleted As PosLinkUpdateCustomerDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Turns the library's generic completion object into the typed
        ''' PosLinkAddTransactionDetailsV2CompletedEventArgs. It does this only when at least one
        ''' handler is attached to PosLinkAddTransactionDetailsV2Completed.
        ''' </summary>
        Private Sub OnPosLinkAddTransactionDetailsV2OperationCompleted(ByVal arg As Object)
            ' PosLinkAddTransactionDetailsV2CompletedEvent is the hidden backing delegate that
            ' Visual Basic creates for the event, and it is Nothing while no handler is attached.
            ' The check skips the cast and the allocation when nobody is listening.
            If (Not (Me.PosLinkAddTransactionDetailsV2CompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' matches the object the library supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, Error, Cancelled flag and the caller's UserState are all
                ' passed through unchanged. When Error is set, the results should not be read.
                RaiseEvent PosLinkAddTransactionDetailsV2Completed(Me, New PosLinkAddTransactionDetailsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces in this attribute must match the service contract
        ''' exactly. Wrapped literal style sends the parameters as child elements of one element
        ''' named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/GetCustomerTransactionItems", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerTransactionItems(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String, ByVal lOffsetFilter As Long, ByVal eLineTypeFilter As eNumTransLineTypes, ByVal bFilterByLineType As Boolean, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer) As cGetCustomerTransactionItemsResult
            ' Invoke finds this method's SOAP metadata by the name in the string, so the string
            ' must stay equal to the method name. The Object array must list the arguments in the
            ' same order as the parameters. The day, month and year filters travel as separate
            ' integers and are not validated here.
            Dim results() As Object = Me.Invoke("GetCustomerTransactionItems", New Object() {szKey, lCustomerNo, szLocation, lOffsetFilter, eLineTypeFilter, bFilterByLineType, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo})
            ' Element 0 of the array returned by Invoke is the operation's return value. A missing
            ' response body therefore gives Nothing here instead of throwing.
            Return CType(results(0),cGetCustomerTransactionItemsResult)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a userState of Nothing, so its completion cannot be told
        ''' apart from other calls that also pass no state.
        ''' </summary>
        Public Overloads Sub GetCustomerTransactionItemsAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String, ByVal lOffsetFilter As Long, ByVal eLineTypeFilter As eNumTransLineTypes, ByVal bFilterByLineType As Boolean, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer)
            Me.GetCustomerTransactionItemsAsync(szKey, lCustomerNo, szLocation, lOffsetFilter, eLineTypeFilter, bFilterByLineType, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerTransactionItemsAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String, ByVal lOffsetFilter As Long, ByVal eLineTypeFilter As eNumTransLineTypes, ByVal bFilterByLineType As Boolean, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused for every later call.
            ' Every call to this operation therefore shares one handler, and the handler tells
            ' calls apart only by userState.
            If (Me.GetCustomerTransactionItemsOperationCompleted Is Nothing) Then
                Me.GetCustomerTransactionItemsOperationCompleted = AddressOf Me.OnGetCustomerTransactionItemsOperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives later through
            ' OnGetCustomerTransactionItemsOperationCompleted, which runs on the synchronization
            ' context that was current when this call was made.
            Me.InvokeAsync("GetCustomerTransactionItems", New Object() {szKey, lCustomerNo, szLocation, lOffsetFilter, eLineTypeFilter, bFilterByLineType, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo}, Me.GetCustomerTransactionItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetCustomerTransactionItemsAsync. It repeats the handler-check,
        ''' cast and raise sequence used by every other On...OperationCompleted method in this
        ''' class.
        ''' </summary>
        Private Sub OnGetCustomerTransactionItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerTransactionItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerTransactionItemsCompleted(Me, New GetCustomerTransactionItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the customer's transactions for one location with no date or line-type filter,
        ''' unlike GetCustomerTransactionItems.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/GetCustomerTransactions", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerTransactions(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String) As cGetCustomerTransactionsResult
            ' The three arguments are sent in the same order as the parameters. Invoke blocks
            ' until the response arrives or the request fails.
            Dim results() As Object = Me.Invoke("GetCustomerTransactions", New Object() {szKey, lCustomerNo, szLocation})
            Return CType(results(0),cGetCustomerTransactionsResult)
        End Function
        
        ''' <summary>
        ''' Overload that supplies no userState, for callers that keep at most one
        ''' GetCustomerTransactions request pending.
        ''' </summary>
        Public Overloads Sub GetCustomerTransactionsAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String)
            Me.GetCustomerTransactionsAsync(szKey, lCustomerNo, szLocation, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerTransactionsAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String, ByVal userState As Object)
            ' This is the same lazy, single creation of the callback used by the other operations,
            ' so all GetCustomerTransactions calls share one delegate.
            If (Me.GetCustomerTransactionsOperationCompleted Is Nothing) Then
                Me.GetCustomerTransactionsOperationCompleted = AddressOf Me.OnGetCustomerTransactionsOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerTransactions", New Object() {szKey, lCustomerNo, szLocation}, Me.GetCustomerTransactionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCustomerTransactionsCompleted only when it has subscribers. Callers should
        ''' check Error and Cancelled on the arguments before they read the result.
        ''' </summary>
        Private Sub OnGetCustomerTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerTransactionsCompleted(Me, New GetCustomerTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation returns cGetCylanixAdjustmentCodeResult, the same type as
        ''' GetCylanixAdjustmentCode, so one piece of result handling can serve both. It sends only
        ''' a description, with no code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/GetAdjustmentCode", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdjustmentCode(ByVal szKey As String, ByVal szDescription As String) As cGetCylanixAdjustmentCodeResult
            ' Sends only the key and the description. The reply is read as
            ' cGetCylanixAdjustmentCodeResult, just as GetCylanixAdjustmentCode reads its reply.
            Dim results() As Object = Me.Invoke("GetAdjustmentCode", New Object() {szKey, szDescription})
            Return CType(results(0),cGetCylanixAdjustmentCodeResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub GetAdjustmentCodeAsync(ByVal szKey As String, ByVal szDescription As String)
            Me.GetAdjustmentCodeAsync(szKey, szDescription, Nothing)
        End Sub
        
        Public Overloads Sub GetAdjustmentCodeAsync(ByVal szKey As String, ByVal szDescription As String, ByVal userState As Object)
            ' The first asynchronous call creates the shared callback, and every later
            ' GetAdjustmentCodeAsync call reuses it.
            If (Me.GetAdjustmentCodeOperationCompleted Is Nothing) Then
                Me.GetAdjustmentCodeOperationCompleted = AddressOf Me.OnGetAdjustmentCodeOperationCompleted
            End If
            ' Two arguments are sent, in the order key then description, which matches the
            ' blocking GetAdjustmentCode call.
            Me.InvokeAsync("GetAdjustmentCode", New Object() {szKey, szDescription}, Me.GetAdjustmentCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetAdjustmentCodeAsync. It raises GetAdjustmentCodeCompleted with
        ''' GetAdjustmentCodeCompletedEventArgs, even though the result type is shared with the
        ''' Cylanix operation.
        ''' </summary>
        Private Sub OnGetAdjustmentCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAdjustmentCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAdjustmentCodeCompleted(Me, New GetAdjustmentCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a code and a description. The result type is shared with GetAdjustmentCode, so
        ''' code that unpacks one result can unpack the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/GetCylanixAdjustmentCode", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCylanixAdjustmentCode(ByVal szKey As String, ByVal szCode As String, ByVal szDesc As String) As cGetCylanixAdjustmentCodeResult
            ' The argument order is key, code, description, and the service depends on that order.
            Dim results() As Object = Me.Invoke("GetCylanixAdjustmentCode", New Object() {szKey, szCode, szDesc})
            Return CType(results(0),cGetCylanixAdjustmentCodeResult)
        End Function
        
        Public Overloads Sub GetCylanixAdjustmentCodeAsync(ByVal szKey As String, ByVal szCode As String, ByVal szDesc As String)
            Me.GetCylanixAdjustmentCodeAsync(szKey, szCode, szDesc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous overload. The userState passed here comes back unchanged in
        ''' GetCylanixAdjustmentCodeCompletedEventArgs so the caller can match the reply to its
        ''' request.
        ''' </summary>
        Public Overloads Sub GetCylanixAdjustmentCodeAsync(ByVal szKey As String, ByVal szCode As String, ByVal szDesc As String, ByVal userState As Object)
            If (Me.GetCylanixAdjustmentCodeOperationCompleted Is Nothing) Then
                Me.GetCylanixAdjustmentCodeOperationCompleted = AddressOf Me.OnGetCylanixAdjustmentCodeOperationCompleted
            End If
            Me.InvokeAsync("GetCylanixAdjustmentCode", New Object() {szKey, szCode, szDesc}, Me.GetCylanixAdjustmentCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetCylanixAdjustmentCodeAsync. Nothing is raised when no handler
        ''' is attached.
        ''' </summary>
        Private Sub OnGetCylanixAdjustmentCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCylanixAdjustmentCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCylanixAdjustmentCodeCompleted(Me, New GetCylanixAdjustmentCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Gets the detail for a single transaction identified by lHeadID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/GetCustomerTransactionsDetail", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerTransactionsDetail(ByVal szKey As String, ByVal lHeadID As Long) As cGetCustomerTransactionsDetailResult
            ' Only the key and the identifier are sent. Invoke does not check the identifier
            ' before sending it.
            Dim results() As Object = Me.Invoke("GetCustomerTransactionsDetail", New Object() {szKey, lHeadID})
            Return CType(results(0),cGetCustomerTransactionsDetailResult)
        End Function
        
        Public Overloads Sub GetCustomerTransactionsDetailAsync(ByVal szKey As String, ByVal lHeadID As Long)
            Me.GetCustomerTransactionsDetailAsync(szKey, lHeadID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy callback set-up as the other Async overloads, followed by a non-blocking
        ''' send of the key and lHeadID.
        ''' </summary>
        Public Overloads Sub GetCustomerTransactionsDetailAsync(ByVal szKey As String, ByVal lHeadID As Long, ByVal userState As Object)
            If (Me.GetCustomerTransactionsDetailOperationCompleted Is Nothing) Then
                Me.GetCustomerTransactionsDetailOperationCompleted = AddressOf Me.OnGetCustomerTransactionsDetailOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerTransactionsDetail", New Object() {szKey, lHeadID}, Me.GetCustomerTransactionsDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetCustomerTransactionsDetailAsync. It raises
        ''' GetCustomerTransactionsDetailCompleted with the wrapped outcome.
        ''' </summary>
        Private Sub OnGetCustomerTransactionsDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerTransactionsDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerTransactionsDetailCompleted(Me, New GetCustomerTransactionsDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uploads one transaction header with its lines, together with a business date and a time
        ''' passed as separate integers. This operation sends no key argument, unlike the other
        ''' operations here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/PelviVioAddTransactionDetails", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PelviVioAddTransactionDetails(ByVal objHeader As cTransHeader, ByVal arrLines() As cTransDetails, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMinute As Integer) As Boolean
            ' The header object and the line array are serialized into the request in the order
            ' listed. An empty array and Nothing may not serialize to the same XML.
            Dim results() As Object = Me.Invoke("PelviVioAddTransactionDetails", New Object() {objHeader, arrLines, iBusDay, iBusMonth, iBusYear, iHour, iMinute})
            ' With Option Strict Off, CType turns a Nothing result into False. A missing value
            ' therefore reads the same as a False reply from the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub PelviVioAddTransactionDetailsAsync(ByVal objHeader As cTransHeader, ByVal arrLines() As cTransDetails, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMinute As Integer)
            Me.PelviVioAddTransactionDetailsAsync(objHeader, arrLines, iBusDay, iBusMonth, iBusYear, iHour, iMinute, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload. The arguments are packed in the same order as in the blocking call, so
        ''' the service receives the same message whichever path is used.
        ''' </summary>
        Public Overloads Sub PelviVioAddTransactionDetailsAsync(ByVal objHeader As cTransHeader, ByVal arrLines() As cTransDetails, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMinute As Integer, ByVal userState As Object)
            If (Me.PelviVioAddTransactionDetailsOperationCompleted Is Nothing) Then
                Me.PelviVioAddTransactionDetailsOperationCompleted = AddressOf Me.OnPelviVioAddTransactionDetailsOperationCompleted
            End If
            Me.InvokeAsync("PelviVioAddTransactionDetails", New Object() {objHeader, arrLines, iBusDay, iBusMonth, iBusYear, iHour, iMinute}, Me.PelviVioAddTransactionDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for PelviVioAddTransactionDetailsAsync. It forwards the Results array
        ''' unchanged.
        ''' </summary>
        Private Sub OnPelviVioAddTransactionDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PelviVioAddTransactionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PelviVioAddTransactionDetailsCompleted(Me, New PelviVioAddTransactionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Gets a customer's cards. bActiveOnly, the business date and the scheme type are all
        ''' passed to the service, which applies them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/PosLinkGetCustomerCards", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGetCustomerCards(ByVal szKey As String, ByVal lCustomer As Long, ByVal bActiveOnly As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal eSchemeType As eNumSchemeType) As cPosLinkGetCustomerCardsResult
            ' There are seven arguments, and their order must match the parameter list above for
            ' the wrapped request to line up.
            Dim results() As Object = Me.Invoke("PosLinkGetCustomerCards", New Object() {szKey, lCustomer, bActiveOnly, iBusDay, iBusMonth, iBusYear, eSchemeType})
            ' The reply is a cPosLinkGetCustomerCardsResult. Its m_bError flag and text report
            ' failures the service detected, separately from transport errors, which surface as
            ' exceptions.
            Return CType(results(0),cPosLinkGetCustomerCardsResult)
        End Function
        
        Public Overloads Sub PosLinkGetCustomerCardsAsync(ByVal szKey As String, ByVal lCustomer As Long, ByVal bActiveOnly As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal eSchemeType As eNumSchemeType)
            Me.PosLinkGetCustomerCardsAsync(szKey, lCustomer, bActiveOnly, iBusDay, iBusMonth, iBusYear, eSchemeType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous overload. Concurrent requests should each pass a distinct userState so
        ''' the single shared handler can tell their replies apart.
        ''' </summary>
        Public Overloads Sub PosLinkGetCustomerCardsAsync(ByVal szKey As String, ByVal lCustomer As Long, ByVal bActiveOnly As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal eSchemeType As eNumSchemeType, ByVal userState As Object)
            If (Me.PosLinkGetCustomerCardsOperationCompleted Is Nothing) Then
                Me.PosLinkGetCustomerCardsOperationCompleted = AddressOf Me.OnPosLinkGetCustomerCardsOperationCompleted
            End If
            Me.InvokeAsync("PosLinkGetCustomerCards", New Object() {szKey, lCustomer, bActiveOnly, iBusDay, iBusMonth, iBusYear, eSchemeType}, Me.PosLinkGetCustomerCardsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for PosLinkGetCustomerCardsAsync.
        ''' </summary>
        Private Sub OnPosLinkGetCustomerCardsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkGetCustomerCardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkGetCustomerCardsCompleted(Me, New PosLinkGetCustomerCardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a customer record together with a search type, a clerk identifier, a business
        ''' date, an e-mail check flag and an update mode. It returns a cAddCustomerResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.pelvivioonline.com/PosLinkUpdateCustomerDetails", RequestNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", ResponseNamespace:="http://poslinkloyaltyservice.pelvivioonline.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkUpdateCustomerDetails(ByVal szKey As String, ByVal objCustomer As cCustomerSearchRec, ByVal eCustomerType As eCustomerSearchType, ByVal lClerkID As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bCheckEmailAddress As Boolean, ByVal eNumUpdateMode As eUpdateMode) As cAddCustomerResult
            ' Nine arguments are sent in parameter order. objCustomer is serialized in full as
            ' part of the request.
            Dim results() As Object = Me.Invoke("PosLinkUpdateCustomerDetails", New Object() {szKey, objCustomer, eCustomerType, lClerkID, iBusDay, iBusMonth, iBusYear, bCheckEmailAddress, eNumUpdateMode})
            ' The result carries the error flag, the error text and a customer number, and it may
            ' be Nothing when the response holds no return value.
            Return CType(results(0),cAddCustomerResult)
        End Function
        
        Public Overloads Sub PosLinkUpdateCustomerDetailsAsync(ByVal szKey As String, ByVal objCustomer As cCustomerSearchRec, ByVal eCustomerType As eCustomerSearchType, ByVal lClerkID As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bCheckEmailAddress As Boolean, ByVal eNumUpdateMode As eUpdateMode)
            Me.PosLinkUpdateCustomerDetailsAsync(szKey, objCustomer, eCustomerType, lClerkID, iBusDay, iBusMonth, iBusYear, bCheckEmailAddress, eNumUpdateMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created lazily and then reused, so every
        ''' PosLinkUpdateCustomerDetailsAsync call is reported through the same handler and event.
        ''' </summary>
        Public Overloads Sub PosLinkUpdateCustomerDetailsAsync(ByVal szKey As String, ByVal objCustomer As cCustomerSearchRec, ByVal eCustomerType As eCustomerSearchType, ByVal lClerkID As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bCheckEmailAddress As Boolean, ByVal eNumUpdateMode As eUpdateMode, ByVal userState As Object)
            If (Me.PosLinkUpdateCustomerDetailsOperationCompleted Is Nothing) Then
                Me.PosLinkUpdateCustomerDetailsOperationCompleted = AddressOf Me.OnPosLinkUpdateCustomerDetailsOperationCompleted
            End If
            Me.InvokeAsync("PosLinkUpdateCustomerDetails", New Object() {szKey, objCustomer, eCustomerType, lClerkID, iBusDay, iBusMonth, iBusYear, bCheckEmailAddress, eNumUpdateMode}, Me.PosLinkUpdateCustomerDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for PosLinkUpdateCustomerDetailsAsync. It raises
        ''' PosLinkUpdateCustomerDetailsCompleted with the wrapped outcome.
        ''' </summary>
        Private Sub OnPosLinkUpdateCustomerDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkUpdateCustomerDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkUpdateCustomerDetailsCompleted(Me, New PosLinkUpdateCustomerDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method and simply forwards to it. A pending asynchronous call started
        ''' with the same userState is cancelled, and its Completed event then reports Cancelled as
        ''' True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty URL returns False before any parsing, so a blank setting is
            ' treated as not local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for a relative or malformed
            ' URL, and this method does not catch it.
            Dim wsUri As System.Uri = New System.Uri(url)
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Partial Public Class cUseStampResult
        
        ''' <summary>
        ''' Backing field for m_bError. XmlSerializer fills it through the public property when the
        ''' response is read.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' Holds the service's error text. It stays Nothing when the element is absent from the
        ''' response.
        ''' </summary>
        Private m_szErrorField As String
        
        ''' <summary>
        ''' XmlSerializer writes and reads public read-write properties as elements named after the
        ''' property, so renaming one changes the XML it expects.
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Partial Public Class cAddCustomerResult
        
        ''' <summary>
        ''' The error flag that the service sets on a customer add or update.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Holds the customer number returned by the service. As a Long value type it reads 0 when
        ''' the response omits the element.
        ''' </summary>
        Private m_lCustomerNoField As Long
        
        ''' <summary>
        ''' XmlSerializer handles the public properties in declaration order, so the order of these
        ''' properties must not change if the wire layout is to stay the same.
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
        
        ''' <summary>
        ''' Exposes the customer number that PosLinkUpdateCustomerDetails returns.
        ''' </summary>
        Public Property m_lCustomerNo() As Long
            Get
                Return Me.m_lCustomerNoField
            End Get
            Set
                Me.m_lCustomerNoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Partial Public Class cPosLinkGetCustomerCardsResult
        
        ''' <summary>
        ''' This flag is set when the card lookup fails on the service side. Transport faults raise
        ''' exceptions instead and never reach this object.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Card records returned by PosLinkGetCustomerCards. The field is Nothing until the
        ''' serializer assigns it, so callers should test for Nothing before they loop over it.
        ''' </summary>
        Private m_arrCardsField() As cCardRec
        
        ''' <summary>
        ''' Diet requirement records returned alongside the cards. Like the card array, this field
        ''' can be Nothing.
        ''' </summary>
        Private m_arrDietReqField() As cDietRequirementRec
        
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
        ''' The public array property that XmlSerializer uses to fill and read m_arrCardsField.
        ''' </summary>
        Public Property m_arrCards() As cCardRec()
            Get
                Return Me.m_arrCardsField
            End Get
            Set
                Me.m_arrCardsField = value
            End Set
        End Property
        
        Public Property m_arrDietReq() As cDietRequirementRec()
            Get
                Return Me.m_arrDietReqField
            End Get
            Set
                Me.m_arrDietReqField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://poslinkloyaltyservice.pelvivioonline.com/")>  _
    Partial Public Class cCardRec
        
        ''' <summary>
        ''' One loyalty card as the service describes it. It combines lookup flags, dates, nested
        ''' scheme and customer records, reward arrays and its own error fields.
        ''' </summary>
        Private m_bCompanyFoundField As Boolean
        
        Private m_szCardNoField As String
        
        ''' <summary>
        ''' Date is a value type, so when a date element is missing this field keeps Date.MinValue
        ''' rather than Nothing.
        ''' </summary>
        Private m_dtDateIssuedField As Date
        
        Private m_dtDateExpiredField As Date
        
        Private m_dtDateLastUsedField As Date
        
        Private m_bEnabledField As Boolean
        
        ''' <summary>
        ''' Set by the service, separately from m_bCompanyFound. Both flags are carried as sent, and
        ''' this class does not interpret either one.
        ''' </summary>
        Private m_bFoundField As Boolean
        
        ''' <summary>
        ''' Holds a nested cSchemeRec object, which is serialized as a child element with its own
        ''' properties.
        ''' </summary>
        Private m_SchemeDetailsField As cSchemeRec
        
        ''' <summary>
        ''' Holds the nested customer record for the card holder, which can be Nothing if the
        ''' element is absent.
        ''' </summary>
        Private m_CustomerDetailsField As cCustomerRec
        
        Private m_bOffLineRecordField As Boolean
        
        Private m_szActivationCodeField As String
        
        ''' <summary>
        ''' Sign-up message lines are carried as a string array, one element per line. The array is
        ''' Nothing when the service sends none.
        ''' </summary>
        Private m_arrSignUpMessageField() As String
        
        ''' <summary>
        ''' The use restrictions and the adjustment rewards below share the cCounterResult type, and
        ''' only the property name tells them apart in the XML.
        ''' </summary>
        Private m_arrLoyaltyUseRestrictionsField() As cCounterResult
        
        Private m_arrAdjustmentRewardsField() As cCounterResult
        
        Private m_arrStampCardRewardsField() As cStampReward
        
        Private m_arrStampCardsField() As cStampCardRec
        
        Private m_arrBonusOffersField() As cLoyaltyBonusOffersRec
        
        ''' <summary>
        ''' This card-level error flag is separate from the m_bError of the enclosing
        ''' cPosLinkGetCustomerCardsResult, so each level must be checked on its own.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        ''' <summary>
        ''' The error text for this card is named m_szErrorText, whereas the result classes above
        ''' use m_szError.
        ''' </summary>
        Private m_szErrorTextField As String
        
        Private m_szServiceVersionField As String
        
        ''' <summary>
        ''' A Double that is carried as sent, and it is 0 when the element is absent.
        ''' </summary>
        Private m_dSpendToDateResetField As Double
        
        ''' <summary>
        ''' Reward records for the card, and the field can be Nothing.
        ''' </summary>
        Private m_arrRewardsField() As cLoyaltyReward
        
        ''' <summary>
        ''' As in every class here, each property below only reads or writes its backing field and
        ''' does no checking.
        ''' </summary>
        Public Property m_bCompanyFound() As Boolean
            Get
                Return Me.m_bCompanyFoundField
            End Get
            Set
                Me.m_bCompanyFoundField = value
            End Set
        End Property
        
        Public Property m_szCardNo() As String
            Get
                Return Me.m_szCardNoField
            End Get
            Set
                Me.m_szCardNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The issue date of the card, which reads Date.MinValue when the element is not sent.
        ''' </summary>
        Public Property m_dtDateIssued() As Date
            Get
                Return Me.m_dtDateIssuedField
            End Get
            Set
                Me.m_dtDateIssuedField = value
            End Set
        End Property
        
        Public Property m_dtDateExpired() As Date
            Get
                Return Me.m_dtDateExpiredField
            End Get
            Set
                Me.m_dtDateExpiredField = value
            End Set
        End Property
        
        Public Property m_dtDateLastUsed() As Date
            Get
                Return Me.m_dtDateLastUsedField
            End Get
            Set
                Me.m_dtDateLastUsedField = value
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
        
        Public Property m_bFound() As Boolean
            Get
                Return Me.m_bFoundField
            End Get
            Set
                Me.m_bFoundField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the nested scheme record. Changing the object it returns changes the card's
        ''' copy, because the reference itself is returned.
        ''' </summary>
        Public Property m_SchemeDetails() As cSchemeRec
            Get
                Return Me.m_SchemeDetailsField
            End Get
            Set
                Me.m_SchemeDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the nested customer record by reference, as this class does for every
        ''' object-valued property.
        ''' </summary>
        Public Property m_CustomerDetails() As cCustomerRec
            Get
                Return Me.m_CustomerDetailsField
            End Get
            Set
                Me.m_CustomerDetailsField = value
            End Set
        End Property
        
        Public Property m_bOffLineRecord() As Boolean
            Get
                Return Me.m_bOffLineRecordField
            End Get
            Set
                Me.m_bOffLineRecordField = value
            End Set
        End Property
        
        Public Property m_szActivationCode() As String
            Get
                Return Me.m_szActivationCodeField
            End Get
            Set
                Me.m_szActivationCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the array itself, so writing to an element of it changes the data held by this
        ''' card.
        ''' </summary>
        Public Property m_arrSignUpMessage() As String()
            Get
                Return Me.m_arrSignUpMessageField
            End Get
            Set
                Me.m_arrSignUpMessageField = value
            End Set
        End Property
        
        Public Property m_arrLoyaltyUseRestrictions() As cCounterResult()
            Get
                Return Me.m_arrLoyaltyUseRestrictionsField
            End Get
            Set
                Me.m_arrLoyaltyUseRestrictionsField = value
            End Set
        End Property
        
        Public Property m_arrAdjustmentRewards() As cCounterResult()
            Get
                Return Me.m_arrAdjustmentRewardsField
            End Get
            Set
                Me.m_arrAdjustmentRewardsField = value
            End Set
        End Property
        
        Public Property m_arrStampCardRewards() As cStampReward()
            Get
                Return Me.m_arrStampCardRewardsField
            End Get
            Set
                Me.m_arrStampCardRewardsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp card records for this card, which can be Nothing.
        ''' </summary>
        Public Property m_arrStampCards() As cStampCardRec()
            Get
                Return Me.m_arrStampCardsField
            End Get
            Set
                Me.m_arrStampCardsField = value
            End Set
        End Property
        
        Public Property m_arrBonusOffers() As cLoyaltyBonusOffersRec()
            Get
                Return Me.m_arrBonusOffersField
            End Get
            Set
                Me.m_arrBonusOffersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The per-card error flag, read and written directly through the backing field.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szErrorText() As String
            Get
                Return Me.m_szErrorTextField
            End Get
            Set
                Me.m_szErrorTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A version string reported by the service, passed through without parsing.
        ''' </summary>
        Public Property m_szServiceVersion() As String
            Get
                Return Me.m_szServiceVersionField
            End Get
            Set
                Me.m_szServiceVersionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the Double backing field without any rounding.
        ''' </summary>
        Public Property m_dSpendToDateReset() As Double
            Get
                Return Me.m_dSpendToDateResetField
            End Get
            Set
                Me.m_dSpendToDateResetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last property in the class, so XmlSerializer reads or writes the rewards element
        ''' after all the others.
        ''' </summary>
        Public Property m_arrRewards() As cLoyaltyReward()
            Get
                Return Me.m_arrRewardsField
            End Get
            Set
                Me.m_arrRewardsField = value
            End Set
        End Property
    End Class
    
End Namespace
