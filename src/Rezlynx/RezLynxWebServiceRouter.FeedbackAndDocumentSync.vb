' Client-side SOAP calls on the RezLynxWebServiceRouter class for reservation, profile-feedback,
' company-profile and sync-extract operations, each built on the inherited Invoke and InvokeAsync
' of SoapHttpClientProtocol. Each blocking method passes the operation name and an ordered
' argument array to Invoke, then casts the returned object array. Index 0 of that array is always
' the cResponse, and operations with a ByRef list or profile read that value back from index 1.
' The Async overloads that exist cache a completion delegate in a per-operation field on first use
' and start InvokeAsync. Later, a private handler turns the framework's InvokeCompletedEventArgs
' into a typed completed event, raised only when a handler is subscribed.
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
        ''' Reached through the delegate given to InvokeAsync when a CreateZonalActivityBooking call
        ''' finishes. It repackages the untyped completion data into the operation's own event args.
        ''' </summary>
        Private Sub Onpmsres_CreateZonalActivityBookingOperationCompleted(ByVal arg As Object)
            ' VB binds Is tighter than Not, so this reads as Not (field Is Nothing). The Event
            ' backing field is Nothing while no handler is attached, and then the result is
            ' dropped silently, including any error it carries.
            If (Not (Me.pmsres_CreateZonalActivityBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
                ' cancelled call still raises the event, so a handler has to look at Error and
                ' Cancelled before using the results.
                RaiseEvent pmsres_CreateZonalActivityBookingCompleted(Me, New pmsres_CreateZonalActivityBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_AddReservationUpsell", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [pmsres_AddReservationUpsell](ByVal SessionID As String, ByVal UpsellItem As UpsellItem) As cResponse
            ' Invoke finds this method by the name string to read its SOAP attribute, so the
            ' string must match the method name exactly. The array order must match the parameter
            ' order, because values are serialized by position. A SOAP fault surfaces as an
            ' exception from Invoke, and the cast below never runs.
            Dim results() As Object = Me.Invoke("pmsres_AddReservationUpsell", New Object() {SessionID, UpsellItem})
            ' This operation returns only the cResponse, so index 0 is the whole answer. CType
            ' passes Nothing through, so callers cannot assume a non-null response object.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsres_AddReservationUpsellAsync(ByVal SessionID As String, ByVal UpsellItem As UpsellItem)
            ' This overload passes Nothing as userState. The completed event then has no value to
            ' tell concurrent AddReservationUpsell calls apart, and CancelAsync has no key for
            ' this call.
            Me.pmsres_AddReservationUpsellAsync(SessionID, UpsellItem, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsres_AddReservationUpsellAsync(ByVal SessionID As String, ByVal UpsellItem As UpsellItem, ByVal userState As Object)
            ' The delegate is built on the first async call and reused by every later one on this
            ' instance. It only points back to the private handler, and per-call data travels in
            ' userState, not in the delegate.
            If (Me.pmsres_AddReservationUpsellOperationCompleted Is Nothing) Then
                Me.pmsres_AddReservationUpsellOperationCompleted = AddressOf Me.Onpmsres_AddReservationUpsellOperationCompleted
            End If
            ' InvokeAsync returns at once, using the same name and argument order as the blocking
            ' method. The cResponse arrives later through the handler below, not as a return
            ' value.
            Me.InvokeAsync("pmsres_AddReservationUpsell", New Object() {SessionID, UpsellItem}, Me.pmsres_AddReservationUpsellOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsres_AddReservationUpsellOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_AddReservationUpsellCompletedEvent) Is Nothing) Then
                ' The callback is typed as taking Object, so the InvokeCompletedEventArgs that
                ' InvokeAsync supplies has to be cast back before its fields can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised through the async operation that InvokeAsync set up. When
                ' the caller had a synchronization context, such as a UI thread, handlers run on
                ' it.
                RaiseEvent pmsres_AddReservationUpsellCompleted(Me, New pmsres_AddReservationUpsellCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_CreateProfileFeedBack", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [pmsprf_CreateProfileFeedBack](ByVal SessionID As String, ByVal ProfileRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LinkedTo As System.Nullable(Of ProfileFeedBackLinkedTo), ByVal LinkRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LinkSubRef As System.Nullable(Of Integer), ByVal Type As ProfileFeedBackType, ByVal Priority As Integer, ByVal Description As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Severity As System.Nullable(Of ProfileFeedBackSeverity)) As cResponse
            ' LinkedTo, LinkSubRef and Severity are marked IsNullable. When empty, each is sent as
            ' an explicit nil element rather than left out of the request. Type and Priority are
            ' plain values and are always sent, so a Priority of 0 goes out as 0.
            Dim results() As Object = Me.Invoke("pmsprf_CreateProfileFeedBack", New Object() {SessionID, ProfileRef, LinkedTo, LinkRef, LinkSubRef, Type, Priority, Description, Severity})
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsprf_CreateProfileFeedBackAsync(ByVal SessionID As String, ByVal ProfileRef As String, ByVal LinkedTo As System.Nullable(Of ProfileFeedBackLinkedTo), ByVal LinkRef As String, ByVal LinkSubRef As System.Nullable(Of Integer), ByVal Type As ProfileFeedBackType, ByVal Priority As Integer, ByVal Description As String, ByVal Severity As System.Nullable(Of ProfileFeedBackSeverity))
            ' This overload forwards all nine values unchanged with Nothing as userState, leaving
            ' the call anonymous in the completed event.
            Me.pmsprf_CreateProfileFeedBackAsync(SessionID, ProfileRef, LinkedTo, LinkRef, LinkSubRef, Type, Priority, Description, Severity, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsprf_CreateProfileFeedBackAsync(ByVal SessionID As String, ByVal ProfileRef As String, ByVal LinkedTo As System.Nullable(Of ProfileFeedBackLinkedTo), ByVal LinkRef As String, ByVal LinkSubRef As System.Nullable(Of Integer), ByVal Type As ProfileFeedBackType, ByVal Priority As Integer, ByVal Description As String, ByVal Severity As System.Nullable(Of ProfileFeedBackSeverity), ByVal userState As Object)
            ' This delegate is cached separately from the other operations' delegates, so each
            ' operation's completion is routed only to its own handler and event.
            If (Me.pmsprf_CreateProfileFeedBackOperationCompleted Is Nothing) Then
                Me.pmsprf_CreateProfileFeedBackOperationCompleted = AddressOf Me.Onpmsprf_CreateProfileFeedBackOperationCompleted
            End If
            ' The nine-slot array must keep exactly the blocking call's order. Swapping two slots
            ' would send values under the wrong element names or fail during serialization,
            ' because values are matched to the declared parameters by position.
            Me.InvokeAsync("pmsprf_CreateProfileFeedBack", New Object() {SessionID, ProfileRef, LinkedTo, LinkRef, LinkSubRef, Type, Priority, Description, Severity}, Me.pmsprf_CreateProfileFeedBackOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsprf_CreateProfileFeedBackOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to the feedback completed event, the outcome of the create
            ' call, success or error, is never seen by anyone.
            If (Not (Me.pmsprf_CreateProfileFeedBackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_CreateProfileFeedBackCompleted(Me, New pmsprf_CreateProfileFeedBackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetDataExtractStatistics", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetDataExtractStatistics](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByRef DataExtractStatisticsList As DataExtractStatisticItems) As cResponse
            ' The current value of DataExtractStatisticsList is serialized into the request too,
            ' because a ByRef parameter travels both ways. AfterTimestamp and AfterKey are sent
            ' unchanged, and the proxy keeps no cursor of its own between calls.
            Dim results() As Object = Me.Invoke("sync_GetDataExtractStatistics", New Object() {SessionID, AfterTimestamp, AfterKey, DataExtractStatisticsList})
            ' The caller's variable is overwritten with index 1 of the reply, so a list passed in
            ' is replaced, not merged. This runs before the return, so the caller sees both values
            ' even though only the cResponse is the function result.
            DataExtractStatisticsList = CType(results(1),DataExtractStatisticItems)
            ' Example: a reply of {response, items} sets DataExtractStatisticsList to items and
            ' returns response. If Invoke throws, neither line runs and the caller's list keeps
            ' its old value.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetDataExtractStatisticsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal DataExtractStatisticsList As DataExtractStatisticItems)
            ' The async overloads take the list ByVal, so nothing is written back into the
            ' caller's variable. The returned list is reachable only through the completed event's
            ' results.
            Me.sync_GetDataExtractStatisticsAsync(SessionID, AfterTimestamp, AfterKey, DataExtractStatisticsList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetDataExtractStatisticsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal DataExtractStatisticsList As DataExtractStatisticItems, ByVal userState As Object)
            If (Me.sync_GetDataExtractStatisticsOperationCompleted Is Nothing) Then
                Me.sync_GetDataExtractStatisticsOperationCompleted = AddressOf Me.Onsync_GetDataExtractStatisticsOperationCompleted
            End If
            ' The list goes out in the request exactly as in the blocking form, and any reply
            ' content comes back inside the Results array of the completion data.
            Me.InvokeAsync("sync_GetDataExtractStatistics", New Object() {SessionID, AfterTimestamp, AfterKey, DataExtractStatisticsList}, Me.sync_GetDataExtractStatisticsOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetDataExtractStatisticsOperationCompleted(ByVal arg As Object)
            ' As elsewhere in this class, an unsubscribed event means the completion data,
            ' including the extracted statistics, is simply discarded.
            If (Not (Me.sync_GetDataExtractStatisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetDataExtractStatisticsCompleted(Me, New sync_GetDataExtractStatisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetProfilesFeedback", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetProfilesFeedback](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByRef ProfilesFeedbackList As ProfilesFeedbackItems) As cResponse
            ' The same two-way exchange as the statistics read: the feedback list is sent with the
            ' request, with AfterTimestamp and an Integer AfterKey as given.
            Dim results() As Object = Me.Invoke("sync_GetProfilesFeedback", New Object() {SessionID, AfterTimestamp, AfterKey, ProfilesFeedbackList})
            ' Index 1 of the reply replaces the caller's ProfilesFeedbackList. If the service
            ' sends no list, the variable becomes Nothing, so check it before iterating.
            ProfilesFeedbackList = CType(results(1),ProfilesFeedbackItems)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetProfilesFeedbackAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal ProfilesFeedbackList As ProfilesFeedbackItems)
            Me.sync_GetProfilesFeedbackAsync(SessionID, AfterTimestamp, AfterKey, ProfilesFeedbackList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetProfilesFeedbackAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As Integer, ByVal ProfilesFeedbackList As ProfilesFeedbackItems, ByVal userState As Object)
            If (Me.sync_GetProfilesFeedbackOperationCompleted Is Nothing) Then
                Me.sync_GetProfilesFeedbackOperationCompleted = AddressOf Me.Onsync_GetProfilesFeedbackOperationCompleted
            End If
            ' This call shares no state with the blocking sync_GetProfilesFeedback apart from the
            ' instance's connection settings. Both may be in flight at once, each with its own
            ' argument array.
            Me.InvokeAsync("sync_GetProfilesFeedback", New Object() {SessionID, AfterTimestamp, AfterKey, ProfilesFeedbackList}, Me.sync_GetProfilesFeedbackOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetProfilesFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetProfilesFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetProfilesFeedbackCompleted(Me, New sync_GetProfilesFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetGroupRoomBlocks", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetGroupRoomBlocks](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByRef GroupRoomBlockList As GroupRoomBlockHeaders) As cResponse
            ' AfterKey is a String here, unlike the Integer key of the statistics and feedback
            ' reads, so the value is serialized as text. Callers cannot reuse one key variable
            ' across both kinds of read.
            Dim results() As Object = Me.Invoke("sync_GetGroupRoomBlocks", New Object() {SessionID, AfterTimestamp, AfterKey, GroupRoomBlockList})
            ' The GroupRoomBlockHeaders at index 1 replaces whatever the caller passed. A Nothing
            ' reply clears the caller's variable rather than keeping the old headers.
            GroupRoomBlockList = CType(results(1),GroupRoomBlockHeaders)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetGroupRoomBlocksAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal GroupRoomBlockList As GroupRoomBlockHeaders)
            Me.sync_GetGroupRoomBlocksAsync(SessionID, AfterTimestamp, AfterKey, GroupRoomBlockList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetGroupRoomBlocksAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal GroupRoomBlockList As GroupRoomBlockHeaders, ByVal userState As Object)
            If (Me.sync_GetGroupRoomBlocksOperationCompleted Is Nothing) Then
                Me.sync_GetGroupRoomBlocksOperationCompleted = AddressOf Me.Onsync_GetGroupRoomBlocksOperationCompleted
            End If
            ' The GroupRoomBlockList given here is only sent. Because this path takes it ByVal,
            ' the caller's variable stays as it was after the call completes.
            Me.InvokeAsync("sync_GetGroupRoomBlocks", New Object() {SessionID, AfterTimestamp, AfterKey, GroupRoomBlockList}, Me.sync_GetGroupRoomBlocksOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetGroupRoomBlocksOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetGroupRoomBlocksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetGroupRoomBlocksCompleted(Me, New sync_GetGroupRoomBlocksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_LinkProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [pmsres_LinkProfile](ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal ProfileRef As String, ByVal FolioID As Integer) As cResponse
            ' Five values are sent, and only the cResponse is read back. RoomPickID and FolioID
            ' are plain Integers, so 0 is sent as 0, not left out.
            Dim results() As Object = Me.Invoke("pmsres_LinkProfile", New Object() {SessionID, BookRef, RoomPickID, ProfileRef, FolioID})
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsres_LinkProfileAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal ProfileRef As String, ByVal FolioID As Integer)
            Me.pmsres_LinkProfileAsync(SessionID, BookRef, RoomPickID, ProfileRef, FolioID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsres_LinkProfileAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomPickID As Integer, ByVal ProfileRef As String, ByVal FolioID As Integer, ByVal userState As Object)
            If (Me.pmsres_LinkProfileOperationCompleted Is Nothing) Then
                Me.pmsres_LinkProfileOperationCompleted = AddressOf Me.Onpmsres_LinkProfileOperationCompleted
            End If
            ' Argument order matches the blocking pmsres_LinkProfile. Changing either one without
            ' the other would make the sync and async paths send different messages.
            Me.InvokeAsync("pmsres_LinkProfile", New Object() {SessionID, BookRef, RoomPickID, ProfileRef, FolioID}, Me.pmsres_LinkProfileOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsres_LinkProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_LinkProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_LinkProfileCompleted(Me, New pmsres_LinkProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCNBEvents", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetCNBEvents](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByRef EventList As CNBEventItems) As cResponse
            ' AfterKey is sent as a String alongside AfterTimestamp. The EventList value already
            ' in the caller's variable goes out with the request.
            Dim results() As Object = Me.Invoke("sync_GetCNBEvents", New Object() {SessionID, AfterTimestamp, AfterKey, EventList})
            ' The CNBEventItems at index 1 replaces the caller's EventList. A fault thrown by
            ' Invoke skips this line, leaving the previous list untouched.
            EventList = CType(results(1),CNBEventItems)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetCNBEventsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal EventList As CNBEventItems)
            Me.sync_GetCNBEventsAsync(SessionID, AfterTimestamp, AfterKey, EventList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetCNBEventsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal EventList As CNBEventItems, ByVal userState As Object)
            If (Me.sync_GetCNBEventsOperationCompleted Is Nothing) Then
                Me.sync_GetCNBEventsOperationCompleted = AddressOf Me.Onsync_GetCNBEventsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCNBEvents", New Object() {SessionID, AfterTimestamp, AfterKey, EventList}, Me.sync_GetCNBEventsOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetCNBEventsOperationCompleted(ByVal arg As Object)
            ' The completion data is forwarded only to subscribers of the CNB events completed
            ' event. With none, the reply is dropped without trace.
            If (Not (Me.sync_GetCNBEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCNBEventsCompleted(Me, New sync_GetCNBEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetCNBFunctions", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetCNBFunctions](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByRef FunctionList As CNBFunctionItems) As cResponse
            ' Same shape as the CNB events read: a String AfterKey and a ByRef FunctionList that
            ' is sent out and then replaced.
            Dim results() As Object = Me.Invoke("sync_GetCNBFunctions", New Object() {SessionID, AfterTimestamp, AfterKey, FunctionList})
            ' Index 1 is cast to CNBFunctionItems. If the serializer produced Nothing,
            ' FunctionList becomes Nothing, not an empty collection.
            FunctionList = CType(results(1),CNBFunctionItems)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetCNBFunctionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal FunctionList As CNBFunctionItems)
            Me.sync_GetCNBFunctionsAsync(SessionID, AfterTimestamp, AfterKey, FunctionList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetCNBFunctionsAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal FunctionList As CNBFunctionItems, ByVal userState As Object)
            If (Me.sync_GetCNBFunctionsOperationCompleted Is Nothing) Then
                Me.sync_GetCNBFunctionsOperationCompleted = AddressOf Me.Onsync_GetCNBFunctionsOperationCompleted
            End If
            Me.InvokeAsync("sync_GetCNBFunctions", New Object() {SessionID, AfterTimestamp, AfterKey, FunctionList}, Me.sync_GetCNBFunctionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetCNBFunctionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetCNBFunctionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetCNBFunctionsCompleted(Me, New sync_GetCNBFunctionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetFinTransByTimestampAndId", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetFinTransByTimestampAndId](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal IncludeAdditionalDepositEntryTypes As Boolean, ByRef syncFinTransList As cpmsfin_FinTransSummary()) As cResponse
            ' IncludeAdditionalDepositEntryTypes is sent as a literal true or false element, never
            ' omitted. AfterRowId pairs with AfterTimestamp as the starting position handed to the
            ' service.
            Dim results() As Object = Me.Invoke("sync_GetFinTransByTimestampAndId", New Object() {SessionID, AfterTimestamp, AfterRowId, IncludeAdditionalDepositEntryTypes, syncFinTransList})
            ' The reply is cast to an array of cpmsfin_FinTransSummary. CType passes Nothing
            ' through, so test for Nothing before using Length or iterating.
            syncFinTransList = CType(results(1),cpmsfin_FinTransSummary())
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetFinTransByTimestampAndIdAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal IncludeAdditionalDepositEntryTypes As Boolean, ByVal syncFinTransList As cpmsfin_FinTransSummary())
            Me.sync_GetFinTransByTimestampAndIdAsync(SessionID, AfterTimestamp, AfterRowId, IncludeAdditionalDepositEntryTypes, syncFinTransList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetFinTransByTimestampAndIdAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal IncludeAdditionalDepositEntryTypes As Boolean, ByVal syncFinTransList As cpmsfin_FinTransSummary(), ByVal userState As Object)
            If (Me.sync_GetFinTransByTimestampAndIdOperationCompleted Is Nothing) Then
                Me.sync_GetFinTransByTimestampAndIdOperationCompleted = AddressOf Me.Onsync_GetFinTransByTimestampAndIdOperationCompleted
            End If
            ' Five slots in the same order as the blocking call. The Boolean sits at index 3,
            ' between AfterRowId and the list, and moving it would misalign every value after it.
            Me.InvokeAsync("sync_GetFinTransByTimestampAndId", New Object() {SessionID, AfterTimestamp, AfterRowId, IncludeAdditionalDepositEntryTypes, syncFinTransList}, Me.sync_GetFinTransByTimestampAndIdOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetFinTransByTimestampAndIdOperationCompleted(ByVal arg As Object)
            ' A cancelled or failed transaction read still reaches subscribers here with Cancelled
            ' or Error set, as long as a handler is attached.
            If (Not (Me.sync_GetFinTransByTimestampAndIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetFinTransByTimestampAndIdCompleted(Me, New sync_GetFinTransByTimestampAndIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetDocumentSummaryList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [sync_GetDocumentSummaryList](ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByRef syncDocumentSummaryList As DocumentSummaryItem()) As cResponse
            ' The document summary read sends AfterTimestamp and an Integer AfterRowId, the same
            ' starting-position pair as the financial transaction read.
            Dim results() As Object = Me.Invoke("sync_GetDocumentSummaryList", New Object() {SessionID, AfterTimestamp, AfterRowId, syncDocumentSummaryList})
            ' The array at index 1 replaces the caller's syncDocumentSummaryList whole. Element
            ' type is DocumentSummaryItem, not the financial summary type used further down.
            syncDocumentSummaryList = CType(results(1),DocumentSummaryItem())
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sync_GetDocumentSummaryListAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal syncDocumentSummaryList As DocumentSummaryItem())
            Me.sync_GetDocumentSummaryListAsync(SessionID, AfterTimestamp, AfterRowId, syncDocumentSummaryList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sync_GetDocumentSummaryListAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal syncDocumentSummaryList As DocumentSummaryItem(), ByVal userState As Object)
            If (Me.sync_GetDocumentSummaryListOperationCompleted Is Nothing) Then
                Me.sync_GetDocumentSummaryListOperationCompleted = AddressOf Me.Onsync_GetDocumentSummaryListOperationCompleted
            End If
            ' The async form follows the same lazy delegate setup and argument order as the
            ' blocking call. Its result is available only from the completed event.
            Me.InvokeAsync("sync_GetDocumentSummaryList", New Object() {SessionID, AfterTimestamp, AfterRowId, syncDocumentSummaryList}, Me.sync_GetDocumentSummaryListOperationCompleted, userState)
        End Sub
        
        Private Sub Onsync_GetDocumentSummaryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetDocumentSummaryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetDocumentSummaryListCompleted(Me, New sync_GetDocumentSummaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscom_GetCompanyProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [pmscom_GetCompanyProfile](ByVal SessionID As String, ByVal CompanyRef As String, ByRef GetCompanyProfile As CompanyProfileFull) As cResponse
            ' GetCompanyProfile names the ByRef profile object, not an action. Its current value
            ' is sent along with CompanyRef.
            Dim results() As Object = Me.Invoke("pmscom_GetCompanyProfile", New Object() {SessionID, CompanyRef, GetCompanyProfile})
            ' Index 1 of the reply replaces the caller's profile with the CompanyProfileFull
            ' returned for CompanyRef. If Invoke throws, the caller's object is left as it was.
            GetCompanyProfile = CType(results(1),CompanyProfileFull)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmscom_GetCompanyProfileAsync(ByVal SessionID As String, ByVal CompanyRef As String, ByVal GetCompanyProfile As CompanyProfileFull)
            Me.pmscom_GetCompanyProfileAsync(SessionID, CompanyRef, GetCompanyProfile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmscom_GetCompanyProfileAsync(ByVal SessionID As String, ByVal CompanyRef As String, ByVal GetCompanyProfile As CompanyProfileFull, ByVal userState As Object)
            If (Me.pmscom_GetCompanyProfileOperationCompleted Is Nothing) Then
                Me.pmscom_GetCompanyProfileOperationCompleted = AddressOf Me.Onpmscom_GetCompanyProfileOperationCompleted
            End If
            ' The profile is sent ByVal here, so the company profile returned asynchronously is
            ' reachable only through the completed event.
            Me.InvokeAsync("pmscom_GetCompanyProfile", New Object() {SessionID, CompanyRef, GetCompanyProfile}, Me.pmscom_GetCompanyProfileOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmscom_GetCompanyProfileOperationCompleted(ByVal arg As Object)
            ' With no subscriber to the company profile completed event, the fetched profile and
            ' any error are discarded.
            If (Not (Me.pmscom_GetCompanyProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscom_GetCompanyProfileCompleted(Me, New pmscom_GetCompanyProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsdoc_GetDocumentSummaryList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [pmsdoc_GetDocumentSummaryList](ByVal SessionID As String, ByVal FromTimestamp As Date, ByVal ToTimestamp As Date, ByVal DocumentTypes As FinancialDocumentTypesFilter, ByRef DocumentSummaryList As FinancialDocumentSummaryItem()) As cResponse
            ' FromTimestamp and ToTimestamp are sent exactly as given, and the proxy does not
            ' check their order. DocumentTypes is a filter object serialized inside the request.
            Dim results() As Object = Me.Invoke("pmsdoc_GetDocumentSummaryList", New Object() {SessionID, FromTimestamp, ToTimestamp, DocumentTypes, DocumentSummaryList})
            ' Index 1 replaces the caller's array with FinancialDocumentSummaryItem entries, and
            ' CType passes Nothing through. A fault from Invoke skips this line and the return
            ' below.
            DocumentSummaryList = CType(results(1),FinancialDocumentSummaryItem())
            Return CType(results(0),cResponse)
        End Function
        
    End Class
    
End Namespace
