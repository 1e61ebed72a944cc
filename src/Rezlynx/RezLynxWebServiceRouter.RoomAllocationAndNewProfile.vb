' Wraps remote SOAP operations as methods of a client proxy: booking deposits, room allocation and
' unallocation, check-in, guest profile creation and lookup, and availability with rates. Each
' operation has a blocking function that calls Invoke and unpacks the returned object array. It
' also has a pair of Async subs that call InvokeAsync, and a private completion handler that turns
' the framework's InvokeCompletedEventArgs into an operation-specific event. The Async path shares
' state through per-operation callback fields, filled on the first call, and through event backing
' fields, which decide whether a completion is reported at all. Index 0 of every result array
' holds the cResponse, and a ByRef parameter's returned value follows at index 1.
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
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes when the allocation room
        ''' list request ends, and forwards its results, error, cancellation flag and userState to
        ''' subscribers.
        ''' </summary>
        Private Sub Onpmsfoh_GetAllocationRoomListOperationCompleted(ByVal arg As Object)
            ' pmsfoh_GetAllocationRoomListCompletedEvent is the backing delegate VB keeps for the
            ' event. It is Nothing while no handler is attached, and then the finished call,
            ' including any error it carries, is dropped without notice.
            If (Not (Me.pmsfoh_GetAllocationRoomListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so the cast holds on
                ' that path; an argument of any other type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so a handler must check them
                ' before trusting Results; the userState given when the call started comes back
                ' unchanged so concurrent calls can be told apart.
                RaiseEvent pmsfoh_GetAllocationRoomListCompleted(Me, New pmsfoh_GetAllocationRoomListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a deposit (PaymentCode and Value) for a reservation room reference in one blocking
        ''' SOAP request. The attribute sets the SOAPAction header and both namespaces. Wrapped
        ''' style puts the parameters inside an element named after the method, and Literal style
        ''' has XmlSerializer write each parameter as an element named after it, so renaming a
        ''' parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_ReservationRoomAddDeposit", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_ReservationRoomAddDeposit(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByVal PaymentCode As String, ByVal Value As Decimal) As cResponse
            ' Invoke blocks until the response arrives and maps array positions onto this method's
            ' parameters, so the array order must match the signature. A SOAP fault surfaces as
            ' SoapException and a transport failure as WebException, thrown straight to the caller
            ' because nothing here catches them.
            Dim results() As Object = Me.Invoke("pmsres_ReservationRoomAddDeposit", New Object() {SessionID, BookRefRoomRef, PaymentCode, Value})
            ' With no ByRef parameters the result array holds only the return value; CType gives
            ' Nothing when the response carried a nil result.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the deposit call without a userState; the outcome is only reachable through the
        ''' pmsres_ReservationRoomAddDepositCompleted event.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomAddDepositAsync(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByVal PaymentCode As String, ByVal Value As Decimal)
            ' Passing Nothing as userState leaves the call without a token, so use the other
            ' overload when a handler has to tell several outstanding deposit calls apart or a
            ' specific one has to be cancelled with CancelAsync.
            Me.pmsres_ReservationRoomAddDepositAsync(SessionID, BookRefRoomRef, PaymentCode, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the deposit request and returns at once; completion flows to
        ''' Onpmsres_ReservationRoomAddDepositOperationCompleted, which raises the completed event.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomAddDepositAsync(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal userState As Object)
            ' The SendOrPostCallback field is built on first use and reused for later calls, so
            ' the delegate is not recreated per request.
            If (Me.pmsres_ReservationRoomAddDepositOperationCompleted Is Nothing) Then
                Me.pmsres_ReservationRoomAddDepositOperationCompleted = AddressOf Me.Onpmsres_ReservationRoomAddDepositOperationCompleted
            End If
            ' Uses the same argument order as the blocking call. InvokeAsync captures the caller's
            ' synchronization context, so in a UI application the completion callback runs back on
            ' the thread that started the call.
            Me.InvokeAsync("pmsres_ReservationRoomAddDeposit", New Object() {SessionID, BookRefRoomRef, PaymentCode, Value}, Me.pmsres_ReservationRoomAddDepositOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the deposit request: checks for subscribers, casts the framework
        ''' arguments and raises the deposit event.
        ''' </summary>
        Private Sub Onpmsres_ReservationRoomAddDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_ReservationRoomAddDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results has the same layout as the blocking Invoke result, with the cResponse at
                ' index 0.
                RaiseEvent pmsres_ReservationRoomAddDepositCompleted(Me, New pmsres_ReservationRoomAddDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a profile summary together with its stays. ProfileSummaryWithStays is ByRef:
        ''' whatever the caller passes is serialized into the request, and the server's value
        ''' replaces it on return, so a caller can pass Nothing and read the variable afterwards.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileSummaryWithStays", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_GetProfileSummaryWithStays(ByVal SessionID As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Filters As String, ByVal ProfileSearchMode As ProfileSearchMode, ByRef ProfileSummaryWithStays As ProfileShortAndStays) As cResponse
            ' Five values go out in declaration order; ProfileRequestor and ProfileSearchMode are
            ' serialized by XmlSerializer according to their own type definitions.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileSummaryWithStays", New Object() {SessionID, ProfileRequestor, Filters, ProfileSearchMode, ProfileSummaryWithStays})
            ' ByRef values follow the return value in the result array, so results(1) is the
            ' returned ProfileShortAndStays. It is assigned only after Invoke returns, so if
            ' Invoke throws the caller's variable keeps its old value.
            ProfileSummaryWithStays = CType(results(1),ProfileShortAndStays)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form without userState. ProfileSummaryWithStays is ByVal here, so the caller's
        ''' variable is never updated and the returned profile has to be read from the completed
        ''' event's results.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryWithStaysAsync(ByVal SessionID As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Filters As String, ByVal ProfileSearchMode As ProfileSearchMode, ByVal ProfileSummaryWithStays As ProfileShortAndStays)
            Me.pmsprf_GetProfileSummaryWithStaysAsync(SessionID, ProfileRequestor, Filters, ProfileSearchMode, ProfileSummaryWithStays, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the profile summary request and returns at once; the outcome arrives through
        ''' pmsprf_GetProfileSummaryWithStaysCompleted.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryWithStaysAsync(ByVal SessionID As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Filters As String, ByVal ProfileSearchMode As ProfileSearchMode, ByVal ProfileSummaryWithStays As ProfileShortAndStays, ByVal userState As Object)
            If (Me.pmsprf_GetProfileSummaryWithStaysOperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileSummaryWithStaysOperationCompleted = AddressOf Me.Onpmsprf_GetProfileSummaryWithStaysOperationCompleted
            End If
            ' The passed ProfileSummaryWithStays is still sent. The completion arguments carry a
            ' two-element Results array: the cResponse first, then the ProfileShortAndStays.
            Me.InvokeAsync("pmsprf_GetProfileSummaryWithStays", New Object() {SessionID, ProfileRequestor, Filters, ProfileSearchMode, ProfileSummaryWithStays}, Me.pmsprf_GetProfileSummaryWithStaysOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the profile summary request; a subscriber finds the returned
        ''' profile at index 1 of Results, not in the ProfileSummaryWithStays argument it passed in.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileSummaryWithStaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_GetProfileSummaryWithStaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileSummaryWithStaysCompleted(Me, New pmsprf_GetProfileSummaryWithStaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a blocking request to allocate the room given by RoomId to the booking BookRef.
        ''' Its counterpart pmsres_ReservationRoomUnAllocate takes only the booking reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_ReservationRoomAllocation", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_ReservationRoomAllocation(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomId As String) As cResponse
            ' Three plain strings with no IsNullable attribute, so a Nothing string is left out of
            ' the request rather than sent as nil.
            Dim results() As Object = Me.Invoke("pmsres_ReservationRoomAllocation", New Object() {SessionID, BookRef, RoomId})
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the allocation request without a userState; the result comes only through
        ''' pmsres_ReservationRoomAllocationCompleted.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomAllocationAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomId As String)
            Me.pmsres_ReservationRoomAllocationAsync(SessionID, BookRef, RoomId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the shared completion callback, then queues the same three values as the
        ''' blocking call, in the same order.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomAllocationAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal RoomId As String, ByVal userState As Object)
            If (Me.pmsres_ReservationRoomAllocationOperationCompleted Is Nothing) Then
                Me.pmsres_ReservationRoomAllocationOperationCompleted = AddressOf Me.Onpmsres_ReservationRoomAllocationOperationCompleted
            End If
            ' If the server rejects the allocation with a fault, no exception reaches this caller;
            ' the fault appears as Error in the completed event.
            Me.InvokeAsync("pmsres_ReservationRoomAllocation", New Object() {SessionID, BookRef, RoomId}, Me.pmsres_ReservationRoomAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the allocation request; with no handler attached the outcome,
        ''' including a failure, is lost.
        ''' </summary>
        Private Sub Onpmsres_ReservationRoomAllocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_ReservationRoomAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_ReservationRoomAllocationCompleted(Me, New pmsres_ReservationRoomAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a blocking request to remove the allocation for a booking. Only SessionID and
        ''' BookRef are sent, so the request names no room and the server picks the allocation from
        ''' the booking alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_ReservationRoomUnAllocate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_ReservationRoomUnAllocate(ByVal SessionID As String, ByVal BookRef As String) As cResponse
            ' Two values in signature order; the result array holds only the cResponse.
            Dim results() As Object = Me.Invoke("pmsres_ReservationRoomUnAllocate", New Object() {SessionID, BookRef})
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the unallocation without a userState; read the outcome from
        ''' pmsres_ReservationRoomUnAllocateCompleted.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomUnAllocateAsync(ByVal SessionID As String, ByVal BookRef As String)
            Me.pmsres_ReservationRoomUnAllocateAsync(SessionID, BookRef, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the unallocation and returns at once, reusing the callback field once it is set.
        ''' </summary>
        Public Overloads Sub pmsres_ReservationRoomUnAllocateAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal userState As Object)
            If (Me.pmsres_ReservationRoomUnAllocateOperationCompleted Is Nothing) Then
                Me.pmsres_ReservationRoomUnAllocateOperationCompleted = AddressOf Me.Onpmsres_ReservationRoomUnAllocateOperationCompleted
            End If
            ' Nothing awaits this request, so a caller that allocates again straight after must
            ' wait for the completed event to avoid the two requests overlapping on the server.
            Me.InvokeAsync("pmsres_ReservationRoomUnAllocate", New Object() {SessionID, BookRef}, Me.pmsres_ReservationRoomUnAllocateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unallocation request; forwards Results, Error, Cancelled and
        ''' userState unchanged.
        ''' </summary>
        Private Sub Onpmsres_ReservationRoomUnAllocateOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_ReservationRoomUnAllocateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_ReservationRoomUnAllocateCompleted(Me, New pmsres_ReservationRoomUnAllocateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a blocking check-in for a booking. AutoAddCheckInProducts is a Nullable(Of
        ''' Boolean) marked IsNullable, so Nothing is written as an element with xsi:nil="true",
        ''' which lets the server tell an unset value from False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_CheckIn", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_CheckIn(ByVal SessionID As String, ByVal BookRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal AutoAddCheckInProducts As System.Nullable(Of Boolean)) As cResponse
            ' An empty Nullable boxes to Nothing when placed in the object array, and the
            ' serializer then writes the nil element described above.
            Dim results() As Object = Me.Invoke("pmsbkg_CheckIn", New Object() {SessionID, BookRef, AutoAddCheckInProducts})
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the check-in without a userState; the outcome comes only through
        ''' pmsbkg_CheckInCompleted.
        ''' </summary>
        Public Overloads Sub pmsbkg_CheckInAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal AutoAddCheckInProducts As System.Nullable(Of Boolean))
            Me.pmsbkg_CheckInAsync(SessionID, BookRef, AutoAddCheckInProducts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the check-in and returns at once; the nullable flag keeps its nil handling
        ''' because serialization follows the blocking method's attributes.
        ''' </summary>
        Public Overloads Sub pmsbkg_CheckInAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal AutoAddCheckInProducts As System.Nullable(Of Boolean), ByVal userState As Object)
            If (Me.pmsbkg_CheckInOperationCompleted Is Nothing) Then
                Me.pmsbkg_CheckInOperationCompleted = AddressOf Me.Onpmsbkg_CheckInOperationCompleted
            End If
            ' The method name string must match the blocking method's name, because the parameter
            ' layout and attributes are taken from that method.
            Me.InvokeAsync("pmsbkg_CheckIn", New Object() {SessionID, BookRef, AutoAddCheckInProducts}, Me.pmsbkg_CheckInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the check-in; a failed check-in shows up only as Error on the
        ''' raised event.
        ''' </summary>
        Private Sub Onpmsbkg_CheckInOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_CheckInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_CheckInCompleted(Me, New pmsbkg_CheckInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a guest profile and returns its new reference through the ByRef
        ''' CreatedProfileRef. Five Nullable(Of Integer) values and one Nullable(Of Boolean) are
        ''' marked IsNullable and go out as nil when empty. DateOfBirth, UseCompanyAddress and
        ''' IsCompanyContact are plain value types, so they are always sent, and an unset Date sends
        ''' the type's default value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_CreateNewProfileV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_CreateNewProfileV2(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MarketingOptIn As System.Nullable(Of Integer), ByRef CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal VIPLevel As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Smoker As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal BlackListed As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean) As cResponse
            ' The array has 39 values, with CreatedProfileRef at index 20, and its incoming value
            ' is sent like any other string. Adding or moving a parameter means changing the
            ' signature, this array and both Async overloads together, or values land in the wrong
            ' elements.
            Dim results() As Object = Me.Invoke("pmsres_CreateNewProfileV2", New Object() {SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VIPLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact})
            ' CreatedProfileRef is the only ByRef parameter, so its returned value sits at
            ' results(1); it becomes Nothing if the response carried none.
            CreatedProfileRef = CType(results(1),String)
            ' The cResponse is returned after the new reference has been written back, so both are
            ' available to the caller once Invoke succeeds.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the profile creation without a userState. CreatedProfileRef is ByVal here, so the
        ''' new reference must be read from results(1) of the completed event.
        ''' </summary>
        Public Overloads Sub pmsres_CreateNewProfileV2Async(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, ByVal MarketingOptIn As System.Nullable(Of Integer), ByVal CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, ByVal VIPLevel As System.Nullable(Of Integer), ByVal Smoker As System.Nullable(Of Integer), ByVal BlackListed As System.Nullable(Of Integer), ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean)
            Me.pmsres_CreateNewProfileV2Async(SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VIPLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues all 39 values, with userState used only to identify this call in the completion.
        ''' </summary>
        Public Overloads Sub pmsres_CreateNewProfileV2Async(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, ByVal MarketingOptIn As System.Nullable(Of Integer), ByVal CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, ByVal VIPLevel As System.Nullable(Of Integer), ByVal Smoker As System.Nullable(Of Integer), ByVal BlackListed As System.Nullable(Of Integer), ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean, ByVal userState As Object)
            If (Me.pmsres_CreateNewProfileV2OperationCompleted Is Nothing) Then
                Me.pmsres_CreateNewProfileV2OperationCompleted = AddressOf Me.Onpmsres_CreateNewProfileV2OperationCompleted
            End If
            ' Keep this array identical in order to the blocking call; a mismatch here would not
            ' fail at compile time but would send values under the wrong element names.
            Me.InvokeAsync("pmsres_CreateNewProfileV2", New Object() {SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VIPLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact}, Me.pmsres_CreateNewProfileV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the V2 profile creation; Results holds the cResponse and then the
        ''' created reference.
        ''' </summary>
        Private Sub Onpmsres_CreateNewProfileV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_CreateNewProfileV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_CreateNewProfileV2Completed(Me, New pmsres_CreateNewProfileV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same 39 parameters in the same order as pmsres_CreateNewProfileV2 but uses a
        ''' different SOAPAction and method name. Its VIP parameter is spelled VipLevel, and because
        ''' literal wrapped parameters become elements named after the parameter, this request
        ''' carries a VipLevel element where the V2 call sends VIPLevel.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_CreateNewProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_CreateNewProfile(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MarketingOptIn As System.Nullable(Of Integer), ByRef CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal VipLevel As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Smoker As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal BlackListed As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean) As cResponse
            ' Same 39-value layout as the V2 call, with CreatedProfileRef again at index 20.
            Dim results() As Object = Me.Invoke("pmsprf_CreateNewProfile", New Object() {SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VipLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact})
            ' The new profile reference is the only ByRef output, taken from results(1).
            CreatedProfileRef = CType(results(1),String)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the profile creation without a userState; the created reference has to come from
        ''' the completed event.
        ''' </summary>
        Public Overloads Sub pmsprf_CreateNewProfileAsync(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, ByVal MarketingOptIn As System.Nullable(Of Integer), ByVal CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, ByVal VipLevel As System.Nullable(Of Integer), ByVal Smoker As System.Nullable(Of Integer), ByVal BlackListed As System.Nullable(Of Integer), ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean)
            Me.pmsprf_CreateNewProfileAsync(SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VipLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the profile creation and returns at once; the callback field is created only on
        ''' the first call.
        ''' </summary>
        Public Overloads Sub pmsprf_CreateNewProfileAsync(ByVal SessionID As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal DateOfBirth As Date, ByVal Email As String, ByVal Gender As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal Postcode As String, ByVal County As String, ByVal Country As String, ByVal TelNumber As String, ByVal MobileNumber As String, ByVal FaxNumber As String, ByVal Nationality As String, ByVal Language As String, ByVal Password As String, ByVal MarketingOptIn As System.Nullable(Of Integer), ByVal CreatedProfileRef As String, ByVal CompanyRef As String, ByVal LoyaltyId As String, ByVal StudentID As String, ByVal PassportNumber As String, ByVal ProfileType As System.Nullable(Of Integer), ByVal Greeting As String, ByVal PreferredRoomType As String, ByVal VipLevel As System.Nullable(Of Integer), ByVal Smoker As System.Nullable(Of Integer), ByVal BlackListed As System.Nullable(Of Integer), ByVal ExcludeFromThirdPartyMailings As System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal UseCompanyAddress As Boolean, ByVal IsCompanyContact As Boolean, ByVal userState As Object)
            If (Me.pmsprf_CreateNewProfileOperationCompleted Is Nothing) Then
                Me.pmsprf_CreateNewProfileOperationCompleted = AddressOf Me.Onpmsprf_CreateNewProfileOperationCompleted
            End If
            ' The name passed here selects the blocking pmsprf_CreateNewProfile for layout, so its
            ' VipLevel element spelling applies to the async request too.
            Me.InvokeAsync("pmsprf_CreateNewProfile", New Object() {SessionID, Salutation, Forename, Surname, DateOfBirth, Email, Gender, StreetAddress, AreaAddress, Town, Postcode, County, Country, TelNumber, MobileNumber, FaxNumber, Nationality, Language, Password, MarketingOptIn, CreatedProfileRef, CompanyRef, LoyaltyId, StudentID, PassportNumber, ProfileType, Greeting, PreferredRoomType, VipLevel, Smoker, BlackListed, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, UseCompanyAddress, IsCompanyContact}, Me.pmsprf_CreateNewProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for profile creation; forwards the two-element Results array and the
        ''' error state unchanged.
        ''' </summary>
        Private Sub Onpmsprf_CreateNewProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_CreateNewProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_CreateNewProfileCompleted(Me, New pmsprf_CreateNewProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Queries availability and rates for a stay window and party size, returning the detail
        ''' through the ByRef AvailAndRate. MinCharge, MaxCharge, DateVariance, Adults, Children and
        ''' Infants are value types, so a zero is sent as 0 rather than left out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsavl_AvailAndRate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsavl_AvailAndRate(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByRef AvailAndRate As cpmsavl_AvailAndRate) As cResponse
            ' The array holds 14 values with AvailAndRate last at index 13. ArrivalDateTime and
            ' DepartureDateTime are serialized as xs:dateTime, time of day included.
            Dim results() As Object = Me.Invoke("pmsavl_AvailAndRate", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate})
            ' results(1) is the returned availability object, which replaces whatever the caller
            ' passed in.
            AvailAndRate = CType(results(1),cpmsavl_AvailAndRate)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts the availability query without a userState; AvailAndRate is ByVal, so the answer
        ''' is only in the completed event's results.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateAsync(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRate As cpmsavl_AvailAndRate)
            Me.pmsavl_AvailAndRateAsync(SessionID, ArrivalDateTime, DepartureDateTime, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the availability query and returns at once; the caller's AvailAndRate is sent but
        ''' never updated.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateAsync(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRate As cpmsavl_AvailAndRate, ByVal userState As Object)
            If (Me.pmsavl_AvailAndRateOperationCompleted Is Nothing) Then
                Me.pmsavl_AvailAndRateOperationCompleted = AddressOf Me.Onpmsavl_AvailAndRateOperationCompleted
            End If
            ' Uses the same 14-value order as the blocking call; the completion runs on the
            ' context captured here.
            Me.InvokeAsync("pmsavl_AvailAndRate", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate}, Me.pmsavl_AvailAndRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the availability query; subscribers read the cResponse at index 0
        ''' and the returned availability at index 1 of Results.
        ''' </summary>
        Private Sub Onpmsavl_AvailAndRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsavl_AvailAndRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled query is still raised, with Cancelled set, so handlers should check
                ' that flag before reading Results.
                RaiseEvent pmsavl_AvailAndRateCompleted(Me, New pmsavl_AvailAndRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
