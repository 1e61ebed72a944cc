' Sends requests to a remote SOAP service and returns typed results, with one group of members per
' operation, covering the cnb_ operations and the sync_ operations. Each group has a blocking
' method that passes its arguments, in parameter order, to the inherited Invoke and casts the
' first result. It also has asynchronous overloads that create a callback field on first use,
' start InvokeAsync, and later raise a typed completed event through a private handler. The cnb_
' operations attach the AuthenticationContextValue member as a SOAP header. The sync_ operations
' instead take a SessionID argument and return a list through a ByRef array.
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
        
        ''' <summary>
        ''' Starts cnb_GetEvent without blocking. The call returns at once and the outcome arrives
        ''' later through cnb_GetEventCompleted, with userState handed back unchanged so a caller
        ''' running several requests can tell which one finished.
        ''' </summary>
        Public Overloads Sub cnb_GetEventAsync(ByVal eventRef As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and is then
            ' reused by every later call on this proxy instance, so repeated calls do not build a
            ' new delegate each time.
            If (Me.cnb_GetEventOperationCompleted Is Nothing) Then
                Me.cnb_GetEventOperationCompleted = AddressOf Me.Oncnb_GetEventOperationCompleted
            End If
            ' InvokeAsync captures the synchronization context that is current at this point and
            ' posts the completion through it, so a caller on a UI thread gets the completed event
            ' on that thread. A SOAP fault or transport failure is not thrown here; it reaches the
            ' handler as the error.
            Me.InvokeAsync("cnb_GetEvent", New Object() {eventRef}, Me.cnb_GetEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes and turns the untyped callback argument into this
        ''' operation's typed completed-event arguments.
        ''' </summary>
        Private Sub Oncnb_GetEventOperationCompleted(ByVal arg As Object)
            ' Testing the event's hidden backing field skips building event arguments when no
            ' handler is attached. In that case the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.cnb_GetEventCompletedEvent) Is Nothing) Then
                ' Calls started by InvokeAsync hand their callback an InvokeCompletedEventArgs, so
                ' this cast matches the only path that reaches this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are, so the
                ' typed arguments report the same outcome. When the call failed, Error holds the
                ' exception and Results carries no reply to read.
                RaiseEvent cnb_GetEventCompleted(Me, New cnb_GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels by eventRef with a reason and notes, and returns a CancellationResult. The
        ''' SoapHeader attribute serialises whatever the AuthenticationContextValue member holds at
        ''' call time into the request header. Literal with Wrapped writes the three parameters as
        ''' child elements of one wrapper element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_CancelEvent", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_CancelEvent(ByVal eventRef As String, ByVal cancelReason As String, ByVal cancelNotes As String) As CancellationResult
            ' Invoke blocks until the reply arrives and throws if the service returns a SOAP
            ' fault. The array must keep the order eventRef, cancelReason, cancelNotes, because
            ' values are matched to the method's parameters by position.
            Dim results() As Object = Me.Invoke("cnb_CancelEvent", New Object() {eventRef, cancelReason, cancelNotes})
            ' results(0) holds the operation's return value. CType only casts here, so when the
            ' reply carries no result element the method returns Nothing rather than throwing.
            Return CType(results(0),CancellationResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls made through this overload cannot be
        ''' told apart by state in the completed handler.
        ''' </summary>
        Public Overloads Sub cnb_CancelEventAsync(ByVal eventRef As String, ByVal cancelReason As String, ByVal cancelNotes As String)
            Me.cnb_CancelEventAsync(eventRef, cancelReason, cancelNotes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as cnb_GetEventAsync: the callback field is filled on first
        ''' use, and the three strings go out in the same order as in the blocking method.
        ''' </summary>
        Public Overloads Sub cnb_CancelEventAsync(ByVal eventRef As String, ByVal cancelReason As String, ByVal cancelNotes As String, ByVal userState As Object)
            If (Me.cnb_CancelEventOperationCompleted Is Nothing) Then
                Me.cnb_CancelEventOperationCompleted = AddressOf Me.Oncnb_CancelEventOperationCompleted
            End If
            Me.InvokeAsync("cnb_CancelEvent", New Object() {eventRef, cancelReason, cancelNotes}, Me.cnb_CancelEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises cnb_CancelEventCompleted only when a handler is attached. Its arguments wrap
        ''' either the CancellationResult from the reply or the error from the call.
        ''' </summary>
        Private Sub Oncnb_CancelEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_CancelEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_CancelEventCompleted(Me, New cnb_CancelEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the list of cancellation reasons. It takes no arguments but still sends the
        ''' AuthenticationContextValue header like the other cnb_ calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_GetAllCancellationReasons", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_GetAllCancellationReasons() As CancellationReasonsWebResponse
            ' New Object(-1) {} is a zero-length array because -1 is the upper bound. New
            ' Object(2) {} would hold three items; this one holds none, matching an operation with
            ' no parameters.
            Dim results() As Object = Me.Invoke("cnb_GetAllCancellationReasons", New Object(-1) {})
            Return CType(results(0),CancellationReasonsWebResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState.
        ''' </summary>
        Public Overloads Sub cnb_GetAllCancellationReasonsAsync()
            Me.cnb_GetAllCancellationReasonsAsync(Nothing)
        End Sub
        
        Public Overloads Sub cnb_GetAllCancellationReasonsAsync(ByVal userState As Object)
            If (Me.cnb_GetAllCancellationReasonsOperationCompleted Is Nothing) Then
                Me.cnb_GetAllCancellationReasonsOperationCompleted = AddressOf Me.Oncnb_GetAllCancellationReasonsOperationCompleted
            End If
            ' The same empty argument array is passed here, so the blocking and asynchronous forms
            ' send identical requests.
            Me.InvokeAsync("cnb_GetAllCancellationReasons", New Object(-1) {}, Me.cnb_GetAllCancellationReasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the reply or error as cnb_GetAllCancellationReasonsCompletedEventArgs, and only
        ''' when a handler is subscribed.
        ''' </summary>
        Private Sub Oncnb_GetAllCancellationReasonsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_GetAllCancellationReasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_GetAllCancellationReasonsCompleted(Me, New cnb_GetAllCancellationReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CNBFunction and returns a FunctionBookingWebResponse. XmlSerializer writes the
        ''' object from its public fields and properties, so only those reach the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_SaveFunctionBooking", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_SaveFunctionBooking(ByVal funBooking As CNBFunction) As FunctionBookingWebResponse
            ' Only the reference goes into the array. Serialisation happens inside Invoke, which
            ' blocks, so the object is fully read by the time this line returns.
            Dim results() As Object = Me.Invoke("cnb_SaveFunctionBooking", New Object() {funBooking})
            Return CType(results(0),FunctionBookingWebResponse)
        End Function
        
        Public Overloads Sub cnb_SaveFunctionBookingAsync(ByVal funBooking As CNBFunction)
            Me.cnb_SaveFunctionBookingAsync(funBooking, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so completions of this operation never raise another
        ''' operation's event.
        ''' </summary>
        Public Overloads Sub cnb_SaveFunctionBookingAsync(ByVal funBooking As CNBFunction, ByVal userState As Object)
            If (Me.cnb_SaveFunctionBookingOperationCompleted Is Nothing) Then
                Me.cnb_SaveFunctionBookingOperationCompleted = AddressOf Me.Oncnb_SaveFunctionBookingOperationCompleted
            End If
            Me.InvokeAsync("cnb_SaveFunctionBooking", New Object() {funBooking}, Me.cnb_SaveFunctionBookingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises cnb_SaveFunctionBookingCompleted with the wrapped response, error, cancel flag
        ''' and state.
        ''' </summary>
        Private Sub Oncnb_SaveFunctionBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_SaveFunctionBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_SaveFunctionBookingCompleted(Me, New cnb_SaveFunctionBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up layouts for one room. The identifier is passed as a string and is sent as text,
        ''' not as a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_GetFunRoomLayoutsForFunRoomID", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_GetFunRoomLayoutsForFunRoomID(ByVal roomID As String) As FunctionLayoutsWebResponse
            Dim results() As Object = Me.Invoke("cnb_GetFunRoomLayoutsForFunRoomID", New Object() {roomID})
            Return CType(results(0),FunctionLayoutsWebResponse)
        End Function
        
        ''' <summary>
        ''' Starts the layout lookup with no userState.
        ''' </summary>
        Public Overloads Sub cnb_GetFunRoomLayoutsForFunRoomIDAsync(ByVal roomID As String)
            Me.cnb_GetFunRoomLayoutsForFunRoomIDAsync(roomID, Nothing)
        End Sub
        
        Public Overloads Sub cnb_GetFunRoomLayoutsForFunRoomIDAsync(ByVal roomID As String, ByVal userState As Object)
            If (Me.cnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted Is Nothing) Then
                Me.cnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted = AddressOf Me.Oncnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted
            End If
            ' The completion is routed to Oncnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted
            ' through the cached callback field.
            Me.InvokeAsync("cnb_GetFunRoomLayoutsForFunRoomID", New Object() {roomID}, Me.cnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnb_GetFunRoomLayoutsForFunRoomIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_GetFunRoomLayoutsForFunRoomIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_GetFunRoomLayoutsForFunRoomIDCompleted(Me, New cnb_GetFunRoomLayoutsForFunRoomIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves a CNBFunction by bookRef. This is the same type that cnb_SaveFunctionBooking
        ''' sends, so a read, edit and save round trip uses one class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_GetFunctionBooking", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_GetFunctionBooking(ByVal bookRef As String) As CNBFunction
            Dim results() As Object = Me.Invoke("cnb_GetFunctionBooking", New Object() {bookRef})
            ' When the reply holds no CNBFunction element, results(0) is Nothing and so is the
            ' returned value, so callers reading its members need to check for that.
            Return CType(results(0),CNBFunction)
        End Function
        
        Public Overloads Sub cnb_GetFunctionBookingAsync(ByVal bookRef As String)
            Me.cnb_GetFunctionBookingAsync(bookRef, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the handler, then sends bookRef as the only argument.
        ''' </summary>
        Public Overloads Sub cnb_GetFunctionBookingAsync(ByVal bookRef As String, ByVal userState As Object)
            If (Me.cnb_GetFunctionBookingOperationCompleted Is Nothing) Then
                Me.cnb_GetFunctionBookingOperationCompleted = AddressOf Me.Oncnb_GetFunctionBookingOperationCompleted
            End If
            Me.InvokeAsync("cnb_GetFunctionBooking", New Object() {bookRef}, Me.cnb_GetFunctionBookingOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnb_GetFunctionBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_GetFunctionBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_GetFunctionBookingCompleted(Me, New cnb_GetFunctionBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a function booking identified by both eventRef and bookRef, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_CancelFunctionBooking", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_CancelFunctionBooking(ByVal eventRef As String, ByVal bookRef As String) As FunctionBookingCancellationResult
            ' Swapping eventRef and bookRef here would send each value under the other's element
            ' name, because the array is matched to parameters by position.
            Dim results() As Object = Me.Invoke("cnb_CancelFunctionBooking", New Object() {eventRef, bookRef})
            Return CType(results(0),FunctionBookingCancellationResult)
        End Function
        
        Public Overloads Sub cnb_CancelFunctionBookingAsync(ByVal eventRef As String, ByVal bookRef As String)
            Me.cnb_CancelFunctionBookingAsync(eventRef, bookRef, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup, sending the two references in the same order as the blocking
        ''' form.
        ''' </summary>
        Public Overloads Sub cnb_CancelFunctionBookingAsync(ByVal eventRef As String, ByVal bookRef As String, ByVal userState As Object)
            If (Me.cnb_CancelFunctionBookingOperationCompleted Is Nothing) Then
                Me.cnb_CancelFunctionBookingOperationCompleted = AddressOf Me.Oncnb_CancelFunctionBookingOperationCompleted
            End If
            Me.InvokeAsync("cnb_CancelFunctionBooking", New Object() {eventRef, bookRef}, Me.cnb_CancelFunctionBookingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises cnb_CancelFunctionBookingCompleted only if a handler is attached.
        ''' </summary>
        Private Sub Oncnb_CancelFunctionBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_CancelFunctionBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_CancelFunctionBookingCompleted(Me, New cnb_CancelFunctionBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CNBDelegate to be saved and returns a DelegateSaveResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_SaveDelegate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_SaveDelegate(ByVal cnbDelegate As CNBDelegate) As DelegateSaveResult
            ' The whole object is serialised into the single request element.
            Dim results() As Object = Me.Invoke("cnb_SaveDelegate", New Object() {cnbDelegate})
            Return CType(results(0),DelegateSaveResult)
        End Function
        
        Public Overloads Sub cnb_SaveDelegateAsync(ByVal cnbDelegate As CNBDelegate)
            Me.cnb_SaveDelegateAsync(cnbDelegate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the save without blocking; the result arrives through cnb_SaveDelegateCompleted.
        ''' </summary>
        Public Overloads Sub cnb_SaveDelegateAsync(ByVal cnbDelegate As CNBDelegate, ByVal userState As Object)
            If (Me.cnb_SaveDelegateOperationCompleted Is Nothing) Then
                Me.cnb_SaveDelegateOperationCompleted = AddressOf Me.Oncnb_SaveDelegateOperationCompleted
            End If
            Me.InvokeAsync("cnb_SaveDelegate", New Object() {cnbDelegate}, Me.cnb_SaveDelegateOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnb_SaveDelegateOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_SaveDelegateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_SaveDelegateCompleted(Me, New cnb_SaveDelegateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole CNBDelegate as the query and receives a CNBDelegate back. The returned
        ''' value is a new object deserialised from the reply, not the instance passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_GetDelegate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_GetDelegate(ByVal cnbDelegate As CNBDelegate) As CNBDelegate
            ' The passed object is only read for serialisation, so cnbDelegate is left unchanged
            ' by this call.
            Dim results() As Object = Me.Invoke("cnb_GetDelegate", New Object() {cnbDelegate})
            Return CType(results(0),CNBDelegate)
        End Function
        
        Public Overloads Sub cnb_GetDelegateAsync(ByVal cnbDelegate As CNBDelegate)
            Me.cnb_GetDelegateAsync(cnbDelegate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use, then queues the lookup.
        ''' </summary>
        Public Overloads Sub cnb_GetDelegateAsync(ByVal cnbDelegate As CNBDelegate, ByVal userState As Object)
            If (Me.cnb_GetDelegateOperationCompleted Is Nothing) Then
                Me.cnb_GetDelegateOperationCompleted = AddressOf Me.Oncnb_GetDelegateOperationCompleted
            End If
            Me.InvokeAsync("cnb_GetDelegate", New Object() {cnbDelegate}, Me.cnb_GetDelegateOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnb_GetDelegateOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_GetDelegateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_GetDelegateCompleted(Me, New cnb_GetDelegateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CNBDelegate to be cancelled and returns a DelegateCancellationResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_CancelDelegate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_CancelDelegate(ByVal cnbDelegate As CNBDelegate) As DelegateCancellationResult
            ' Any SOAP fault from the service is thrown from Invoke before the cast is reached.
            Dim results() As Object = Me.Invoke("cnb_CancelDelegate", New Object() {cnbDelegate})
            Return CType(results(0),DelegateCancellationResult)
        End Function
        
        Public Overloads Sub cnb_CancelDelegateAsync(ByVal cnbDelegate As CNBDelegate)
            Me.cnb_CancelDelegateAsync(cnbDelegate, Nothing)
        End Sub
        
        Public Overloads Sub cnb_CancelDelegateAsync(ByVal cnbDelegate As CNBDelegate, ByVal userState As Object)
            ' Binds Oncnb_CancelDelegateOperationCompleted once per proxy instance.
            If (Me.cnb_CancelDelegateOperationCompleted Is Nothing) Then
                Me.cnb_CancelDelegateOperationCompleted = AddressOf Me.Oncnb_CancelDelegateOperationCompleted
            End If
            Me.InvokeAsync("cnb_CancelDelegate", New Object() {cnbDelegate}, Me.cnb_CancelDelegateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the cancellation result or error for cnb_CancelDelegateCompleted subscribers.
        ''' </summary>
        Private Sub Oncnb_CancelDelegateOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_CancelDelegateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnb_CancelDelegateCompleted(Me, New cnb_CancelDelegateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends SessionID, AfterTimestamp and AfterKey and gets back a cResponse plus a
        ''' ReservationRoomSummary list. Unlike the cnb_ calls it has no SoapHeader attribute, so
        ''' AuthenticationContextValue is not sent, and the session string travels as an ordinary
        ''' argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetReservations", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetReservations(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByRef SyncReservationList() As ReservationRoomSummary, ByVal AfterKey As String) As cResponse
            ' SyncReservationList is ByRef, so it is written into the request and also read back
            ' from the reply. The array order SessionID, AfterTimestamp, SyncReservationList,
            ' AfterKey must match the parameter order exactly.
            Dim results() As Object = Me.Invoke("sync_GetReservations", New Object() {SessionID, AfterTimestamp, SyncReservationList, AfterKey})
            ' Invoke puts the return value first and then each ByRef parameter in order, so
            ' results(1) is the list from the reply. Assigning it replaces the caller's array: for
            ' example, five items passed in become the three the reply held, or Nothing if none
            ' came back.
            SyncReservationList = CType(results(1),ReservationRoomSummary())
            ' The cResponse in results(0) is returned after the list is written back, so the
            ' caller sees both together.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' The asynchronous overloads take the list ByVal, so the caller's variable is never
        ''' updated. The returned list is reached only through the completed event arguments, which
        ''' wrap the whole Results array.
        ''' </summary>
        Public Overloads Sub sync_GetReservationsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal SyncReservationList() As ReservationRoomSummary, ByVal AfterKey As String)
            Me.sync_GetReservationsAsync(SessionID, AfterTimestamp, SyncReservationList, AfterKey, Nothing)
        End Sub
        
        Public Overloads Sub sync_GetReservationsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal SyncReservationList() As ReservationRoomSummary, ByVal AfterKey As String, ByVal userState As Object)
            If (Me.sync_GetReservationsOperationCompleted Is Nothing) Then
                Me.sync_GetReservationsOperationCompleted = AddressOf Me.Onsync_GetReservationsOperationCompleted
            End If
            ' The list is sent as the third item, the same position it has in the blocking call.
            Me.InvokeAsync("sync_GetReservations", New Object() {SessionID, AfterTimestamp, SyncReservationList, AfterKey}, Me.sync_GetReservationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetReservationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetReservationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sync_GetReservationsCompletedEventArgs receives the full Results array, holding
                ' both the cResponse and the returned list.
                RaiseEvent sync_GetReservationsCompleted(Me, New sync_GetReservationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as sync_GetReservations but without AfterKey; it returns
        ''' ReservationCancellationSummary items through the ByRef array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetReservationCancellations", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetReservationCancellations(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByRef SyncReservationCancellationList() As ReservationCancellationSummary) As cResponse
            ' The list is the last argument here, so the order is SessionID, AfterTimestamp, then
            ' the list.
            Dim results() As Object = Me.Invoke("sync_GetReservationCancellations", New Object() {SessionID, AfterTimestamp, SyncReservationCancellationList})
            ' results(1) again holds the ByRef list and overwrites the caller's array.
            SyncReservationCancellationList = CType(results(1),ReservationCancellationSummary())
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' The list passed here is sent but never written back; read the result from the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub sync_GetReservationCancellationsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal SyncReservationCancellationList() As ReservationCancellationSummary)
            Me.sync_GetReservationCancellationsAsync(SessionID, AfterTimestamp, SyncReservationCancellationList, Nothing)
        End Sub
        
        Public Overloads Sub sync_GetReservationCancellationsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal SyncReservationCancellationList() As ReservationCancellationSummary, ByVal userState As Object)
            If (Me.sync_GetReservationCancellationsOperationCompleted Is Nothing) Then
                Me.sync_GetReservationCancellationsOperationCompleted = AddressOf Me.Onsync_GetReservationCancellationsOperationCompleted
            End If
            ' Queues the request with its own callback so its completion raises only the
            ' cancellations event.
            Me.InvokeAsync("sync_GetReservationCancellations", New Object() {SessionID, AfterTimestamp, SyncReservationCancellationList}, Me.sync_GetReservationCancellationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetReservationCancellationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetReservationCancellationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetReservationCancellationsCompleted(Me, New sync_GetReservationCancellationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an Integer AfterCancelID in place of a timestamp. As with the other sync_ calls,
        ''' the list comes back through the ByRef array at results(1).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetReservationCancellationsV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetReservationCancellationsV2(ByVal SessionID As String, ByVal AfterCancelID As Integer, ByRef SyncReservationCancellationList() As ReservationCancellationSummary) As cResponse
            ' AfterCancelID is boxed into the array and written as an integer element of the
            ' wrapped request.
            Dim results() As Object = Me.Invoke("sync_GetReservationCancellationsV2", New Object() {SessionID, AfterCancelID, SyncReservationCancellationList})
            SyncReservationCancellationList = CType(results(1),ReservationCancellationSummary())
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the V2 query with no userState; the list comes back only through the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub sync_GetReservationCancellationsV2Async(ByVal SessionID As String, ByVal AfterCancelID As Integer, ByVal SyncReservationCancellationList() As ReservationCancellationSummary)
            Me.sync_GetReservationCancellationsV2Async(SessionID, AfterCancelID, SyncReservationCancellationList, Nothing)
        End Sub
        
        Public Overloads Sub sync_GetReservationCancellationsV2Async(ByVal SessionID As String, ByVal AfterCancelID As Integer, ByVal SyncReservationCancellationList() As ReservationCancellationSummary, ByVal userState As Object)
            If (Me.sync_GetReservationCancellationsV2OperationCompleted Is Nothing) Then
                Me.sync_GetReservationCancellationsV2OperationCompleted = AddressOf Me.Onsync_GetReservationCancellationsV2OperationCompleted
            End If
            ' Uses a callback field separate from the timestamp variant, so the two queries report
            ' through different events.
            Me.InvokeAsync("sync_GetReservationCancellationsV2", New Object() {SessionID, AfterCancelID, SyncReservationCancellationList}, Me.sync_GetReservationCancellationsV2OperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetReservationCancellationsV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetReservationCancellationsV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises sync_GetReservationCancellationsV2Completed with the wrapped results when
                ' a handler exists.
                RaiseEvent sync_GetReservationCancellationsV2Completed(Me, New sync_GetReservationCancellationsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike sync_GetReservations, AfterKey comes before the list here, so the argument arrays
        ''' below follow this different order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetProfiles", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetProfiles(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByRef SyncProfileList() As cpmsprf_PersonProfileSummary) As cResponse
            ' The values are matched by position: SessionID, AfterTimestamp, AfterKey, then
            ' SyncProfileList.
            Dim results() As Object = Me.Invoke("sync_GetProfiles", New Object() {SessionID, AfterTimestamp, AfterKey, SyncProfileList})
            ' results(1) is the returned cpmsprf_PersonProfileSummary array, and it replaces
            ' whatever the caller passed.
            SyncProfileList = CType(results(1),cpmsprf_PersonProfileSummary())
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts sync_GetProfiles with no userState; the caller's array is not updated.
        ''' </summary>
        Public Overloads Sub sync_GetProfilesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal SyncProfileList() As cpmsprf_PersonProfileSummary)
            Me.sync_GetProfilesAsync(SessionID, AfterTimestamp, AfterKey, SyncProfileList, Nothing)
        End Sub
        
        Public Overloads Sub sync_GetProfilesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal SyncProfileList() As cpmsprf_PersonProfileSummary, ByVal userState As Object)
            If (Me.sync_GetProfilesOperationCompleted Is Nothing) Then
                Me.sync_GetProfilesOperationCompleted = AddressOf Me.Onsync_GetProfilesOperationCompleted
            End If
            ' Completion is routed through sync_GetProfilesOperationCompleted, which is filled on
            ' first use just above.
            Me.InvokeAsync("sync_GetProfiles", New Object() {SessionID, AfterTimestamp, AfterKey, SyncProfileList}, Me.sync_GetProfilesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
