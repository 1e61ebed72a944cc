' Typed client calls for a group of remote SOAP operations, built on the SoapHttpClientProtocol
' base class. Each operation has a blocking function and two asynchronous overloads. A blocking
' call packs its arguments into an object array in message order, passes that array to Invoke
' under the operation's name, and casts the reply array back. Element 0 is the function's return
' value, and element 1, where present, refills the ByRef argument. The asynchronous overloads use
' the same name and argument order but go through InvokeAsync, which reports back through a
' per-operation callback field that is created on first use. That callback turns the framework's
' completion data into an operation-specific event, so async results and errors only reach code
' subscribed to the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub cnb_AddEventPaymentTokenAsync(ByVal eventRef As String, ByVal bookRef As String, ByVal roomPickId As System.Nullable(Of Integer), ByVal folioId As System.Nullable(Of Integer), ByVal token As String, ByVal tokenSource As String, ByVal userState As Object)
            ' The completion delegate is built once per client instance and then kept in this
            ' field. Later async calls reuse it instead of allocating a new delegate each time.
            ' InvokeAsync is handed this callback to route the finished call back into the class.
            If (Me.cnb_AddEventPaymentTokenOperationCompleted Is Nothing) Then
                Me.cnb_AddEventPaymentTokenOperationCompleted = AddressOf Me.Oncnb_AddEventPaymentTokenOperationCompleted
            End If
            ' The six values must stay in this order because they are matched by position to the
            ' parts of the cnb_AddEventPaymentToken request. roomPickId and folioId are nullable,
            ' so Nothing can be passed instead of a number. userState travels untouched and
            ' returns in the event args, letting a handler tell concurrent calls apart.
            Me.InvokeAsync("cnb_AddEventPaymentToken", New Object() {eventRef, bookRef, roomPickId, folioId, token, tokenSource}, Me.cnb_AddEventPaymentTokenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a cnb_AddEventPaymentToken call started by InvokeAsync finishes. It runs on
        ''' the synchronization context that was current when the call began. It turns the generic
        ''' completion data into the operation's own event.
        ''' </summary>
        Private Sub Oncnb_AddEventPaymentTokenOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is attached. In that case the
            ' result, any error and the cancellation flag are dropped without notice.
            If (Not (Me.cnb_AddEventPaymentTokenCompletedEvent) Is Nothing) Then
                ' The parameter is typed as Object, but InvokeAsync delivers
                ' InvokeCompletedEventArgs. This cast exposes the Results array, Error, Cancelled
                ' flag and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through as the raw array, leaving the typed event-args class
                ' to pick values out of it. On the async path a failed call sets Error instead of
                ' throwing.
                RaiseEvent cnb_AddEventPaymentTokenCompleted(Me, New cnb_AddEventPaymentTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsrga_AddGAToken", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsrga_AddGAToken(ByVal GARef As String, ByVal token As String, ByVal tokenSource As String) As AddGATokenResponse
            ' The SoapHeader attribute makes Invoke also serialize the AuthenticationContextValue
            ' member as a SOAP header. In this group only this operation does that. Invoke throws
            ' a SoapException when the server answers with a fault, and a WebException on
            ' transport failure.
            Dim results() As Object = Me.Invoke("pmsrga_AddGAToken", New Object() {GARef, token, tokenSource})
            ' results(0) holds the single response element. If the reply carries none, the element
            ' is Nothing and the cast yields Nothing rather than failing.
            Return CType(results(0),AddGATokenResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsrga_AddGATokenAsync(ByVal GARef As String, ByVal token As String, ByVal tokenSource As String)
            ' Forwards with a Nothing userState. The completed event then cannot tell this call
            ' apart from other pending AddGAToken calls.
            Me.pmsrga_AddGATokenAsync(GARef, token, tokenSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsrga_AddGATokenAsync(ByVal GARef As String, ByVal token As String, ByVal tokenSource As String, ByVal userState As Object)
            ' Lazily created callback, shared by every async AddGAToken call on this instance.
            If (Me.pmsrga_AddGATokenOperationCompleted Is Nothing) Then
                Me.pmsrga_AddGATokenOperationCompleted = AddressOf Me.Onpmsrga_AddGATokenOperationCompleted
            End If
            ' Uses the same operation name as the blocking function, so InvokeAsync picks up the
            ' SoapHeader and namespace settings declared on pmsrga_AddGAToken. The
            ' AuthenticationContextValue header is therefore sent on the async path too.
            Me.InvokeAsync("pmsrga_AddGAToken", New Object() {GARef, token, tokenSource}, Me.pmsrga_AddGATokenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for calls started by pmsrga_AddGATokenAsync.
        ''' </summary>
        Private Sub Onpmsrga_AddGATokenOperationCompleted(ByVal arg As Object)
            ' Does nothing further when nobody has subscribed to pmsrga_AddGATokenCompleted.
            If (Not (Me.pmsrga_AddGATokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler can serve several client
                ' instances and still know which one finished.
                RaiseEvent pmsrga_AddGATokenCompleted(Me, New pmsrga_AddGATokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_BookingSearch", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_BookingSearch(ByVal SessionID As String, ByVal Filters As ReservationBookingSearchFilters, ByRef SearchResults As ReservationBookingSearchResults) As cResponse
            ' SearchResults appears in the request array as well as in the reply. Whatever object
            ' the caller passes in is therefore serialized and sent along with the filters.
            Dim results() As Object = Me.Invoke("pmsbkg_BookingSearch", New Object() {SessionID, Filters, SearchResults})
            ' The reply's second element overwrites the caller's ByRef variable. For example, a
            ' three-element request {SessionID, Filters, SearchResults} gives a two-entry reply
            ' array: index 0 is the cResponse and index 1 is the new search results.
            SearchResults = CType(results(1),ReservationBookingSearchResults)
            ' This runs after the ByRef assignment, so the caller sees both values together. If
            ' Invoke throws, neither line runs and the caller's SearchResults keeps its old value.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_BookingSearchAsync(ByVal SessionID As String, ByVal Filters As ReservationBookingSearchFilters, ByVal SearchResults As ReservationBookingSearchResults)
            ' In the async form SearchResults is passed ByVal, so the caller's variable is never
            ' refilled. The reply reaches code only through the pmsbkg_BookingSearchCompleted
            ' event arguments.
            Me.pmsbkg_BookingSearchAsync(SessionID, Filters, SearchResults, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_BookingSearchAsync(ByVal SessionID As String, ByVal Filters As ReservationBookingSearchFilters, ByVal SearchResults As ReservationBookingSearchResults, ByVal userState As Object)
            ' Created only on the first async booking search and reused afterwards.
            If (Me.pmsbkg_BookingSearchOperationCompleted Is Nothing) Then
                Me.pmsbkg_BookingSearchOperationCompleted = AddressOf Me.Onpmsbkg_BookingSearchOperationCompleted
            End If
            ' Argument order mirrors the blocking call exactly. A mismatch would place values in
            ' the wrong request elements without any compile-time error, because the array is
            ' untyped.
            Me.InvokeAsync("pmsbkg_BookingSearch", New Object() {SessionID, Filters, SearchResults}, Me.pmsbkg_BookingSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for booking searches started by pmsbkg_BookingSearchAsync.
        ''' </summary>
        Private Sub Onpmsbkg_BookingSearchOperationCompleted(ByVal arg As Object)
            ' No subscriber means the search result is discarded.
            If (Not (Me.pmsbkg_BookingSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the whole Results array. The search results sit at index
                ' 1 beside the cResponse at index 0, as in the blocking call.
                RaiseEvent pmsbkg_BookingSearchCompleted(Me, New pmsbkg_BookingSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetAttributes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetAttributes(ByVal SessionID As String, ByVal AttributeType As enm_AttributeType, ByVal AfterKeyId As Integer, ByRef AttributeList As Attributes) As cResponse
            ' AttributeList is sent with the request as well and is replaced once the reply
            ' arrives. AttributeType and AfterKeyId are passed as given, with no checking on this
            ' side.
            Dim results() As Object = Me.Invoke("sync_GetAttributes", New Object() {SessionID, AttributeType, AfterKeyId, AttributeList})
            ' Overwrites the caller's AttributeList with the reply's second element. If the reply
            ' omits that element, the variable becomes Nothing.
            AttributeList = CType(results(1),Attributes)
            ' The cResponse comes back at index 0 whether or not a list was returned.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetAttributesAsync(ByVal SessionID As String, ByVal AttributeType As enm_AttributeType, ByVal AfterKeyId As Integer, ByVal AttributeList As Attributes)
            ' AttributeList is ByVal here, so the returned list appears only in the
            ' sync_GetAttributesCompleted event args.
            Me.sync_GetAttributesAsync(SessionID, AttributeType, AfterKeyId, AttributeList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetAttributesAsync(ByVal SessionID As String, ByVal AttributeType As enm_AttributeType, ByVal AfterKeyId As Integer, ByVal AttributeList As Attributes, ByVal userState As Object)
            ' One callback per instance, created on the first async attribute request.
            If (Me.sync_GetAttributesOperationCompleted Is Nothing) Then
                Me.sync_GetAttributesOperationCompleted = AddressOf Me.Onsync_GetAttributesOperationCompleted
            End If
            ' Same four values in the same order as the blocking call, plus the caller's userState
            ' for matching the completion.
            Me.InvokeAsync("sync_GetAttributes", New Object() {SessionID, AttributeType, AfterKeyId, AttributeList}, Me.sync_GetAttributesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for sync_GetAttributesAsync.
        ''' </summary>
        Private Sub Onsync_GetAttributesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetAttributesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The list returned by the server travels inside Results. Reading it is left to
                ' the event-args class and its subscribers.
                RaiseEvent sync_GetAttributesCompleted(Me, New sync_GetAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmssys_SetInterfaceMessage", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmssys_SetInterfaceMessage(ByVal SessionID As String, ByVal Message As String) As cResponse
            ' Two request elements and no ByRef output, so the reply array only needs to provide
            ' the cResponse.
            Dim results() As Object = Me.Invoke("pmssys_SetInterfaceMessage", New Object() {SessionID, Message})
            ' The cast assumes element 0 is a cResponse or Nothing. Any other type would raise an
            ' InvalidCastException here.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmssys_SetInterfaceMessageAsync(ByVal SessionID As String, ByVal Message As String)
            ' Forwards with Nothing as userState.
            Me.pmssys_SetInterfaceMessageAsync(SessionID, Message, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmssys_SetInterfaceMessageAsync(ByVal SessionID As String, ByVal Message As String, ByVal userState As Object)
            ' Created on first use, so an instance that never calls this operation asynchronously
            ' never allocates the delegate.
            If (Me.pmssys_SetInterfaceMessageOperationCompleted Is Nothing) Then
                Me.pmssys_SetInterfaceMessageOperationCompleted = AddressOf Me.Onpmssys_SetInterfaceMessageOperationCompleted
            End If
            ' Message is sent exactly as given; no length or content checks happen on this side.
            Me.InvokeAsync("pmssys_SetInterfaceMessage", New Object() {SessionID, Message}, Me.pmssys_SetInterfaceMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for pmssys_SetInterfaceMessageAsync.
        ''' </summary>
        Private Sub Onpmssys_SetInterfaceMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmssys_SetInterfaceMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as they are, so a handler must check
                ' Error before relying on the response.
                RaiseEvent pmssys_SetInterfaceMessageCompleted(Me, New pmssys_SetInterfaceMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmssys_RemoveInterfaceMessage", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmssys_RemoveInterfaceMessage(ByVal SessionID As String) As cResponse
            ' The smallest request in this group: SessionID alone.
            Dim results() As Object = Me.Invoke("pmssys_RemoveInterfaceMessage", New Object() {SessionID})
            ' Only the cResponse is returned; there is no other output.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmssys_RemoveInterfaceMessageAsync(ByVal SessionID As String)
            ' Forwards with Nothing as userState.
            Me.pmssys_RemoveInterfaceMessageAsync(SessionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmssys_RemoveInterfaceMessageAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Reused on every later async call of this operation.
            If (Me.pmssys_RemoveInterfaceMessageOperationCompleted Is Nothing) Then
                Me.pmssys_RemoveInterfaceMessageOperationCompleted = AddressOf Me.Onpmssys_RemoveInterfaceMessageOperationCompleted
            End If
            ' The single SessionID value is still wrapped in an array, because InvokeAsync takes
            ' request values positionally.
            Me.InvokeAsync("pmssys_RemoveInterfaceMessage", New Object() {SessionID}, Me.pmssys_RemoveInterfaceMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for pmssys_RemoveInterfaceMessageAsync.
        ''' </summary>
        Private Sub Onpmssys_RemoveInterfaceMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmssys_RemoveInterfaceMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler exists, as checked above.
                RaiseEvent pmssys_RemoveInterfaceMessageCompleted(Me, New pmssys_RemoveInterfaceMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetAvlRoomTypes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetAvlRoomTypes(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKeyId As Integer, ByRef AvlRoomTypeList As AvlRoomTypeItems) As cResponse
            ' AfterTimestamp and AfterKeyId travel as two separate elements. AvlRoomTypeList is
            ' both sent with the request and received in the reply.
            Dim results() As Object = Me.Invoke("sync_GetAvlRoomTypes", New Object() {SessionID, AfterTimestamp, AfterKeyId, AvlRoomTypeList})
            ' Replaces the caller's AvlRoomTypeList with the reply's second element.
            AvlRoomTypeList = CType(results(1),AvlRoomTypeItems)
            ' Returned after the list is assigned, so both outputs are set together when the call
            ' succeeds.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetAvlRoomTypesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKeyId As Integer, ByVal AvlRoomTypeList As AvlRoomTypeItems)
            ' AvlRoomTypeList is ByVal here, so the caller only gets the returned items through
            ' sync_GetAvlRoomTypesCompleted.
            Me.sync_GetAvlRoomTypesAsync(SessionID, AfterTimestamp, AfterKeyId, AvlRoomTypeList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetAvlRoomTypesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKeyId As Integer, ByVal AvlRoomTypeList As AvlRoomTypeItems, ByVal userState As Object)
            ' Created on the first async room-type request.
            If (Me.sync_GetAvlRoomTypesOperationCompleted Is Nothing) Then
                Me.sync_GetAvlRoomTypesOperationCompleted = AddressOf Me.Onsync_GetAvlRoomTypesOperationCompleted
            End If
            ' Order must match sync_GetAvlRoomTypes: SessionID, AfterTimestamp, AfterKeyId, then
            ' the list.
            Me.InvokeAsync("sync_GetAvlRoomTypes", New Object() {SessionID, AfterTimestamp, AfterKeyId, AvlRoomTypeList}, Me.sync_GetAvlRoomTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for sync_GetAvlRoomTypesAsync.
        ''' </summary>
        Private Sub Onsync_GetAvlRoomTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetAvlRoomTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned items sit at index 1 of Results, with the cResponse at index 0.
                RaiseEvent sync_GetAvlRoomTypesCompleted(Me, New sync_GetAvlRoomTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmschg_PostPaymentToRoom", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmschg_PostPaymentToRoom(ByVal SessionID As String, ByVal BookRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal FolioID As Integer, ByVal BillSplitID As Integer) As cResponse
            ' Value is a non-nullable Decimal, so a value is always sent for it. FolioID and
            ' BillSplitID are plain Integers, so unlike the nullable arguments elsewhere in this
            ' class they cannot be sent as Nothing.
            Dim results() As Object = Me.Invoke("pmschg_PostPaymentToRoom", New Object() {SessionID, BookRef, PaymentCode, Value, Description, FolioID, BillSplitID})
            ' The outcome of the posting is reported only through this cResponse.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmschg_PostPaymentToRoomAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal FolioID As Integer, ByVal BillSplitID As Integer)
            ' Forwards all seven values with Nothing as userState.
            Me.pmschg_PostPaymentToRoomAsync(SessionID, BookRef, PaymentCode, Value, Description, FolioID, BillSplitID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmschg_PostPaymentToRoomAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal FolioID As Integer, ByVal BillSplitID As Integer, ByVal userState As Object)
            ' Created on the first async payment posting and reused afterwards.
            If (Me.pmschg_PostPaymentToRoomOperationCompleted Is Nothing) Then
                Me.pmschg_PostPaymentToRoomOperationCompleted = AddressOf Me.Onpmschg_PostPaymentToRoomOperationCompleted
            End If
            ' Seven values in the same order as the blocking call. Swapping FolioID and
            ' BillSplitID would compile and silently send them into each other's elements.
            Me.InvokeAsync("pmschg_PostPaymentToRoom", New Object() {SessionID, BookRef, PaymentCode, Value, Description, FolioID, BillSplitID}, Me.pmschg_PostPaymentToRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for pmschg_PostPaymentToRoomAsync.
        ''' </summary>
        Private Sub Onpmschg_PostPaymentToRoomOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, a failed posting goes unnoticed on the async path,
            ' because Error is never surfaced.
            If (Not (Me.pmschg_PostPaymentToRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned so the caller can match this completion to the posting it
                ' started.
                RaiseEvent pmschg_PostPaymentToRoomCompleted(Me, New pmschg_PostPaymentToRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_PreCheckIn", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_PreCheckIn(ByVal SessionID As String, ByVal BookRef As String) As cResponse
            ' Two request values and a single cResponse in return.
            Dim results() As Object = Me.Invoke("pmsbkg_PreCheckIn", New Object() {SessionID, BookRef})
            ' A SOAP fault from the server surfaces as an exception from Invoke and never reaches
            ' this line.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_PreCheckInAsync(ByVal SessionID As String, ByVal BookRef As String)
            ' Forwards with Nothing as userState.
            Me.pmsbkg_PreCheckInAsync(SessionID, BookRef, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_PreCheckInAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal userState As Object)
            ' Created on first async call and shared by every later one.
            If (Me.pmsbkg_PreCheckInOperationCompleted Is Nothing) Then
                Me.pmsbkg_PreCheckInOperationCompleted = AddressOf Me.Onpmsbkg_PreCheckInOperationCompleted
            End If
            ' Same order as pmsbkg_PreCheckIn: SessionID, then BookRef.
            Me.InvokeAsync("pmsbkg_PreCheckIn", New Object() {SessionID, BookRef}, Me.pmsbkg_PreCheckInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for pmsbkg_PreCheckInAsync.
        ''' </summary>
        Private Sub Onpmsbkg_PreCheckInOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_PreCheckInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors arrive here in the Error property instead of being thrown.
                RaiseEvent pmsbkg_PreCheckInCompleted(Me, New pmsbkg_PreCheckInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_RoomUpgrade", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_RoomUpgrade(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal Surname As String, ByVal ArrivalDate As Date, ByVal RoomTypeCode As String, ByVal UpsellCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Value As System.Nullable(Of Decimal), ByVal Notes As String) As cResponse
            ' Value is the only nullable argument and carries IsNullable:=true, so Nothing is
            ' written as an element marked nil rather than being dropped. For example, Value =
            ' Nothing sends a nil Value element, while Value = 25.50D sends 25.50.
            Dim results() As Object = Me.Invoke("pmsres_RoomUpgrade", New Object() {SessionID, BookRef, RoomPickID, Surname, ArrivalDate, RoomTypeCode, UpsellCode, Value, Notes})
            ' Returns only the cResponse; the upgrade details are sent but nothing else comes
            ' back.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsres_RoomUpgradeAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal Surname As String, ByVal ArrivalDate As Date, ByVal RoomTypeCode As String, ByVal UpsellCode As String, ByVal Value As System.Nullable(Of Decimal), ByVal Notes As String)
            ' This overload lacks the IsNullable attribute itself. InvokeAsync still looks up the
            ' blocking method by the operation name and uses its parameter settings, so the same
            ' nil handling applies.
            Me.pmsres_RoomUpgradeAsync(SessionID, BookRef, RoomPickID, Surname, ArrivalDate, RoomTypeCode, UpsellCode, Value, Notes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsres_RoomUpgradeAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal Surname As String, ByVal ArrivalDate As Date, ByVal RoomTypeCode As String, ByVal UpsellCode As String, ByVal Value As System.Nullable(Of Decimal), ByVal Notes As String, ByVal userState As Object)
            ' Created on the first async upgrade request.
            If (Me.pmsres_RoomUpgradeOperationCompleted Is Nothing) Then
                Me.pmsres_RoomUpgradeOperationCompleted = AddressOf Me.Onpmsres_RoomUpgradeOperationCompleted
            End If
            ' Nine values in the same order as the blocking call, including the nullable Value.
            Me.InvokeAsync("pmsres_RoomUpgrade", New Object() {SessionID, BookRef, RoomPickID, Surname, ArrivalDate, RoomTypeCode, UpsellCode, Value, Notes}, Me.pmsres_RoomUpgradeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for pmsres_RoomUpgradeAsync.
        ''' </summary>
        Private Sub Onpmsres_RoomUpgradeOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_RoomUpgradeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all passed through unchanged.
                RaiseEvent pmsres_RoomUpgradeCompleted(Me, New pmsres_RoomUpgradeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_GetAccounts", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_GetAccounts(ByVal SessionID As String, ByVal likeAccountRef As String, ByVal likeAccountName As String, ByVal likeStreet As String, ByVal likeArea As String, ByVal likeTown As String, ByVal likeCounty As String, ByVal likeCountry As String, ByVal likePostcode As String, ByVal likeTelNo As String, ByVal likeEmail As String, ByVal limit As Integer, ByVal likeStudentID As String, ByRef accounts As CIMAccounts, ByVal LinkedToCompany As String, ByVal LinkedToProfile As String) As cResponse
            ' Sixteen request values in message order. accounts sits at index 13 of the request,
            ' between likeStudentID and LinkedToCompany. Its reply value still comes back at index
            ' 1, because the reply array holds only the return value and the ByRef output.
            Dim results() As Object = Me.Invoke("cim_GetAccounts", New Object() {SessionID, likeAccountRef, likeAccountName, likeStreet, likeArea, likeTown, likeCounty, likeCountry, likePostcode, likeTelNo, likeEmail, limit, likeStudentID, accounts, LinkedToCompany, LinkedToProfile})
            ' Overwrites the caller's accounts with what the server found; it becomes Nothing if
            ' the reply has no such element.
            accounts = CType(results(1),CIMAccounts)
            ' The cResponse at index 0 is returned after accounts has been refilled.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cim_GetAccountsAsync(ByVal SessionID As String, ByVal likeAccountRef As String, ByVal likeAccountName As String, ByVal likeStreet As String, ByVal likeArea As String, ByVal likeTown As String, ByVal likeCounty As String, ByVal likeCountry As String, ByVal likePostcode As String, ByVal likeTelNo As String, ByVal likeEmail As String, ByVal limit As Integer, ByVal likeStudentID As String, ByVal accounts As CIMAccounts, ByVal LinkedToCompany As String, ByVal LinkedToProfile As String)
            ' Forwards every filter unchanged. accounts is ByVal here, so the found accounts
            ' arrive only through cim_GetAccountsCompleted.
            Me.cim_GetAccountsAsync(SessionID, likeAccountRef, likeAccountName, likeStreet, likeArea, likeTown, likeCounty, likeCountry, likePostcode, likeTelNo, likeEmail, limit, likeStudentID, accounts, LinkedToCompany, LinkedToProfile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cim_GetAccountsAsync(ByVal SessionID As String, ByVal likeAccountRef As String, ByVal likeAccountName As String, ByVal likeStreet As String, ByVal likeArea As String, ByVal likeTown As String, ByVal likeCounty As String, ByVal likeCountry As String, ByVal likePostcode As String, ByVal likeTelNo As String, ByVal likeEmail As String, ByVal limit As Integer, ByVal likeStudentID As String, ByVal accounts As CIMAccounts, ByVal LinkedToCompany As String, ByVal LinkedToProfile As String, ByVal userState As Object)
            ' One callback per instance, created on the first async account search.
            If (Me.cim_GetAccountsOperationCompleted Is Nothing) Then
                Me.cim_GetAccountsOperationCompleted = AddressOf Me.Oncim_GetAccountsOperationCompleted
            End If
            ' The same sixteen values in the same positions as the blocking call. limit is an
            ' Integer and is sent as given.
            Me.InvokeAsync("cim_GetAccounts", New Object() {SessionID, likeAccountRef, likeAccountName, likeStreet, likeArea, likeTown, likeCounty, likeCountry, likePostcode, likeTelNo, likeEmail, limit, likeStudentID, accounts, LinkedToCompany, LinkedToProfile}, Me.cim_GetAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for cim_GetAccountsAsync.
        ''' </summary>
        Private Sub Oncim_GetAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_GetAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The found accounts are at index 1 of the Results handed to the event args.
                RaiseEvent cim_GetAccountsCompleted(Me, New cim_GetAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_CreateAccount", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_CreateAccount(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String) As cResponse
            ' Twenty-two request values in message order. PaymentDays is the only nullable one
            ' and, through IsNullable:=true, is sent as a nil element when it is Nothing.
            Dim results() As Object = Me.Invoke("cim_CreateAccount", New Object() {SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID})
            ' Only the cResponse comes back; no account data is returned by this call.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cim_CreateAccountAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String)
            ' Forwards all twenty-two values with Nothing as userState.
            Me.cim_CreateAccountAsync(SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cim_CreateAccountAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String, ByVal userState As Object)
            ' Created on the first async account creation and reused afterwards.
            If (Me.cim_CreateAccountOperationCompleted Is Nothing) Then
                Me.cim_CreateAccountOperationCompleted = AddressOf Me.Oncim_CreateAccountOperationCompleted
            End If
            ' Uses the same operation name as cim_CreateAccount, so PaymentDays gets the blocking
            ' method's nil handling here as well.
            Me.InvokeAsync("cim_CreateAccount", New Object() {SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID}, Me.cim_CreateAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for cim_CreateAccountAsync.
        ''' </summary>
        Private Sub Oncim_CreateAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_CreateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with Me as sender and the full completion data, once per finished call
                ' that has a subscriber.
                RaiseEvent cim_CreateAccountCompleted(Me, New cim_CreateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
