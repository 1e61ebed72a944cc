' Wraps the remote SOAP operations of a single service as methods on the client proxy class, and
' offers each one as a blocking call and as an event-based asynchronous call. A blocking method
' packs its arguments into an Object array in declared order and passes it to the base class
' Invoke. It then reads the response array: slot 0 is the method's return value, and the later
' slots refill the ByRef parameters in order. An Async method stores a completion delegate in a
' per-operation field the first time it runs, then calls InvokeAsync; the matching private handler
' wraps the InvokeCompletedEventArgs in a typed args object and raises that operation's Completed
' event. The four alternate address and billing address calls also send the
' AuthenticationContextValue member as a SOAP header, while the remaining calls pass a session
' string in the message body.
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
        ''' Completion handler for the profile sync call. InvokeAsync hands it an
        ''' InvokeCompletedEventArgs boxed as Object, which is why the cast is needed. Results,
        ''' Error, Cancelled and UserState are forwarded unchanged, so a failed or cancelled call
        ''' still raises the event, with Error or Cancelled set, instead of throwing here.
        ''' </summary>
        Private Sub Onsync_GetProfilesOperationCompleted(ByVal arg As Object)
            ' Comparing the event's backing field with Nothing skips building the args object when
            ' no handler is attached; the completed call is then dropped silently.
            If (Not (Me.sync_GetProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results uses the same slot layout that a blocking Invoke returns for this
                ' operation: the cResponse first, then the ByRef values.
                RaiseEvent sync_GetProfilesCompleted(Me, New sync_GetProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action string and both namespaces must match the service contract exactly. With
        ''' Literal use and Wrapped style, the parameters are serialized as child elements of one
        ''' element named after the operation, so renaming a parameter here changes the XML element
        ''' name that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetComProfiles", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetComProfiles(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByRef SyncComProfileList() As cpmsprf_CompanyProfileSummary) As cResponse
            ' The ByRef array is also sent in the request, so its current contents go over the
            ' wire. The Object() order must follow the parameter order because the serializer maps
            ' arguments by position.
            Dim results() As Object = Me.Invoke("sync_GetComProfiles", New Object() {SessionID, AfterTimestamp, AfterKey, SyncComProfileList})
            ' Writes the response list through ByRef, replacing the caller's array reference
            ' rather than merging into it.
            SyncComProfileList = CType(results(1), cpmsprf_CompanyProfileSummary())
            ' A SOAP fault makes Invoke throw before either assignment runs, so on failure the
            ' caller's ByRef array keeps its previous value.
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Passes Nothing as the user state. The base class tracks pending async calls by state
        ''' object, so starting a second call with the same state, Nothing included, before the
        ''' first finishes makes it throw InvalidOperationException.
        ''' </summary>
        Public Overloads Sub sync_GetComProfilesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal SyncComProfileList() As cpmsprf_CompanyProfileSummary)
            Me.sync_GetComProfilesAsync(SessionID, AfterTimestamp, AfterKey, SyncComProfileList, Nothing)
        End Sub

        ''' <summary>
        ''' Pass a distinct userState for each call that may overlap; the same object comes back in
        ''' the Completed event args, so the caller can match a result to its request.
        ''' </summary>
        Public Overloads Sub sync_GetComProfilesAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterKey As String, ByVal SyncComProfileList() As cpmsprf_CompanyProfileSummary, ByVal userState As Object)
            ' The delegate is created on first use and cached in the field, so later calls reuse
            ' the same handler instance.
            If (Me.sync_GetComProfilesOperationCompleted Is Nothing) Then
                Me.sync_GetComProfilesOperationCompleted = AddressOf Me.Onsync_GetComProfilesOperationCompleted
            End If
            ' Returns at once. SyncComProfileList is ByVal in this overload, so the refreshed list
            ' is never written back to the caller's variable and is available only through the
            ' Completed event.
            Me.InvokeAsync("sync_GetComProfiles", New Object() {SessionID, AfterTimestamp, AfterKey, SyncComProfileList}, Me.sync_GetComProfilesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetComProfilesCompleted with the raw result array, whose slot 1 holds the
        ''' company profile summary array.
        ''' </summary>
        Private Sub Onsync_GetComProfilesOperationCompleted(ByVal arg As Object)
            ' With no subscriber the result, including any error, is discarded without notice.
            If (Not (Me.sync_GetComProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetComProfilesCompleted(Me, New sync_GetComProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes six inputs, but only SyncFinTransList is ByRef, so the response array has exactly
        ''' two slots. IncludeAdditionalDepositEntryTypes is declared after the list, so it is
        ''' serialized after the list element in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetFinTrans", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetFinTrans(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal PeriodId As Integer, ByVal AfterRowId As Integer, ByRef SyncFinTransList() As cpmsfin_FinTransSummary, ByVal IncludeAdditionalDepositEntryTypes As Boolean) As cResponse
            ' The Integer arguments PeriodId and AfterRowId are boxed into the Object array; the
            ' order here must stay aligned with the declared parameters or values land in the
            ' wrong request elements.
            Dim results() As Object = Me.Invoke("sync_GetFinTrans", New Object() {SessionID, AfterTimestamp, PeriodId, AfterRowId, SyncFinTransList, IncludeAdditionalDepositEntryTypes})
            ' Slot 1 is the financial transaction array; the Boolean and Integer inputs are never
            ' echoed back, so no slot exists for them.
            SyncFinTransList = CType(results(1), cpmsfin_FinTransSummary())
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state, so overlapping calls through this overload conflict
        ''' in the base class's pending-call tracking.
        ''' </summary>
        Public Overloads Sub sync_GetFinTransAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal PeriodId As Integer, ByVal AfterRowId As Integer, ByVal SyncFinTransList() As cpmsfin_FinTransSummary, ByVal IncludeAdditionalDepositEntryTypes As Boolean)
            Me.sync_GetFinTransAsync(SessionID, AfterTimestamp, PeriodId, AfterRowId, SyncFinTransList, IncludeAdditionalDepositEntryTypes, Nothing)
        End Sub

        ''' <summary>
        ''' Same argument order as the blocking form, so both forms produce the same request body
        ''' for the same values.
        ''' </summary>
        Public Overloads Sub sync_GetFinTransAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal PeriodId As Integer, ByVal AfterRowId As Integer, ByVal SyncFinTransList() As cpmsfin_FinTransSummary, ByVal IncludeAdditionalDepositEntryTypes As Boolean, ByVal userState As Object)
            If (Me.sync_GetFinTransOperationCompleted Is Nothing) Then
                Me.sync_GetFinTransOperationCompleted = AddressOf Me.Onsync_GetFinTransOperationCompleted
            End If
            ' The list goes out as request data only; the returned transactions arrive solely in
            ' sync_GetFinTransCompleted's args.
            Me.InvokeAsync("sync_GetFinTrans", New Object() {SessionID, AfterTimestamp, PeriodId, AfterRowId, SyncFinTransList, IncludeAdditionalDepositEntryTypes}, Me.sync_GetFinTransOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetFinTransCompleted, whose Results slot 1 holds the cpmsfin_FinTransSummary
        ''' array.
        ''' </summary>
        Private Sub Onsync_GetFinTransOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetFinTransCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetFinTransCompleted(Me, New sync_GetFinTransCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' AfterKeyId follows the ByRef list in the parameter list, so it is serialized after the
        ''' list element. The response still has two slots because SyncLedgTransList is the only
        ''' ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetLedgTrans", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetLedgTrans(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByRef SyncLedgTransList() As cpmsfin_LedgerTransSummary, ByVal AfterKeyId As String) As cResponse
            ' Five arguments go into the array; a mix of Date, Integer and String inputs around
            ' the ByRef array, in declared order.
            Dim results() As Object = Me.Invoke("sync_GetLedgTrans", New Object() {SessionID, AfterTimestamp, AfterRowId, SyncLedgTransList, AfterKeyId})
            ' Slot 1 replaces the caller's ledger transaction array with the deserialized
            ' response.
            SyncLedgTransList = CType(results(1), cpmsfin_LedgerTransSummary())
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub sync_GetLedgTransAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal SyncLedgTransList() As cpmsfin_LedgerTransSummary, ByVal AfterKeyId As String)
            Me.sync_GetLedgTransAsync(SessionID, AfterTimestamp, AfterRowId, SyncLedgTransList, AfterKeyId, Nothing)
        End Sub

        Public Overloads Sub sync_GetLedgTransAsync(ByVal SessionID As String, ByVal AfterTimestamp As Date, ByVal AfterRowId As Integer, ByVal SyncLedgTransList() As cpmsfin_LedgerTransSummary, ByVal AfterKeyId As String, ByVal userState As Object)
            ' Caches the ledger completion delegate on first use.
            If (Me.sync_GetLedgTransOperationCompleted Is Nothing) Then
                Me.sync_GetLedgTransOperationCompleted = AddressOf Me.Onsync_GetLedgTransOperationCompleted
            End If
            ' AfterKeyId is last here as well, so the request matches the blocking form for equal
            ' inputs.
            Me.InvokeAsync("sync_GetLedgTrans", New Object() {SessionID, AfterTimestamp, AfterRowId, SyncLedgTransList, AfterKeyId}, Me.sync_GetLedgTransOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetLedgTransCompleted when a handler is attached; otherwise the outcome is
        ''' dropped.
        ''' </summary>
        Private Sub Onsync_GetLedgTransOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetLedgTransCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetLedgTransCompleted(Me, New sync_GetLedgTransCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SyncProductCodeList is a single ProductItems object rather than an array, but the slot
        ''' pattern is the same: cResponse in slot 0 and the list object in slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetProductCodes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetProductCodes(ByVal SessionID As String, ByRef SyncProductCodeList As ProductItems) As cResponse
            ' Only the session string and the current ProductItems reference are sent; the
            ' reference may be Nothing and is still passed positionally.
            Dim results() As Object = Me.Invoke("sync_GetProductCodes", New Object() {SessionID, SyncProductCodeList})
            ' Replaces the caller's ProductItems reference with a new deserialized instance, so
            ' references held elsewhere to the old object do not see the response.
            SyncProductCodeList = CType(results(1), ProductItems)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub sync_GetProductCodesAsync(ByVal SessionID As String, ByVal SyncProductCodeList As ProductItems)
            Me.sync_GetProductCodesAsync(SessionID, SyncProductCodeList, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily binds the product code completion handler, then starts the call.
        ''' </summary>
        Public Overloads Sub sync_GetProductCodesAsync(ByVal SessionID As String, ByVal SyncProductCodeList As ProductItems, ByVal userState As Object)
            If (Me.sync_GetProductCodesOperationCompleted Is Nothing) Then
                Me.sync_GetProductCodesOperationCompleted = AddressOf Me.Onsync_GetProductCodesOperationCompleted
            End If
            ' The ProductItems argument is ByVal here, so the caller reads the returned codes from
            ' the Completed event.
            Me.InvokeAsync("sync_GetProductCodes", New Object() {SessionID, SyncProductCodeList}, Me.sync_GetProductCodesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetProductCodesCompleted with Results slot 1 carrying the ProductItems
        ''' object.
        ''' </summary>
        Private Sub Onsync_GetProductCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetProductCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetProductCodesCompleted(Me, New sync_GetProductCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same two-slot shape as the product code call, with a MediaCodeItems object as the single
        ''' ByRef value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetMediaCodes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetMediaCodes(ByVal SessionID As String, ByRef SyncMediaCodeList As MediaCodeItems) As cResponse
            Dim results() As Object = Me.Invoke("sync_GetMediaCodes", New Object() {SessionID, SyncMediaCodeList})
            ' Slot 1 replaces the caller's MediaCodeItems reference.
            SyncMediaCodeList = CType(results(1), MediaCodeItems)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub sync_GetMediaCodesAsync(ByVal SessionID As String, ByVal SyncMediaCodeList As MediaCodeItems)
            Me.sync_GetMediaCodesAsync(SessionID, SyncMediaCodeList, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the media code call after caching its completion delegate.
        ''' </summary>
        Public Overloads Sub sync_GetMediaCodesAsync(ByVal SessionID As String, ByVal SyncMediaCodeList As MediaCodeItems, ByVal userState As Object)
            If (Me.sync_GetMediaCodesOperationCompleted Is Nothing) Then
                Me.sync_GetMediaCodesOperationCompleted = AddressOf Me.Onsync_GetMediaCodesOperationCompleted
            End If
            ' Result media codes reach the caller only through sync_GetMediaCodesCompleted.
            Me.InvokeAsync("sync_GetMediaCodes", New Object() {SessionID, SyncMediaCodeList}, Me.sync_GetMediaCodesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetMediaCodesCompleted when subscribed.
        ''' </summary>
        Private Sub Onsync_GetMediaCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetMediaCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetMediaCodesCompleted(Me, New sync_GetMediaCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The only call here with three ByRef outputs, so the response array has four slots:
        ''' cResponse at 0, RoomTypeItems at 1, RoomGroupItems at 2 and Attributes at 3, following
        ''' the declared parameter order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetRoomStructure", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function sync_GetRoomStructure(ByVal SessionID As String, ByRef SyncRoomTypes As RoomTypeItems, ByRef SyncRoomStructure As RoomGroupItems, ByRef SyncRoomAttributes As Attributes) As cResponse
            ' All three ByRef objects are sent in the request as well, in the same order they are
            ' read back.
            Dim results() As Object = Me.Invoke("sync_GetRoomStructure", New Object() {SessionID, SyncRoomTypes, SyncRoomStructure, SyncRoomAttributes})
            ' Each output is cast from its own slot; changing the parameter order would shift
            ' these indexes and break the casts.
            SyncRoomTypes = CType(results(1), RoomTypeItems)
            SyncRoomStructure = CType(results(2), RoomGroupItems)
            SyncRoomAttributes = CType(results(3), Attributes)
            ' On a fault Invoke throws before any slot is read, so none of the three ByRef
            ' arguments is touched.
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub sync_GetRoomStructureAsync(ByVal SessionID As String, ByVal SyncRoomTypes As RoomTypeItems, ByVal SyncRoomStructure As RoomGroupItems, ByVal SyncRoomAttributes As Attributes)
            Me.sync_GetRoomStructureAsync(SessionID, SyncRoomTypes, SyncRoomStructure, SyncRoomAttributes, Nothing)
        End Sub

        ''' <summary>
        ''' All three collections are ByVal in the async form, so they travel only outward.
        ''' </summary>
        Public Overloads Sub sync_GetRoomStructureAsync(ByVal SessionID As String, ByVal SyncRoomTypes As RoomTypeItems, ByVal SyncRoomStructure As RoomGroupItems, ByVal SyncRoomAttributes As Attributes, ByVal userState As Object)
            If (Me.sync_GetRoomStructureOperationCompleted Is Nothing) Then
                Me.sync_GetRoomStructureOperationCompleted = AddressOf Me.Onsync_GetRoomStructureOperationCompleted
            End If
            ' Room types, groups and attributes come back together in one Results array on the
            ' Completed event, at slots 1 to 3.
            Me.InvokeAsync("sync_GetRoomStructure", New Object() {SessionID, SyncRoomTypes, SyncRoomStructure, SyncRoomAttributes}, Me.sync_GetRoomStructureOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises sync_GetRoomStructureCompleted with the four-slot result array.
        ''' </summary>
        Private Sub Onsync_GetRoomStructureOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetRoomStructureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetRoomStructureCompleted(Me, New sync_GetRoomStructureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SoapHeaderAttribute makes the base class serialize the class member named
        ''' AuthenticationContextValue into the SOAP header of this request. That member must be set
        ''' before calling, and the same header member is shared by every method that carries this
        ''' attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_CreateProfileAlternateAddress", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsprf_CreateProfileAlternateAddress(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal createProfileAlternateBillingAddress As CreateProfileAlternateAddress) As CreateProfileAlternateAddressWebResponse
            ' Nothing is ByRef, so the response array has one slot, and the outcome is carried
            ' entirely by the returned response object.
            Dim results() As Object = Me.Invoke("pmsprf_CreateProfileAlternateAddress", New Object() {profileRequestor, createProfileAlternateBillingAddress})
            Return CType(results(0), CreateProfileAlternateAddressWebResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsprf_CreateProfileAlternateAddressAsync(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal createProfileAlternateBillingAddress As CreateProfileAlternateAddress)
            Me.pmsprf_CreateProfileAlternateAddressAsync(profileRequestor, createProfileAlternateBillingAddress, Nothing)
        End Sub

        ''' <summary>
        ''' The header value is read when the call is started, so changing
        ''' AuthenticationContextValue afterwards does not affect a call already in flight.
        ''' </summary>
        Public Overloads Sub pmsprf_CreateProfileAlternateAddressAsync(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal createProfileAlternateBillingAddress As CreateProfileAlternateAddress, ByVal userState As Object)
            If (Me.pmsprf_CreateProfileAlternateAddressOperationCompleted Is Nothing) Then
                Me.pmsprf_CreateProfileAlternateAddressOperationCompleted = AddressOf Me.Onpmsprf_CreateProfileAlternateAddressOperationCompleted
            End If
            ' Both request objects are sent in declared order: the authenticator first, then the
            ' address to create.
            Me.InvokeAsync("pmsprf_CreateProfileAlternateAddress", New Object() {profileRequestor, createProfileAlternateBillingAddress}, Me.pmsprf_CreateProfileAlternateAddressOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsprf_CreateProfileAlternateAddressCompleted with the single-slot result.
        ''' </summary>
        Private Sub Onpmsprf_CreateProfileAlternateAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_CreateProfileAlternateAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_CreateProfileAlternateAddressCompleted(Me, New pmsprf_CreateProfileAlternateAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends the same AuthenticationContextValue header, and the profile is identified only by
        ''' the ProfileRequestAuthenticator in the body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileBillingAddresses", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsprf_GetProfileBillingAddresses(ByVal profileRequestor As ProfileRequestAuthenticator) As ProfileBillingAddressesWebResponse
            ' A single input and a single result slot holding the billing address response.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileBillingAddresses", New Object() {profileRequestor})
            Return CType(results(0), ProfileBillingAddressesWebResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileBillingAddressesAsync(ByVal profileRequestor As ProfileRequestAuthenticator)
            Me.pmsprf_GetProfileBillingAddressesAsync(profileRequestor, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the profile billing address completion delegate before starting the call.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileBillingAddressesAsync(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal userState As Object)
            If (Me.pmsprf_GetProfileBillingAddressesOperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileBillingAddressesOperationCompleted = AddressOf Me.Onpmsprf_GetProfileBillingAddressesOperationCompleted
            End If
            Me.InvokeAsync("pmsprf_GetProfileBillingAddresses", New Object() {profileRequestor}, Me.pmsprf_GetProfileBillingAddressesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsprf_GetProfileBillingAddressesCompleted if a handler is attached.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileBillingAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_GetProfileBillingAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileBillingAddressesCompleted(Me, New pmsprf_GetProfileBillingAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reservation counterpart of the profile billing address lookup; it also carries the
        ''' AuthenticationContextValue header and takes a ReservationRequestAuthenticator.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_GetResBillingAddresses", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsres_GetResBillingAddresses(ByVal reservationRequestor As ReservationRequestAuthenticator) As ReservationBillingAddressesWebResponse
            ' One input, and one result slot holding the reservation billing addresses response.
            Dim results() As Object = Me.Invoke("pmsres_GetResBillingAddresses", New Object() {reservationRequestor})
            Return CType(results(0), ReservationBillingAddressesWebResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsres_GetResBillingAddressesAsync(ByVal reservationRequestor As ReservationRequestAuthenticator)
            Me.pmsres_GetResBillingAddressesAsync(reservationRequestor, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily binds the reservation billing address handler.
        ''' </summary>
        Public Overloads Sub pmsres_GetResBillingAddressesAsync(ByVal reservationRequestor As ReservationRequestAuthenticator, ByVal userState As Object)
            If (Me.pmsres_GetResBillingAddressesOperationCompleted Is Nothing) Then
                Me.pmsres_GetResBillingAddressesOperationCompleted = AddressOf Me.Onpmsres_GetResBillingAddressesOperationCompleted
            End If
            Me.InvokeAsync("pmsres_GetResBillingAddresses", New Object() {reservationRequestor}, Me.pmsres_GetResBillingAddressesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsres_GetResBillingAddressesCompleted when subscribed.
        ''' </summary>
        Private Sub Onpmsres_GetResBillingAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_GetResBillingAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_GetResBillingAddressesCompleted(Me, New pmsres_GetResBillingAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Writes a billing address for a reservation; it carries the same header as the other
        ''' address calls, and its outcome is reported only through the returned response object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_SetResBillingAddress", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsres_SetResBillingAddress(ByVal reservationRequestor As ReservationRequestAuthenticator, ByVal setReservationBillingAddress As SetReservationBillingAddress) As SetReservationBillingAddressWebResponse
            ' Authenticator first, then the address payload, matching the declared order required
            ' on the wire.
            Dim results() As Object = Me.Invoke("pmsres_SetResBillingAddress", New Object() {reservationRequestor, setReservationBillingAddress})
            Return CType(results(0), SetReservationBillingAddressWebResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsres_SetResBillingAddressAsync(ByVal reservationRequestor As ReservationRequestAuthenticator, ByVal setReservationBillingAddress As SetReservationBillingAddress)
            Me.pmsres_SetResBillingAddressAsync(reservationRequestor, setReservationBillingAddress, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the set-address completion delegate on first use.
        ''' </summary>
        Public Overloads Sub pmsres_SetResBillingAddressAsync(ByVal reservationRequestor As ReservationRequestAuthenticator, ByVal setReservationBillingAddress As SetReservationBillingAddress, ByVal userState As Object)
            If (Me.pmsres_SetResBillingAddressOperationCompleted Is Nothing) Then
                Me.pmsres_SetResBillingAddressOperationCompleted = AddressOf Me.Onpmsres_SetResBillingAddressOperationCompleted
            End If
            Me.InvokeAsync("pmsres_SetResBillingAddress", New Object() {reservationRequestor, setReservationBillingAddress}, Me.pmsres_SetResBillingAddressOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsres_SetResBillingAddressCompleted with the single-slot result.
        ''' </summary>
        Private Sub Onpmsres_SetResBillingAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_SetResBillingAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_SetResBillingAddressCompleted(Me, New pmsres_SetResBillingAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Carries no SOAP header attribute, so authentication rests on the SessionId in the body.
        ''' Profile is ByRef, so the response fills slot 1 beside the cResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileSummary", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsprf_GetProfileSummary(ByVal SessionId As String, ByVal ProfileRef As String, ByRef Profile As cpmsint_GetProfile) As cResponse
            ' The current Profile reference is sent in the request, in third position.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileSummary", New Object() {SessionId, ProfileRef, Profile})
            ' Replaces the caller's Profile reference with the deserialized cpmsint_GetProfile.
            Profile = CType(results(1), cpmsint_GetProfile)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal Profile As cpmsint_GetProfile)
            Me.pmsprf_GetProfileSummaryAsync(SessionId, ProfileRef, Profile, Nothing)
        End Sub

        ''' <summary>
        ''' Profile is ByVal here, so the filled profile arrives only in the Completed event's
        ''' Results slot 1.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal Profile As cpmsint_GetProfile, ByVal userState As Object)
            If (Me.pmsprf_GetProfileSummaryOperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileSummaryOperationCompleted = AddressOf Me.Onpmsprf_GetProfileSummaryOperationCompleted
            End If
            Me.InvokeAsync("pmsprf_GetProfileSummary", New Object() {SessionId, ProfileRef, Profile}, Me.pmsprf_GetProfileSummaryOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsprf_GetProfileSummaryCompleted when subscribed.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_GetProfileSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileSummaryCompleted(Me, New pmsprf_GetProfileSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes both a SessionId and a ProfileRequestAuthenticator in the body but has no
        ''' SoapHeaderAttribute, so AuthenticationContextValue is not sent. It returns a ProfileFull
        ''' instead of a cpmsint_GetProfile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileSummaryV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function pmsprf_GetProfileSummaryV2(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByRef Profile As ProfileFull) As cResponse
            ' Three arguments in declared order, with the ByRef ProfileFull last.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileSummaryV2", New Object() {SessionId, ProfileRequestor, Profile})
            ' Slot 1 replaces the caller's ProfileFull reference; slot 0 is still the cResponse.
            Profile = CType(results(1), ProfileFull)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Profile As ProfileFull)
            Me.pmsprf_GetProfileSummaryV2Async(SessionId, ProfileRequestor, Profile, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the V2 completion delegate separately from the first summary call, so the two
        ''' operations raise their own events.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Profile As ProfileFull, ByVal userState As Object)
            If (Me.pmsprf_GetProfileSummaryV2OperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileSummaryV2OperationCompleted = AddressOf Me.Onpmsprf_GetProfileSummaryV2OperationCompleted
            End If
            Me.InvokeAsync("pmsprf_GetProfileSummaryV2", New Object() {SessionId, ProfileRequestor, Profile}, Me.pmsprf_GetProfileSummaryV2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises pmsprf_GetProfileSummaryV2Completed with the two-slot result array.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileSummaryV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_GetProfileSummaryV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileSummaryV2Completed(Me, New pmsprf_GetProfileSummaryV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
