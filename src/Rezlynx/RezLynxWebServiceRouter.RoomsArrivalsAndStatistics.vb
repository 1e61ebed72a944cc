' Adds SOAP client operations to the router class: updating profile and company attributes,
' syncing spa profiles, reading availability, rooms, room status and arrivals, and fetching
' booking statistics over a date window. Each operation has a blocking function that calls Invoke
' and unpacks the returned object array. Each also has two Async overloads that start InvokeAsync
' and report back through a completed event for that operation. The Async overloads keep their
' callback delegates in instance fields, created on the first call and reused after. Parameters
' marked ByRef in the blocking form are sent to the service and then overwritten with what it
' returns.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_UpdateProfileAttributeV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_UpdateProfileAttributeV2(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal AttributeCode As String, ByVal NewValue As String) As cResponse
            ' Invoke finds this function's SoapDocumentMethodAttribute by the method name given.
            ' It serialises the array values, in array order, as wrapped literal elements and
            ' blocks until the reply arrives. A SOAP fault or transport failure surfaces as an
            ' exception thrown from Invoke, not as data inside the cResponse.
            Dim results() As Object = Me.Invoke("pmsprf_UpdateProfileAttributeV2", New Object() {SessionId, ProfileRequestor, AttributeCode, NewValue})
            ' results(0) is always the service's return value. Every parameter here is ByVal, so
            ' no other element of the array is read.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsprf_UpdateProfileAttributeV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal AttributeCode As String, ByVal NewValue As String)
            ' Passes Nothing as userState, so a caller using this overload cannot tell apart
            ' concurrent calls of this operation when the completed event fires.
            Me.pmsprf_UpdateProfileAttributeV2Async(SessionId, ProfileRequestor, AttributeCode, NewValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsprf_UpdateProfileAttributeV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal AttributeCode As String, ByVal NewValue As String, ByVal userState As Object)
            ' The callback delegate is built only on the first Async call for this instance and
            ' then kept in the field, so later calls hand InvokeAsync the same delegate.
            If (Me.pmsprf_UpdateProfileAttributeV2OperationCompleted Is Nothing) Then
                Me.pmsprf_UpdateProfileAttributeV2OperationCompleted = AddressOf Me.Onpmsprf_UpdateProfileAttributeV2OperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply or the error is later passed to the
            ' callback along with userState. The values must be in the same order as in the
            ' blocking function, because both calls are described by the same method metadata.
            Me.InvokeAsync("pmsprf_UpdateProfileAttributeV2", New Object() {SessionId, ProfileRequestor, AttributeCode, NewValue}, Me.pmsprf_UpdateProfileAttributeV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, raised a fault or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onpmsprf_UpdateProfileAttributeV2OperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the outcome, including any error, is dropped without notice.
            If (Not (Me.pmsprf_UpdateProfileAttributeV2CompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync built. Its Results, Error,
                ' Cancelled and UserState are passed unchanged into the operation's own event args
                ' type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_UpdateProfileAttributeV2Completed(Me, New pmsprf_UpdateProfileAttributeV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscom_UpdateCompanyAttribute", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscom_UpdateCompanyAttribute(ByVal SessionId As String, ByVal CompanyRef As String, ByVal AttributeCode As String, ByVal NewValue As String) As cResponse
            ' Same round trip as the profile attribute update, except that the target is
            ' identified by the CompanyRef string rather than a ProfileRequestAuthenticator
            ' object. All four values are strings and are sent exactly as supplied.
            Dim results() As Object = Me.Invoke("pmscom_UpdateCompanyAttribute", New Object() {SessionId, CompanyRef, AttributeCode, NewValue})
            ' Only the return value is unpacked, since nothing in this call is ByRef.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmscom_UpdateCompanyAttributeAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal AttributeCode As String, ByVal NewValue As String)
            ' Convenience overload that forwards with a Nothing userState.
            Me.pmscom_UpdateCompanyAttributeAsync(SessionId, CompanyRef, AttributeCode, NewValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmscom_UpdateCompanyAttributeAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal AttributeCode As String, ByVal NewValue As String, ByVal userState As Object)
            ' InvokeAsync takes this field as its completion callback, so it must point at the
            ' handler below before the call starts.
            If (Me.pmscom_UpdateCompanyAttributeOperationCompleted Is Nothing) Then
                Me.pmscom_UpdateCompanyAttributeOperationCompleted = AddressOf Me.Onpmscom_UpdateCompanyAttributeOperationCompleted
            End If
            ' The array holds the same four strings in the same order as the blocking call, so
            ' either path produces an identical request body.
            Me.InvokeAsync("pmscom_UpdateCompanyAttribute", New Object() {SessionId, CompanyRef, AttributeCode, NewValue}, Me.pmscom_UpdateCompanyAttributeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the company attribute event with the raw results still packed in an object array.
        ''' </summary>
        Private Sub Onpmscom_UpdateCompanyAttributeOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so a failed asynchronous update is
            ' then never seen by any caller.
            If (Not (Me.pmscom_UpdateCompanyAttributeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when it was cancelled.
                ' Handlers should check these before they touch the results.
                RaiseEvent pmscom_UpdateCompanyAttributeCompleted(Me, New pmscom_UpdateCompanyAttributeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_SpaProfileSync", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_SpaProfileSync(ByVal SessionID As String, ByVal SyncType As SyncTypes, ByVal TransId As Integer, ByVal ResidentMinFilter As Date, ByVal ResidentMaxFilter As Date, ByRef Profiles As cpmsprf_SpaProfileSync) As cResponse
            ' Profiles travels both ways. Its current value goes into the request after the two
            ' Date filters, and the service's copy comes back in the reply. XmlSerializer writes
            ' SyncType, an enum, by member name. TransId is sent as a plain integer with no range
            ' check here.
            Dim results() As Object = Me.Invoke("pmsprf_SpaProfileSync", New Object() {SessionID, SyncType, TransId, ResidentMinFilter, ResidentMaxFilter, Profiles})
            ' results(1) holds the first ByRef value in the reply. The caller's variable is
            ' replaced by this object, so a reference the caller kept to the old instance no
            ' longer matches Profiles afterwards.
            Profiles = CType(results(1),cpmsprf_SpaProfileSync)
            ' The cResponse is returned only after Profiles has been reassigned, so the caller
            ' sees both updated together.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsprf_SpaProfileSyncAsync(ByVal SessionID As String, ByVal SyncType As SyncTypes, ByVal TransId As Integer, ByVal ResidentMinFilter As Date, ByVal ResidentMaxFilter As Date, ByVal Profiles As cpmsprf_SpaProfileSync)
            ' In the Async form Profiles is ByVal, so the caller's variable is never updated. The
            ' synced profiles reach the caller only through the completed event's results.
            Me.pmsprf_SpaProfileSyncAsync(SessionID, SyncType, TransId, ResidentMinFilter, ResidentMaxFilter, Profiles, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsprf_SpaProfileSyncAsync(ByVal SessionID As String, ByVal SyncType As SyncTypes, ByVal TransId As Integer, ByVal ResidentMinFilter As Date, ByVal ResidentMaxFilter As Date, ByVal Profiles As cpmsprf_SpaProfileSync, ByVal userState As Object)
            ' Each operation has its own callback field, so spa sync completions never reach
            ' another operation's handler.
            If (Me.pmsprf_SpaProfileSyncOperationCompleted Is Nothing) Then
                Me.pmsprf_SpaProfileSyncOperationCompleted = AddressOf Me.Onpmsprf_SpaProfileSyncOperationCompleted
            End If
            ' The two Date filters are sent as given. Neither this client nor the blocking
            ' function checks that the minimum precedes the maximum.
            Me.InvokeAsync("pmsprf_SpaProfileSync", New Object() {SessionID, SyncType, TransId, ResidentMinFilter, ResidentMaxFilter, Profiles}, Me.pmsprf_SpaProfileSyncOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsprf_SpaProfileSyncOperationCompleted(ByVal arg As Object)
            ' With no subscriber the returned profile data is discarded.
            If (Not (Me.pmsprf_SpaProfileSyncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the full results array, so the returned profiles sit in
                ' element 1 and the cResponse sits in element 0, matching the blocking path.
                RaiseEvent pmsprf_SpaProfileSyncCompleted(Me, New pmsprf_SpaProfileSyncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsfoh_GetAvailability", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsfoh_GetAvailability(ByVal SessionID As String, ByVal StartDate As Date, ByRef GetAvailability As cpmsfoh_GetAvailability) As cResponse
            ' Only StartDate and the current GetAvailability value are sent. A Date cannot be
            ' Nothing, so an unset StartDate is still serialised as the type's default value
            ' rather than left out.
            Dim results() As Object = Me.Invoke("pmsfoh_GetAvailability", New Object() {SessionID, StartDate, GetAvailability})
            ' The incoming value is overwritten whatever it was. Passing Nothing in is allowed by
            ' this code, and the variable then receives whatever results(1) holds.
            GetAvailability = CType(results(1),cpmsfoh_GetAvailability)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsfoh_GetAvailabilityAsync(ByVal SessionID As String, ByVal StartDate As Date, ByVal GetAvailability As cpmsfoh_GetAvailability)
            ' Forwards with a Nothing userState.
            Me.pmsfoh_GetAvailabilityAsync(SessionID, StartDate, GetAvailability, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsfoh_GetAvailabilityAsync(ByVal SessionID As String, ByVal StartDate As Date, ByVal GetAvailability As cpmsfoh_GetAvailability, ByVal userState As Object)
            ' The handler delegate is created only when this field is still empty.
            If (Me.pmsfoh_GetAvailabilityOperationCompleted Is Nothing) Then
                Me.pmsfoh_GetAvailabilityOperationCompleted = AddressOf Me.Onpmsfoh_GetAvailabilityOperationCompleted
            End If
            ' GetAvailability is passed ByVal here, so the availability data is available only
            ' from the completed event.
            Me.InvokeAsync("pmsfoh_GetAvailability", New Object() {SessionID, StartDate, GetAvailability}, Me.pmsfoh_GetAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsfoh_GetAvailabilityOperationCompleted(ByVal arg As Object)
            ' Without a handler the availability reply is lost.
            If (Not (Me.pmsfoh_GetAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsfoh_GetAvailabilityCompleted(Me, New pmsfoh_GetAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetRoomsByStatusCode", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetRoomsByStatusCode(ByVal SessionID As String, ByVal StatusCode As Integer, ByRef GetStatusCodes As cpmsint_GetRoomsByStatusCode) As cResponse
            ' StatusCode is sent as an integer with no range or validity check on the client side.
            ' Which rooms match is decided entirely by the service.
            Dim results() As Object = Me.Invoke("pmsint_GetRoomsByStatusCode", New Object() {SessionID, StatusCode, GetStatusCodes})
            ' The matching rooms come back as results(1) and replace the caller's GetStatusCodes
            ' variable.
            GetStatusCodes = CType(results(1),cpmsint_GetRoomsByStatusCode)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomsByStatusCodeAsync(ByVal SessionID As String, ByVal StatusCode As Integer, ByVal GetStatusCodes As cpmsint_GetRoomsByStatusCode)
            ' Forwards with a Nothing userState.
            Me.pmsint_GetRoomsByStatusCodeAsync(SessionID, StatusCode, GetStatusCodes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomsByStatusCodeAsync(ByVal SessionID As String, ByVal StatusCode As Integer, ByVal GetStatusCodes As cpmsint_GetRoomsByStatusCode, ByVal userState As Object)
            ' Lazily wires the callback field to the handler below.
            If (Me.pmsint_GetRoomsByStatusCodeOperationCompleted Is Nothing) Then
                Me.pmsint_GetRoomsByStatusCodeOperationCompleted = AddressOf Me.Onpmsint_GetRoomsByStatusCodeOperationCompleted
            End If
            ' Same three values, in the same order, as the blocking request.
            Me.InvokeAsync("pmsint_GetRoomsByStatusCode", New Object() {SessionID, StatusCode, GetStatusCodes}, Me.pmsint_GetRoomsByStatusCodeOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetRoomsByStatusCodeOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.pmsint_GetRoomsByStatusCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetRoomsByStatusCodeCompleted(Me, New pmsint_GetRoomsByStatusCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetRoomStatus", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetRoomStatus(ByVal SessionID As String, ByVal RoomID As String, ByRef GetRoomStatus As cpmsint_GetRoomStatus) As cResponse
            ' RoomID is a free string passed straight through. An unknown room is reported, if at
            ' all, by the service through the cResponse or the returned object.
            Dim results() As Object = Me.Invoke("pmsint_GetRoomStatus", New Object() {SessionID, RoomID, GetRoomStatus})
            ' The status object from the reply replaces the caller's GetRoomStatus.
            GetRoomStatus = CType(results(1),cpmsint_GetRoomStatus)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomStatusAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal GetRoomStatus As cpmsint_GetRoomStatus)
            ' Forwards with a Nothing userState.
            Me.pmsint_GetRoomStatusAsync(SessionID, RoomID, GetRoomStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomStatusAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal GetRoomStatus As cpmsint_GetRoomStatus, ByVal userState As Object)
            ' The callback field is filled on the first Async call only.
            If (Me.pmsint_GetRoomStatusOperationCompleted Is Nothing) Then
                Me.pmsint_GetRoomStatusOperationCompleted = AddressOf Me.Onpmsint_GetRoomStatusOperationCompleted
            End If
            ' The room status result arrives only through the completed event, because
            ' GetRoomStatus is ByVal here.
            Me.InvokeAsync("pmsint_GetRoomStatus", New Object() {SessionID, RoomID, GetRoomStatus}, Me.pmsint_GetRoomStatusOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetRoomStatusOperationCompleted(ByVal arg As Object)
            ' Without a handler the room status reply is discarded.
            If (Not (Me.pmsint_GetRoomStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetRoomStatusCompleted(Me, New pmsint_GetRoomStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetRooms", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetRooms(ByVal SessionID As String, ByRef GetRooms As cpmsint_GetRooms) As cResponse
            ' Takes no filter at all: only the session and the current GetRooms value go into the
            ' request.
            Dim results() As Object = Me.Invoke("pmsint_GetRooms", New Object() {SessionID, GetRooms})
            ' The caller's GetRooms is replaced by the list object the service returned.
            GetRooms = CType(results(1),cpmsint_GetRooms)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomsAsync(ByVal SessionID As String, ByVal GetRooms As cpmsint_GetRooms)
            ' Forwards with a Nothing userState.
            Me.pmsint_GetRoomsAsync(SessionID, GetRooms, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetRoomsAsync(ByVal SessionID As String, ByVal GetRooms As cpmsint_GetRooms, ByVal userState As Object)
            ' Lazily wires the callback field to the handler below.
            If (Me.pmsint_GetRoomsOperationCompleted Is Nothing) Then
                Me.pmsint_GetRoomsOperationCompleted = AddressOf Me.Onpmsint_GetRoomsOperationCompleted
            End If
            ' The array has two elements, matching the two parameters of the blocking function.
            Me.InvokeAsync("pmsint_GetRooms", New Object() {SessionID, GetRooms}, Me.pmsint_GetRoomsOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetRoomsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.pmsint_GetRoomsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetRoomsCompleted(Me, New pmsint_GetRoomsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetArrivals", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetArrivals(ByVal SessionID As String, ByVal ArrivalDate As Date, ByRef GetArrivals As cpmsint_GetArrivals) As cResponse
            ' ArrivalDate is sent as a full Date value. Whether any time part matters is up to the
            ' service.
            Dim results() As Object = Me.Invoke("pmsint_GetArrivals", New Object() {SessionID, ArrivalDate, GetArrivals})
            ' The arrivals object from the reply overwrites the caller's variable.
            GetArrivals = CType(results(1),cpmsint_GetArrivals)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetArrivalsAsync(ByVal SessionID As String, ByVal ArrivalDate As Date, ByVal GetArrivals As cpmsint_GetArrivals)
            ' Forwards with a Nothing userState.
            Me.pmsint_GetArrivalsAsync(SessionID, ArrivalDate, GetArrivals, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetArrivalsAsync(ByVal SessionID As String, ByVal ArrivalDate As Date, ByVal GetArrivals As cpmsint_GetArrivals, ByVal userState As Object)
            ' The callback field is filled on the first Async call only.
            If (Me.pmsint_GetArrivalsOperationCompleted Is Nothing) Then
                Me.pmsint_GetArrivalsOperationCompleted = AddressOf Me.Onpmsint_GetArrivalsOperationCompleted
            End If
            ' The arrival list is delivered only through the completed event's results.
            Me.InvokeAsync("pmsint_GetArrivals", New Object() {SessionID, ArrivalDate, GetArrivals}, Me.pmsint_GetArrivalsOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetArrivalsOperationCompleted(ByVal arg As Object)
            ' Without a handler the arrivals reply is dropped.
            If (Not (Me.pmsint_GetArrivalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetArrivalsCompleted(Me, New pmsint_GetArrivalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetAverageLengthOfStay", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetAverageLengthOfStay(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByRef AverageLengthOfStay As Decimal) As cResponse
            ' AverageLengthOfStay is ByRef, so its current Decimal value is also serialised into
            ' the request even though the call is a query. Bookings are filtered by the created
            ' window between the two Date values.
            Dim results() As Object = Me.Invoke("pmsint_GetAverageLengthOfStay", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageLengthOfStay})
            ' CType of an Object that is Nothing gives 0D in Visual Basic. So an empty results(1)
            ' reads the same as a real average of 0.
            AverageLengthOfStay = CType(results(1),Decimal)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageLengthOfStayAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageLengthOfStay As Decimal)
            ' The Async form sends the Decimal by value and never changes the caller's variable.
            ' The average arrives only through the event.
            Me.pmsint_GetAverageLengthOfStayAsync(SessionID, CreatedMinFilter, CreatedMaxFilter, AverageLengthOfStay, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageLengthOfStayAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageLengthOfStay As Decimal, ByVal userState As Object)
            ' Lazily wires the callback field to the handler below.
            If (Me.pmsint_GetAverageLengthOfStayOperationCompleted Is Nothing) Then
                Me.pmsint_GetAverageLengthOfStayOperationCompleted = AddressOf Me.Onpmsint_GetAverageLengthOfStayOperationCompleted
            End If
            ' Four values in the same order as the blocking call, so the request bodies match.
            Me.InvokeAsync("pmsint_GetAverageLengthOfStay", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageLengthOfStay}, Me.pmsint_GetAverageLengthOfStayOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetAverageLengthOfStayOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.pmsint_GetAverageLengthOfStayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetAverageLengthOfStayCompleted(Me, New pmsint_GetAverageLengthOfStayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetAverageBookingPace", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetAverageBookingPace(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByRef AverageBookingPace As Decimal) As cResponse
            ' Same shape as the length-of-stay call: the two created-date filters, and a Decimal
            ' sent in and read back.
            Dim results() As Object = Me.Invoke("pmsint_GetAverageBookingPace", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageBookingPace})
            ' The pace from the reply replaces the caller's value. For example, a caller passing 0
            ' receives, say, 3.5D if that is what results(1) holds.
            AverageBookingPace = CType(results(1),Decimal)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageBookingPaceAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageBookingPace As Decimal)
            ' Forwards with a Nothing userState and passes the Decimal by value.
            Me.pmsint_GetAverageBookingPaceAsync(SessionID, CreatedMinFilter, CreatedMaxFilter, AverageBookingPace, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageBookingPaceAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageBookingPace As Decimal, ByVal userState As Object)
            ' The callback field is filled on the first Async call only.
            If (Me.pmsint_GetAverageBookingPaceOperationCompleted Is Nothing) Then
                Me.pmsint_GetAverageBookingPaceOperationCompleted = AddressOf Me.Onpmsint_GetAverageBookingPaceOperationCompleted
            End If
            ' The computed pace is available only from the completed event's results.
            Me.InvokeAsync("pmsint_GetAverageBookingPace", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageBookingPace}, Me.pmsint_GetAverageBookingPaceOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetAverageBookingPaceOperationCompleted(ByVal arg As Object)
            ' Without a handler the pace result is discarded.
            If (Not (Me.pmsint_GetAverageBookingPaceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetAverageBookingPaceCompleted(Me, New pmsint_GetAverageBookingPaceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetBookingsCreated", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetBookingsCreated(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByRef BookingsCreated As Integer) As cResponse
            ' BookingsCreated is an Integer sent ByRef. The count for the created window comes
            ' back in results(1).
            Dim results() As Object = Me.Invoke("pmsint_GetBookingsCreated", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, BookingsCreated})
            ' If results(1) is Nothing, CType yields 0. A count that does not fit in an Integer
            ' makes the conversion throw an OverflowException.
            BookingsCreated = CType(results(1),Integer)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetBookingsCreatedAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal BookingsCreated As Integer)
            ' Forwards with a Nothing userState.
            Me.pmsint_GetBookingsCreatedAsync(SessionID, CreatedMinFilter, CreatedMaxFilter, BookingsCreated, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetBookingsCreatedAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal BookingsCreated As Integer, ByVal userState As Object)
            ' Lazily wires the callback field to the handler below.
            If (Me.pmsint_GetBookingsCreatedOperationCompleted Is Nothing) Then
                Me.pmsint_GetBookingsCreatedOperationCompleted = AddressOf Me.Onpmsint_GetBookingsCreatedOperationCompleted
            End If
            ' The booking count reaches the caller only through the completed event.
            Me.InvokeAsync("pmsint_GetBookingsCreated", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, BookingsCreated}, Me.pmsint_GetBookingsCreatedOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetBookingsCreatedOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.pmsint_GetBookingsCreatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetBookingsCreatedCompleted(Me, New pmsint_GetBookingsCreatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetAverageOccupancy", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetAverageOccupancy(ByVal SessionID As String, ByVal ResourceDateMinFilter As Date, ByVal ResourceDateMaxFilter As Date, ByRef AverageOccupancy As Decimal) As cResponse
            ' Unlike the booking statistics, this call filters by resource date rather than
            ' creation date. The current AverageOccupancy value is also included in the request.
            Dim results() As Object = Me.Invoke("pmsint_GetAverageOccupancy", New Object() {SessionID, ResourceDateMinFilter, ResourceDateMaxFilter, AverageOccupancy})
            ' The occupancy from the reply replaces the caller's Decimal, with Nothing converting
            ' to 0D.
            AverageOccupancy = CType(results(1),Decimal)
            ' The cResponse comes back only after the occupancy value has been written.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageOccupancyAsync(ByVal SessionID As String, ByVal ResourceDateMinFilter As Date, ByVal ResourceDateMaxFilter As Date, ByVal AverageOccupancy As Decimal)
            ' Forwards with a Nothing userState and passes AverageOccupancy by value.
            Me.pmsint_GetAverageOccupancyAsync(SessionID, ResourceDateMinFilter, ResourceDateMaxFilter, AverageOccupancy, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsint_GetAverageOccupancyAsync(ByVal SessionID As String, ByVal ResourceDateMinFilter As Date, ByVal ResourceDateMaxFilter As Date, ByVal AverageOccupancy As Decimal, ByVal userState As Object)
            ' The callback field is filled on the first Async call only, and every later occupancy
            ' call reuses it.
            If (Me.pmsint_GetAverageOccupancyOperationCompleted Is Nothing) Then
                Me.pmsint_GetAverageOccupancyOperationCompleted = AddressOf Me.Onpmsint_GetAverageOccupancyOperationCompleted
            End If
            ' The two resource-date filters are sent as given, with no check that their order is
            ' valid.
            Me.InvokeAsync("pmsint_GetAverageOccupancy", New Object() {SessionID, ResourceDateMinFilter, ResourceDateMaxFilter, AverageOccupancy}, Me.pmsint_GetAverageOccupancyOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
