' Exposes reservation-related operations of a SOAP web service through the RezLynxWebServiceRouter
' client proxy: sync_ list retrievals, pmsbkg_ reservation reads, removals and payment-token
' additions, and cnb_AddEventPaymentToken. Each operation follows one pattern. A blocking function
' hands its arguments to Invoke and casts the returned object array. An Async overload without
' userState forwards Nothing, and a fuller Async overload creates a per-operation callback
' delegate on first use and calls InvokeAsync. A private completion handler wraps the
' InvokeCompletedEventArgs in an operation-specific event-args object and raises the matching
' Completed event. The pmsbkg_ and cnb_ operations send whatever AuthenticationContextValue holds
' at call time as a SOAP header, while the sync_ operations send no header and take a session
' identifier as an ordinary argument.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMDocumentLinksPMS", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function sync_GetCIMDocumentLinksPMS(ByVal SessionID As String, ByVal AfterKey As Integer, ByRef DocumentLinksPMSList As DocumentLinksPMS) As cResponse
            ' Invoke finds the operation's metadata by this string, which must equal the name of
            ' the attributed method, so renaming the function without the string breaks the call.
            ' It serializes the array positionally into the wrapped request element and blocks
            ' until a response or a SoapException arrives. Because DocumentLinksPMSList is ByRef,
            ' its current value is sent in the request as well as being read back.
            Dim results() As Object = Me.Invoke("sync_GetCIMDocumentLinksPMS", New Object() {SessionID, AfterKey, DocumentLinksPMSList})
            ' The results array holds the return value first and then each ByRef parameter in
            ' declaration order, so a call here yields two elements: cResponse at index 0 and
            ' DocumentLinksPMS at index 1. The caller's variable is overwritten even if it held
            ' data before the call.
            DocumentLinksPMSList = CType(results(1),DocumentLinksPMS)
            ' CType on a reference type turns a Nothing element into Nothing without error, but an
            ' element of another type throws InvalidCastException.
            Return CType(results(0),cResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub sync_GetCIMDocumentLinksPMSAsync(ByVal SessionID As String, ByVal AfterKey As Integer, ByVal DocumentLinksPMSList As DocumentLinksPMS)
            ' Passing Nothing as userState lets several calls be outstanding at once. Their
            ' completions then cannot be told apart by UserState, and none can be cancelled
            ' individually through CancelAsync.
            Me.sync_GetCIMDocumentLinksPMSAsync(SessionID, AfterKey, DocumentLinksPMSList, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub sync_GetCIMDocumentLinksPMSAsync(ByVal SessionID As String, ByVal AfterKey As Integer, ByVal DocumentLinksPMSList As DocumentLinksPMS, ByVal userState As Object)
            ' The callback is created on the first asynchronous call and reused afterwards, so
            ' every call of this operation posts to the same handler. If two threads race here,
            ' each assigns an equivalent delegate.
            If (Me.sync_GetCIMDocumentLinksPMSOperationCompleted Is Nothing) Then
                Me.sync_GetCIMDocumentLinksPMSOperationCompleted = AddressOf Me.Onsync_GetCIMDocumentLinksPMSOperationCompleted
            End If
            ' InvokeAsync returns at once and performs serialization and the HTTP exchange later.
            ' The list goes in ByVal here, so the caller's variable is never updated; the
            ' service's list is only reachable through the results handed to the Completed event.
            ' The callback runs on the synchronization context captured when the call began, such
            ' as a UI thread. A non-Nothing userState that an outstanding call already uses makes
            ' InvokeAsync throw.
            Me.InvokeAsync("sync_GetCIMDocumentLinksPMS", New Object() {SessionID, AfterKey, DocumentLinksPMSList}, Me.sync_GetCIMDocumentLinksPMSOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' InvokeAsync delivers an InvokeCompletedEventArgs typed as Object, which is why the cast
        ''' below is needed.
        ''' </summary>
        Private Sub Onsync_GetCIMDocumentLinksPMSOperationCompleted(ByVal arg As Object)
            ' sync_GetCIMDocumentLinksPMSCompletedEvent is the backing field Visual Basic creates
            ' for the event. Testing it skips building event args when nobody listens, and in that
            ' case the outcome, errors included, reaches no code.
            If (Not (Me.sync_GetCIMDocumentLinksPMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Handlers should
                ' check Error and Cancelled before reading results, because a failed or cancelled
                ' call has no usable response.
                RaiseEvent sync_GetCIMDocumentLinksPMSCompleted(Me, New sync_GetCIMDocumentLinksPMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCIMTransactionSplits", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function sync_GetCIMTransactionSplits(ByVal SessionID As String, ByVal AfterKey As Integer, ByRef TransactionSplitList As TransactionSplits) As cResponse
            ' SessionID, AfterKey and TransactionSplitList must stay in the same order as this
            ' signature, because Invoke pairs array values with the method's parameters by
            ' position, not by name.
            Dim results() As Object = Me.Invoke("sync_GetCIMTransactionSplits", New Object() {SessionID, AfterKey, TransactionSplitList})
            ' Index 1 is the ByRef TransactionSplits and index 0 the cResponse. Swapping the
            ' indexes would cast one type to the other and throw.
            TransactionSplitList = CType(results(1),TransactionSplits)
            ' The ByRef assignment above happens before this return, so the caller sees the
            ' updated list even if it ignores the returned cResponse.
            Return CType(results(0),cResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub sync_GetCIMTransactionSplitsAsync(ByVal SessionID As String, ByVal AfterKey As Integer, ByVal TransactionSplitList As TransactionSplits)
            ' With this overload the completion handler sees UserState as Nothing.
            Me.sync_GetCIMTransactionSplitsAsync(SessionID, AfterKey, TransactionSplitList, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub sync_GetCIMTransactionSplitsAsync(ByVal SessionID As String, ByVal AfterKey As Integer, ByVal TransactionSplitList As TransactionSplits, ByVal userState As Object)
            ' The delegate is specific to this operation, so a completion here raises only
            ' sync_GetCIMTransactionSplitsCompleted and never another operation's event.
            If (Me.sync_GetCIMTransactionSplitsOperationCompleted Is Nothing) Then
                Me.sync_GetCIMTransactionSplitsOperationCompleted = AddressOf Me.Onsync_GetCIMTransactionSplitsOperationCompleted
            End If
            ' Service faults do not throw here. They surface later as the Error of the completed
            ' event, on the context that was current when this call was made.
            Me.InvokeAsync("sync_GetCIMTransactionSplits", New Object() {SessionID, AfterKey, TransactionSplitList}, Me.sync_GetCIMTransactionSplitsOperationCompleted, userState)
        End Sub

        Private Sub Onsync_GetCIMTransactionSplitsOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the results are discarded without any other notification.
            If (Not (Me.sync_GetCIMTransactionSplitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, so one handler shared by several proxies can
                ' tell them apart by the sender argument.
                RaiseEvent sync_GetCIMTransactionSplitsCompleted(Me, New sync_GetCIMTransactionSplitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetDenialsCRS", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function sync_GetDenialsCRS(ByVal SessionId As String, ByVal AfterKey As Integer, ByRef DenialsList As DenialsCRSs) As cResponse
            ' The parameter here is spelled SessionId, unlike SessionID in the sync_GetCIM
            ' operations. In the wrapped literal style, parameter names become request element
            ' names and XML names are case-sensitive, so this casing is part of the message and
            ' must not be normalised.
            Dim results() As Object = Me.Invoke("sync_GetDenialsCRS", New Object() {SessionId, AfterKey, DenialsList})
            ' Index 1 carries the DenialsCRSs returned for the in/out DenialsList, and it replaces
            ' whatever the caller passed in.
            DenialsList = CType(results(1),DenialsCRSs)
            ' The cResponse at index 0 is the operation's own return value and is separate from
            ' the list.
            Return CType(results(0),cResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub sync_GetDenialsCRSAsync(ByVal SessionId As String, ByVal AfterKey As Integer, ByVal DenialsList As DenialsCRSs)
            ' Forwards with no userState, which leaves concurrent denial requests
            ' indistinguishable in their completion events.
            Me.sync_GetDenialsCRSAsync(SessionId, AfterKey, DenialsList, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub sync_GetDenialsCRSAsync(ByVal SessionId As String, ByVal AfterKey As Integer, ByVal DenialsList As DenialsCRSs, ByVal userState As Object)
            ' Checking for Nothing first means the handler delegate is built only once per proxy
            ' instance.
            If (Me.sync_GetDenialsCRSOperationCompleted Is Nothing) Then
                Me.sync_GetDenialsCRSOperationCompleted = AddressOf Me.Onsync_GetDenialsCRSOperationCompleted
            End If
            ' The operation name must match the synchronous sync_GetDenialsCRS exactly, because
            ' InvokeAsync reads the SOAP action and namespaces from that method's attribute.
            Me.InvokeAsync("sync_GetDenialsCRS", New Object() {SessionId, AfterKey, DenialsList}, Me.sync_GetDenialsCRSOperationCompleted, userState)
        End Sub

        Private Sub Onsync_GetDenialsCRSOperationCompleted(ByVal arg As Object)
            ' Building the event-args object is skipped when no handler is attached to
            ' sync_GetDenialsCRSCompleted.
            If (Not (Me.sync_GetDenialsCRSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array goes unchanged into sync_GetDenialsCRSCompletedEventArgs,
                ' together with the error, cancellation flag and caller state.
                RaiseEvent sync_GetDenialsCRSCompleted(Me, New sync_GetDenialsCRSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetDenialsPMS", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function sync_GetDenialsPMS(ByVal SessionId As String, ByVal AfterKey As Integer, ByRef DenialsList As DenialsPMSs) As cResponse
            ' The request element DenialsList has the same name as in sync_GetDenialsCRS but a
            ' different type, DenialsPMSs. The two operations are distinguished only by the
            ' operation name and the SOAP action in the attribute.
            Dim results() As Object = Me.Invoke("sync_GetDenialsPMS", New Object() {SessionId, AfterKey, DenialsList})
            ' Casting to DenialsCRSs here instead would throw, because the response is
            ' deserialized into the type declared on this method's parameter.
            DenialsList = CType(results(1),DenialsPMSs)
            Return CType(results(0),cResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub sync_GetDenialsPMSAsync(ByVal SessionId As String, ByVal AfterKey As Integer, ByVal DenialsList As DenialsPMSs)
            ' Convenience overload with userState set to Nothing.
            Me.sync_GetDenialsPMSAsync(SessionId, AfterKey, DenialsList, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub sync_GetDenialsPMSAsync(ByVal SessionId As String, ByVal AfterKey As Integer, ByVal DenialsList As DenialsPMSs, ByVal userState As Object)
            ' The callback field for PMS denials is separate from the CRS one, so completions of
            ' the two operations never share a handler.
            If (Me.sync_GetDenialsPMSOperationCompleted Is Nothing) Then
                Me.sync_GetDenialsPMSOperationCompleted = AddressOf Me.Onsync_GetDenialsPMSOperationCompleted
            End If
            ' Returns before any network activity, and the DenialsList argument is not written
            ' back to the caller.
            Me.InvokeAsync("sync_GetDenialsPMS", New Object() {SessionId, AfterKey, DenialsList}, Me.sync_GetDenialsPMSOperationCompleted, userState)
        End Sub

        Private Sub Onsync_GetDenialsPMSOperationCompleted(ByVal arg As Object)
            ' No listener means no event and no other record of the result.
            If (Not (Me.sync_GetDenialsPMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the same four pieces of completion data as the other
                ' operations, wrapped in the PMS-specific args type.
                RaiseEvent sync_GetDenialsPMSCompleted(Me, New sync_GetDenialsPMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetReservation", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_GetReservation(ByVal bookRef As String, ByVal roomPickId As Integer) As GetReservationResponse
            ' The SoapHeader attribute makes Invoke send the value held in
            ' AuthenticationContextValue with this request, so that member should be set before
            ' calling. There is no ByRef parameter, so the results array has a single element.
            Dim results() As Object = Me.Invoke("pmsbkg_GetReservation", New Object() {bookRef, roomPickId})
            ' With only a return value, index 0 is the whole GetReservationResponse. The same
            ' bookRef and roomPickId pair is the key for every pmsbkg_ operation below.
            Return CType(results(0),GetReservationResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationAsync(ByVal bookRef As String, ByVal roomPickId As Integer)
            ' Forwards with Nothing as userState to the three-argument overload.
            Me.pmsbkg_GetReservationAsync(bookRef, roomPickId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal userState As Object)
            ' The delegate is created lazily and then reused for every asynchronous reservation
            ' request on this proxy.
            If (Me.pmsbkg_GetReservationOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetReservationOperationCompleted = AddressOf Me.Onpmsbkg_GetReservationOperationCompleted
            End If
            ' The authentication header is attached here too, because InvokeAsync looks up the
            ' header mapping on the synchronous pmsbkg_GetReservation method by name.
            Me.InvokeAsync("pmsbkg_GetReservation", New Object() {bookRef, roomPickId}, Me.pmsbkg_GetReservationOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_GetReservationOperationCompleted(ByVal arg As Object)
            ' A completed call raises nothing unless pmsbkg_GetReservationCompleted has a
            ' subscriber.
            If (Not (Me.pmsbkg_GetReservationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed GetReservationResponse is carried inside invokeArgs.Results, which the
                ' event-args object receives unchanged.
                RaiseEvent pmsbkg_GetReservationCompleted(Me, New pmsbkg_GetReservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetReservationBookingLines", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_GetReservationBookingLines(ByVal bookRef As String, ByVal roomPickId As Integer) As GetReservationBookingLinesResponse
            ' Only bookRef and roomPickId go into the request, in that order. The booking lines
            ' come back as the method's single return value.
            Dim results() As Object = Me.Invoke("pmsbkg_GetReservationBookingLines", New Object() {bookRef, roomPickId})
            ' Index 0 is the only element because the operation declares no ByRef parameters.
            Return CType(results(0),GetReservationBookingLinesResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationBookingLinesAsync(ByVal bookRef As String, ByVal roomPickId As Integer)
            ' Completion state is Nothing for calls made through this overload.
            Me.pmsbkg_GetReservationBookingLinesAsync(bookRef, roomPickId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationBookingLinesAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal userState As Object)
            ' Keeps one callback per operation so the booking-lines completion raises only its own
            ' event.
            If (Me.pmsbkg_GetReservationBookingLinesOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetReservationBookingLinesOperationCompleted = AddressOf Me.Onpmsbkg_GetReservationBookingLinesOperationCompleted
            End If
            ' The argument array must match the synchronous signature's order: bookRef, then
            ' roomPickId.
            Me.InvokeAsync("pmsbkg_GetReservationBookingLines", New Object() {bookRef, roomPickId}, Me.pmsbkg_GetReservationBookingLinesOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_GetReservationBookingLinesOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is subscribed.
            If (Not (Me.pmsbkg_GetReservationBookingLinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to
                ' pmsbkg_GetReservationBookingLinesCompletedEventArgs without inspecting Error
                ' first.
                RaiseEvent pmsbkg_GetReservationBookingLinesCompleted(Me, New pmsbkg_GetReservationBookingLinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetReservationTransactions", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_GetReservationTransactions(ByVal bookRef As String, ByVal roomPickId As Integer) As GetReservationTransactionsResponse
            ' Sends AuthenticationContextValue as a header and waits for the transactions
            ' response. A service fault arrives here as a SoapException thrown to the caller.
            Dim results() As Object = Me.Invoke("pmsbkg_GetReservationTransactions", New Object() {bookRef, roomPickId})
            ' Casts the single result to GetReservationTransactionsResponse; a Nothing result is
            ' returned as Nothing.
            Return CType(results(0),GetReservationTransactionsResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationTransactionsAsync(ByVal bookRef As String, ByVal roomPickId As Integer)
            ' Forwards with Nothing as userState.
            Me.pmsbkg_GetReservationTransactionsAsync(bookRef, roomPickId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationTransactionsAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal userState As Object)
            ' Lazy creation means the first asynchronous call pays the delegate allocation, and
            ' later calls reuse the same delegate.
            If (Me.pmsbkg_GetReservationTransactionsOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetReservationTransactionsOperationCompleted = AddressOf Me.Onpmsbkg_GetReservationTransactionsOperationCompleted
            End If
            ' Errors from the exchange are reported through the completed event rather than thrown
            ' from this method.
            Me.InvokeAsync("pmsbkg_GetReservationTransactions", New Object() {bookRef, roomPickId}, Me.pmsbkg_GetReservationTransactionsOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_GetReservationTransactionsOperationCompleted(ByVal arg As Object)
            ' Without handlers the completion is ignored.
            If (Not (Me.pmsbkg_GetReservationTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is this proxy, not the caller that started the request.
                RaiseEvent pmsbkg_GetReservationTransactionsCompleted(Me, New pmsbkg_GetReservationTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetReservationProducts", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_GetReservationProducts(ByVal bookRef As String, ByVal roomPickId As Integer) As GetReservationProductsResponse
            ' Same bookRef and roomPickId request shape as the other pmsbkg_ reads, sent with the
            ' authentication header.
            Dim results() As Object = Me.Invoke("pmsbkg_GetReservationProducts", New Object() {bookRef, roomPickId})
            ' Returns the products response directly from index 0.
            Return CType(results(0),GetReservationProductsResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationProductsAsync(ByVal bookRef As String, ByVal roomPickId As Integer)
            ' Forwards with no caller state.
            Me.pmsbkg_GetReservationProductsAsync(bookRef, roomPickId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationProductsAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal userState As Object)
            ' The delegate field for products is only written here, once, on the first
            ' asynchronous call.
            If (Me.pmsbkg_GetReservationProductsOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetReservationProductsOperationCompleted = AddressOf Me.Onpmsbkg_GetReservationProductsOperationCompleted
            End If
            ' The name string ties this call to the attributed pmsbkg_GetReservationProducts,
            ' which supplies the SOAP action, the namespaces and the header.
            Me.InvokeAsync("pmsbkg_GetReservationProducts", New Object() {bookRef, roomPickId}, Me.pmsbkg_GetReservationProductsOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_GetReservationProductsOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field before building any event args.
            If (Not (Me.pmsbkg_GetReservationProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancellation flag is forwarded so handlers can tell an aborted products
                ' request from a completed one.
                RaiseEvent pmsbkg_GetReservationProductsCompleted(Me, New pmsbkg_GetReservationProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetReservationProductRules", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_GetReservationProductRules(ByVal bookRef As String, ByVal roomPickId As Integer) As GetReservationProductRulesResponse
            ' Fetches product rules with the same two-part key. The request carries the
            ' authentication header held in AuthenticationContextValue.
            Dim results() As Object = Me.Invoke("pmsbkg_GetReservationProductRules", New Object() {bookRef, roomPickId})
            ' Single result at index 0, cast to GetReservationProductRulesResponse.
            Return CType(results(0),GetReservationProductRulesResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationProductRulesAsync(ByVal bookRef As String, ByVal roomPickId As Integer)
            ' Delegates to the overload that accepts a userState, passing Nothing.
            Me.pmsbkg_GetReservationProductRulesAsync(bookRef, roomPickId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_GetReservationProductRulesAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal userState As Object)
            ' Creates the rules callback once and keeps it in its own field.
            If (Me.pmsbkg_GetReservationProductRulesOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetReservationProductRulesOperationCompleted = AddressOf Me.Onpmsbkg_GetReservationProductRulesOperationCompleted
            End If
            ' Starts the request and returns before the HTTP exchange runs.
            Me.InvokeAsync("pmsbkg_GetReservationProductRules", New Object() {bookRef, roomPickId}, Me.pmsbkg_GetReservationProductRulesOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_GetReservationProductRulesOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.pmsbkg_GetReservationProductRulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded to the rules event args in
                ' that order.
                RaiseEvent pmsbkg_GetReservationProductRulesCompleted(Me, New pmsbkg_GetReservationProductRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_RemoveReservationProduct", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_RemoveReservationProduct(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductId As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal forDate As System.Nullable(Of Date)) As RemoveReservationProductResponse
            ' forDate carries IsNullable True, so a Nothing value is sent as an empty element
            ' marked xsi:nil rather than left out of the request. The array order of bookRef,
            ' roomPickId, reservationProductId and forDate must match the signature.
            Dim results() As Object = Me.Invoke("pmsbkg_RemoveReservationProduct", New Object() {bookRef, roomPickId, reservationProductId, forDate})
            ' Returns the removal outcome as RemoveReservationProductResponse from index 0.
            Return CType(results(0),RemoveReservationProductResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_RemoveReservationProductAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductId As Integer, ByVal forDate As System.Nullable(Of Date))
            ' The Async overloads have no XmlElement attribute on forDate, but nil handling still
            ' applies, because serialization uses the synchronous method's parameter metadata.
            Me.pmsbkg_RemoveReservationProductAsync(bookRef, roomPickId, reservationProductId, forDate, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_RemoveReservationProductAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductId As Integer, ByVal forDate As System.Nullable(Of Date), ByVal userState As Object)
            ' One callback per operation; the removal callback is created on the first
            ' asynchronous removal.
            If (Me.pmsbkg_RemoveReservationProductOperationCompleted Is Nothing) Then
                Me.pmsbkg_RemoveReservationProductOperationCompleted = AddressOf Me.Onpmsbkg_RemoveReservationProductOperationCompleted
            End If
            ' A Nothing forDate is boxed into the array as Nothing, and the synchronous method's
            ' IsNullable setting then serializes it as nil.
            Me.InvokeAsync("pmsbkg_RemoveReservationProduct", New Object() {bookRef, roomPickId, reservationProductId, forDate}, Me.pmsbkg_RemoveReservationProductOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_RemoveReservationProductOperationCompleted(ByVal arg As Object)
            ' A removal that completes with no handler attached leaves no trace on the caller's
            ' side.
            If (Not (Me.pmsbkg_RemoveReservationProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must read Error to learn whether the removal failed, because no
                ' exception is thrown on this path.
                RaiseEvent pmsbkg_RemoveReservationProductCompleted(Me, New pmsbkg_RemoveReservationProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_RemoveReservationProductRule", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_RemoveReservationProductRule(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductRuleId As Integer) As RemoveReservationProductRuleResponse
            ' Identifies the rule to remove by reservationProductRuleId together with the
            ' reservation key. Unlike product removal, no date is sent.
            Dim results() As Object = Me.Invoke("pmsbkg_RemoveReservationProductRule", New Object() {bookRef, roomPickId, reservationProductRuleId})
            ' Single result at index 0, cast to RemoveReservationProductRuleResponse.
            Return CType(results(0),RemoveReservationProductRuleResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_RemoveReservationProductRuleAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductRuleId As Integer)
            ' Forwards with Nothing as userState to the four-argument overload.
            Me.pmsbkg_RemoveReservationProductRuleAsync(bookRef, roomPickId, reservationProductRuleId, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_RemoveReservationProductRuleAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal reservationProductRuleId As Integer, ByVal userState As Object)
            ' Creates the rule-removal callback once and stores it for reuse.
            If (Me.pmsbkg_RemoveReservationProductRuleOperationCompleted Is Nothing) Then
                Me.pmsbkg_RemoveReservationProductRuleOperationCompleted = AddressOf Me.Onpmsbkg_RemoveReservationProductRuleOperationCompleted
            End If
            ' Values go in signature order: bookRef, roomPickId, then reservationProductRuleId.
            Me.InvokeAsync("pmsbkg_RemoveReservationProductRule", New Object() {bookRef, roomPickId, reservationProductRuleId}, Me.pmsbkg_RemoveReservationProductRuleOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_RemoveReservationProductRuleOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing listens.
            If (Not (Me.pmsbkg_RemoveReservationProductRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in the rule-removal args type and raises it with this proxy
                ' as sender.
                RaiseEvent pmsbkg_RemoveReservationProductRuleCompleted(Me, New pmsbkg_RemoveReservationProductRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_AddPaymentToken", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsbkg_AddPaymentToken(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal token As String, ByVal tokenSource As String) As AddPaymentTokenResponse
            ' Sends token and tokenSource as plain string elements together with the reservation
            ' key, with the authentication header attached.
            Dim results() As Object = Me.Invoke("pmsbkg_AddPaymentToken", New Object() {bookRef, roomPickId, token, tokenSource})
            ' Returns AddPaymentTokenResponse from the single result element.
            Return CType(results(0),AddPaymentTokenResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub pmsbkg_AddPaymentTokenAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal token As String, ByVal tokenSource As String)
            ' Forwards with Nothing as userState.
            Me.pmsbkg_AddPaymentTokenAsync(bookRef, roomPickId, token, tokenSource, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub pmsbkg_AddPaymentTokenAsync(ByVal bookRef As String, ByVal roomPickId As Integer, ByVal token As String, ByVal tokenSource As String, ByVal userState As Object)
            ' The token callback is created on first use and reused for later token additions.
            If (Me.pmsbkg_AddPaymentTokenOperationCompleted Is Nothing) Then
                Me.pmsbkg_AddPaymentTokenOperationCompleted = AddressOf Me.Onpmsbkg_AddPaymentTokenOperationCompleted
            End If
            ' The token values are serialized when the asynchronous request runs, after this
            ' method has returned.
            Me.InvokeAsync("pmsbkg_AddPaymentToken", New Object() {bookRef, roomPickId, token, tokenSource}, Me.pmsbkg_AddPaymentTokenOperationCompleted, userState)
        End Sub

        Private Sub Onpmsbkg_AddPaymentTokenOperationCompleted(ByVal arg As Object)
            ' Builds no event args if pmsbkg_AddPaymentTokenCompleted has no subscribers.
            If (Not (Me.pmsbkg_AddPaymentTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged to the add-payment-token event args.
                RaiseEvent pmsbkg_AddPaymentTokenCompleted(Me, New pmsbkg_AddPaymentTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_AddEventPaymentToken", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function cnb_AddEventPaymentToken(ByVal eventRef As String, ByVal bookRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal roomPickId As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal folioId As System.Nullable(Of Integer), ByVal token As String, ByVal tokenSource As String) As AddEventPaymentTokenResponse
            ' Sends six values in signature order. roomPickId and folioId are nullable and marked
            ' IsNullable True, so Nothing goes out as xsi:nil elements, while eventRef, bookRef,
            ' token and tokenSource are plain strings.
            Dim results() As Object = Me.Invoke("cnb_AddEventPaymentToken", New Object() {eventRef, bookRef, roomPickId, folioId, token, tokenSource})
            ' Returns AddEventPaymentTokenResponse from index 0, since there is no ByRef
            ' parameter.
            Return CType(results(0),AddEventPaymentTokenResponse)
        End Function

        '''<remarks/>
        Public Overloads Sub cnb_AddEventPaymentTokenAsync(ByVal eventRef As String, ByVal bookRef As String, ByVal roomPickId As System.Nullable(Of Integer), ByVal folioId As System.Nullable(Of Integer), ByVal token As String, ByVal tokenSource As String)
            ' Forwards every argument with Nothing as userState to the overload that accepts
            ' caller state.
            Me.cnb_AddEventPaymentTokenAsync(eventRef, bookRef, roomPickId, folioId, token, tokenSource, Nothing)
        End Sub

    End Class

End Namespace
