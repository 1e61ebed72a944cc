' Exposes a set of remote SOAP operations as methods on a web service client: payment and sales Z
' postings, a device heartbeat, a room folio lookup, alarm call and housekeeping updates, a
' combined Z read posting, and report fetch, listing and upload. Each operation appears three
' ways: a blocking function that calls Invoke and unpacks the returned object array, an async
' overload that only adds a Nothing userState, and an async overload that starts InvokeAsync with
' a lazily created callback. That callback is where a finished async call becomes a typed
' completed event carrying the raw results, error, cancel flag and userState. Delegate fields and
' event backing fields are per operation and shared by every call made on the same client
' instance, and SessionID leads each parameter list.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsped_PaymentZPosting", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsped_PaymentZPosting(ByVal SessionID As String, ByVal strPayCode As String, ByVal dAmount As Decimal, ByRef bSuccess As Boolean) As cResponse
            ' Invoke finds the operation by this string among the client's methods that carry
            ' SoapDocumentMethodAttribute, so the string must match the function name exactly. The
            ' array must follow the declared parameter order, because wrapped literal
            ' serialization writes each value under its parameter's name. bSuccess is sent in the
            ' request as well as read back, since ByRef parameters travel both ways.
            Dim results() As Object = Me.Invoke("pmsped_PaymentZPosting", New Object() {SessionID, strPayCode, dAmount, bSuccess})
            ' The results array holds the return value at index 0 and then each ByRef parameter in
            ' declaration order, so bSuccess sits at index 1. For example, a reply that unpacks to
            ' {response, True} sets bSuccess to True. If that slot were Nothing, CType to Boolean
            ' would yield False rather than throw.
            bSuccess = CType(results(1),Boolean)
            ' The cResponse is handed back as received. Nothing here inspects it, so callers must
            ' read it themselves to learn how the server answered.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsped_PaymentZPostingAsync(ByVal SessionID As String, ByVal strPayCode As String, ByVal dAmount As Decimal, ByVal bSuccess As Boolean)
            ' Passing Nothing as userState means this call cannot be told apart from others
            ' started the same way, either in the completed event or when cancelling. When several
            ' calls may be outstanding at once, use the next overload with a distinct state
            ' object.
            Me.pmsped_PaymentZPostingAsync(SessionID, strPayCode, dAmount, bSuccess, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsped_PaymentZPostingAsync(ByVal SessionID As String, ByVal strPayCode As String, ByVal dAmount As Decimal, ByVal bSuccess As Boolean, ByVal userState As Object)
            ' The callback delegate is created once, on first use, and kept in a field so that
            ' later async calls on this client reuse it. It must be assigned before InvokeAsync
            ' below, because it is the route by which the finished call re-enters this class.
            If (Me.pmsped_PaymentZPostingOperationCompleted Is Nothing) Then
                Me.pmsped_PaymentZPostingOperationCompleted = AddressOf Me.Onpmsped_PaymentZPostingOperationCompleted
            End If
            ' bSuccess is only an input on this path. The overload takes it ByVal, so the server's
            ' returned value never reaches the caller's variable and can only be read from the
            ' completed event's results. InvokeAsync returns at once, and the library posts the
            ' callback to the synchronization context captured when the call started, such as a UI
            ' thread.
            Me.InvokeAsync("pmsped_PaymentZPosting", New Object() {SessionID, strPayCode, dAmount, bSuccess}, Me.pmsped_PaymentZPostingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's InvokeCompletedEventArgs typed as Object, which matches the
        ''' SendOrPostCallback signature, and converts it into this operation's own event arguments.
        ''' </summary>
        Private Sub Onpmsped_PaymentZPostingOperationCompleted(ByVal arg As Object)
            ' The event's compiler-generated backing field is Nothing while no handler is
            ' subscribed. Testing it first skips the cast and the allocation of event arguments
            ' when nobody is listening.
            If (Not (Me.pmsped_PaymentZPostingCompletedEvent) Is Nothing) Then
                ' The cast is required because the delegate signature carries only Object. When
                ' the call succeeds, Results has the same shape as the synchronous Invoke array:
                ' the cResponse at index 0 and bSuccess at index 1.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged. Handlers must check them before
                ' reading results, because a failed or cancelled call may carry none.
                RaiseEvent pmsped_PaymentZPostingCompleted(Me, New pmsped_PaymentZPostingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsdev_HeartBeat", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsdev_HeartBeat(ByVal SessionID As String, ByVal strDeviceParam As String, ByVal strClientLanIPAddress As String, ByVal strClientLanName As String, ByRef objHeartBeat As cpmsdev_HeartBeat) As cResponse
            ' The caller's objHeartBeat is serialized into the request as well as filled from the
            ' reply. The client LAN address and name are sent as plain strings, exactly as given.
            Dim results() As Object = Me.Invoke("pmsdev_HeartBeat", New Object() {SessionID, strDeviceParam, strClientLanIPAddress, strClientLanName, objHeartBeat})
            ' results(1) replaces the caller's reference outright, so the object passed in is
            ' discarded. CType of Nothing to a class type gives Nothing, so callers should be
            ' ready for an empty result.
            objHeartBeat = CType(results(1),cpmsdev_HeartBeat)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsdev_HeartBeatAsync(ByVal SessionID As String, ByVal strDeviceParam As String, ByVal strClientLanIPAddress As String, ByVal strClientLanName As String, ByVal objHeartBeat As cpmsdev_HeartBeat)
            ' Delegates with a Nothing userState, so completions of overlapping heartbeats started
            ' this way cannot be matched to the call that started them.
            Me.pmsdev_HeartBeatAsync(SessionID, strDeviceParam, strClientLanIPAddress, strClientLanName, objHeartBeat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsdev_HeartBeatAsync(ByVal SessionID As String, ByVal strDeviceParam As String, ByVal strClientLanIPAddress As String, ByVal strClientLanName As String, ByVal objHeartBeat As cpmsdev_HeartBeat, ByVal userState As Object)
            ' Same lazy delegate creation as the other operations. The field belongs to this
            ' operation only, so different operations never share callbacks.
            If (Me.pmsdev_HeartBeatOperationCompleted Is Nothing) Then
                Me.pmsdev_HeartBeatOperationCompleted = AddressOf Me.Onpmsdev_HeartBeatOperationCompleted
            End If
            ' objHeartBeat travels only toward the server here. The copy the server returns must
            ' be read from the completed event's results, not from the object that was passed in.
            Me.InvokeAsync("pmsdev_HeartBeat", New Object() {SessionID, strDeviceParam, strClientLanIPAddress, strClientLanName, objHeartBeat}, Me.pmsdev_HeartBeatOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsdev_HeartBeatOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no handler is attached to the heartbeat
            ' completed event.
            If (Not (Me.pmsdev_HeartBeatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the whole results array. Index 1 holds the returned
                ' heartbeat object when the call succeeded.
                RaiseEvent pmsdev_HeartBeatCompleted(Me, New pmsdev_HeartBeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_RoomFolioItemsAndBalance", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_RoomFolioItemsAndBalance(ByVal SessionID As String, ByVal RoomID As String, ByVal FolioID As Integer, ByVal ItemFormat As Integer, ByRef RoomFolioItemsAndBalance As cpmsbkg_RoomFolioItemsAndBalance, ByVal BookRefRoomPick As String) As cResponse
            ' RoomFolioItemsAndBalance is placed fifth, before BookRefRoomPick, because the array
            ' mirrors the declaration order rather than grouping outputs together.
            Dim results() As Object = Me.Invoke("pmsbkg_RoomFolioItemsAndBalance", New Object() {SessionID, RoomID, FolioID, ItemFormat, RoomFolioItemsAndBalance, BookRefRoomPick})
            ' RoomFolioItemsAndBalance is fifth in the signature but is the only ByRef parameter,
            ' so it comes back at index 1. Outputs are numbered among themselves after the return
            ' value, not by their position in the parameter list.
            RoomFolioItemsAndBalance = CType(results(1),cpmsbkg_RoomFolioItemsAndBalance)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_RoomFolioItemsAndBalanceAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal FolioID As Integer, ByVal ItemFormat As Integer, ByVal RoomFolioItemsAndBalance As cpmsbkg_RoomFolioItemsAndBalance, ByVal BookRefRoomPick As String)
            ' Forwards with a Nothing userState. RoomFolioItemsAndBalance is ByVal here, so
            ' whatever the caller passes is only sent, never updated.
            Me.pmsbkg_RoomFolioItemsAndBalanceAsync(SessionID, RoomID, FolioID, ItemFormat, RoomFolioItemsAndBalance, BookRefRoomPick, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_RoomFolioItemsAndBalanceAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal FolioID As Integer, ByVal ItemFormat As Integer, ByVal RoomFolioItemsAndBalance As cpmsbkg_RoomFolioItemsAndBalance, ByVal BookRefRoomPick As String, ByVal userState As Object)
            ' Creates this operation's completion delegate on first use and reuses it for every
            ' later folio request on this client.
            If (Me.pmsbkg_RoomFolioItemsAndBalanceOperationCompleted Is Nothing) Then
                Me.pmsbkg_RoomFolioItemsAndBalanceOperationCompleted = AddressOf Me.Onpmsbkg_RoomFolioItemsAndBalanceOperationCompleted
            End If
            ' The parameter order must stay identical to the synchronous call, because both paths
            ' serialize against the same method metadata.
            Me.InvokeAsync("pmsbkg_RoomFolioItemsAndBalance", New Object() {SessionID, RoomID, FolioID, ItemFormat, RoomFolioItemsAndBalance, BookRefRoomPick}, Me.pmsbkg_RoomFolioItemsAndBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_RoomFolioItemsAndBalanceOperationCompleted(ByVal arg As Object)
            ' Nothing is raised and no arguments are built unless a handler is subscribed to the
            ' folio completed event.
            If (Not (Me.pmsbkg_RoomFolioItemsAndBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call succeeded, the folio object sits at index 1 of the results passed
                ' into the event arguments, and the cResponse at index 0.
                RaiseEvent pmsbkg_RoomFolioItemsAndBalanceCompleted(Me, New pmsbkg_RoomFolioItemsAndBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_UpdateAlarmCall", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_UpdateAlarmCall(ByVal SessionID As String, ByVal RoomID As String, ByVal AlarmCall As Date, ByVal SetAlarmCall As Boolean) As cResponse
            ' No parameter is ByRef, so the reply array holds only the return value. AlarmCall is
            ' sent as a Date together with the separate SetAlarmCall flag, both exactly as passed.
            Dim results() As Object = Me.Invoke("pmsbkg_UpdateAlarmCall", New Object() {SessionID, RoomID, AlarmCall, SetAlarmCall})
            ' Index 0 is the only element this call can return.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_UpdateAlarmCallAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal AlarmCall As Date, ByVal SetAlarmCall As Boolean)
            Me.pmsbkg_UpdateAlarmCallAsync(SessionID, RoomID, AlarmCall, SetAlarmCall, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_UpdateAlarmCallAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal AlarmCall As Date, ByVal SetAlarmCall As Boolean, ByVal userState As Object)
            If (Me.pmsbkg_UpdateAlarmCallOperationCompleted Is Nothing) Then
                Me.pmsbkg_UpdateAlarmCallOperationCompleted = AddressOf Me.Onpmsbkg_UpdateAlarmCallOperationCompleted
            End If
            ' The alarm update starts without waiting. Its outcome, including any transport error,
            ' is known only once the completed event fires.
            Me.InvokeAsync("pmsbkg_UpdateAlarmCall", New Object() {SessionID, RoomID, AlarmCall, SetAlarmCall}, Me.pmsbkg_UpdateAlarmCallOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_UpdateAlarmCallOperationCompleted(ByVal arg As Object)
            ' Guards against building event arguments when the alarm completed event has no
            ' subscribers.
            If (Not (Me.pmsbkg_UpdateAlarmCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_UpdateAlarmCallCompleted(Me, New pmsbkg_UpdateAlarmCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_SetHouseKeepingCode", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_SetHouseKeepingCode(ByVal SessionID As String, ByVal RoomID As String, ByVal HouseKeepingCode As Integer) As cResponse
            ' HouseKeepingCode is an Integer sent as given. Nothing here checks its range, so any
            ' validation happens on the server.
            Dim results() As Object = Me.Invoke("pmsbkg_SetHouseKeepingCode", New Object() {SessionID, RoomID, HouseKeepingCode})
            ' Only the cResponse comes back, because the signature has no ByRef parameter.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_SetHouseKeepingCodeAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal HouseKeepingCode As Integer)
            Me.pmsbkg_SetHouseKeepingCodeAsync(SessionID, RoomID, HouseKeepingCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_SetHouseKeepingCodeAsync(ByVal SessionID As String, ByVal RoomID As String, ByVal HouseKeepingCode As Integer, ByVal userState As Object)
            If (Me.pmsbkg_SetHouseKeepingCodeOperationCompleted Is Nothing) Then
                Me.pmsbkg_SetHouseKeepingCodeOperationCompleted = AddressOf Me.Onpmsbkg_SetHouseKeepingCodeOperationCompleted
            End If
            ' Uses its own callback field, so it never shares a delegate with the v2 variant
            ' below, even though the operations look alike.
            Me.InvokeAsync("pmsbkg_SetHouseKeepingCode", New Object() {SessionID, RoomID, HouseKeepingCode}, Me.pmsbkg_SetHouseKeepingCodeOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_SetHouseKeepingCodeOperationCompleted(ByVal arg As Object)
            ' Skips event construction when no handler listens for this housekeeping update.
            If (Not (Me.pmsbkg_SetHouseKeepingCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_SetHouseKeepingCodeCompleted(Me, New pmsbkg_SetHouseKeepingCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_SetHouseKeepingCodev2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_SetHouseKeepingCodev2(ByVal SessionID As String, ByVal enmSetHouseKeepingCodeMethod As epmsbkg_SetHouseKeepingCodeMethod, ByVal RoomID As String, ByVal HouseKeepingCode As Integer) As cResponse
            ' The enum value is written by the XML serializer as the name of its member, so this
            ' enum's members must match the names the service expects. It comes second in the
            ' array, after SessionID, as declared.
            Dim results() As Object = Me.Invoke("pmsbkg_SetHouseKeepingCodev2", New Object() {SessionID, enmSetHouseKeepingCodeMethod, RoomID, HouseKeepingCode})
            ' As with the first housekeeping call, only the cResponse is returned.
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_SetHouseKeepingCodev2Async(ByVal SessionID As String, ByVal enmSetHouseKeepingCodeMethod As epmsbkg_SetHouseKeepingCodeMethod, ByVal RoomID As String, ByVal HouseKeepingCode As Integer)
            Me.pmsbkg_SetHouseKeepingCodev2Async(SessionID, enmSetHouseKeepingCodeMethod, RoomID, HouseKeepingCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsbkg_SetHouseKeepingCodev2Async(ByVal SessionID As String, ByVal enmSetHouseKeepingCodeMethod As epmsbkg_SetHouseKeepingCodeMethod, ByVal RoomID As String, ByVal HouseKeepingCode As Integer, ByVal userState As Object)
            If (Me.pmsbkg_SetHouseKeepingCodev2OperationCompleted Is Nothing) Then
                Me.pmsbkg_SetHouseKeepingCodev2OperationCompleted = AddressOf Me.Onpmsbkg_SetHouseKeepingCodev2OperationCompleted
            End If
            ' The enum travels inside the object array and is serialized exactly as on the
            ' synchronous path.
            Me.InvokeAsync("pmsbkg_SetHouseKeepingCodev2", New Object() {SessionID, enmSetHouseKeepingCodeMethod, RoomID, HouseKeepingCode}, Me.pmsbkg_SetHouseKeepingCodev2OperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_SetHouseKeepingCodev2OperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when the v2 completed event has a handler.
            If (Not (Me.pmsbkg_SetHouseKeepingCodev2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_SetHouseKeepingCodev2Completed(Me, New pmsbkg_SetHouseKeepingCodev2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsped_SalesZPostingV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsped_SalesZPostingV2(ByVal SessionID As String, ByVal AnalCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String) As cResponse
            ' Amount is a Decimal, which the serializer writes as xs:decimal text, so no binary
            ' floating-point rounding is introduced on the client side. UserTag1 and UserTag2 are
            ' sent exactly as given.
            Dim results() As Object = Me.Invoke("pmsped_SalesZPostingV2", New Object() {SessionID, AnalCode, Amount, Description, UserTag1, UserTag2})
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsped_SalesZPostingV2Async(ByVal SessionID As String, ByVal AnalCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String)
            Me.pmsped_SalesZPostingV2Async(SessionID, AnalCode, Amount, Description, UserTag1, UserTag2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsped_SalesZPostingV2Async(ByVal SessionID As String, ByVal AnalCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String, ByVal userState As Object)
            ' The lazy delegate is specific to this sales posting, so its completions never reach
            ' the payment posting handlers.
            If (Me.pmsped_SalesZPostingV2OperationCompleted Is Nothing) Then
                Me.pmsped_SalesZPostingV2OperationCompleted = AddressOf Me.Onpmsped_SalesZPostingV2OperationCompleted
            End If
            Me.InvokeAsync("pmsped_SalesZPostingV2", New Object() {SessionID, AnalCode, Amount, Description, UserTag1, UserTag2}, Me.pmsped_SalesZPostingV2OperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsped_SalesZPostingV2OperationCompleted(ByVal arg As Object)
            ' No event arguments are allocated unless something subscribes to the sales posting
            ' completed event.
            If (Not (Me.pmsped_SalesZPostingV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsped_SalesZPostingV2Completed(Me, New pmsped_SalesZPostingV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsped_PaymentZPostingV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsped_PaymentZPostingV2(ByVal SessionID As String, ByVal PayTypeCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String) As cResponse
            ' Takes the same six-value shape as the sales V2 call, with PayTypeCode in second
            ' place. Unlike pmsped_PaymentZPosting, it has no ByRef success flag, so any outcome
            ' must be read from the cResponse.
            Dim results() As Object = Me.Invoke("pmsped_PaymentZPostingV2", New Object() {SessionID, PayTypeCode, Amount, Description, UserTag1, UserTag2})
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsped_PaymentZPostingV2Async(ByVal SessionID As String, ByVal PayTypeCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String)
            Me.pmsped_PaymentZPostingV2Async(SessionID, PayTypeCode, Amount, Description, UserTag1, UserTag2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsped_PaymentZPostingV2Async(ByVal SessionID As String, ByVal PayTypeCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String, ByVal userState As Object)
            If (Me.pmsped_PaymentZPostingV2OperationCompleted Is Nothing) Then
                Me.pmsped_PaymentZPostingV2OperationCompleted = AddressOf Me.Onpmsped_PaymentZPostingV2OperationCompleted
            End If
            ' Parameter order matches the synchronous call, because both resolve against the same
            ' attribute metadata.
            Me.InvokeAsync("pmsped_PaymentZPostingV2", New Object() {SessionID, PayTypeCode, Amount, Description, UserTag1, UserTag2}, Me.pmsped_PaymentZPostingV2OperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsped_PaymentZPostingV2OperationCompleted(ByVal arg As Object)
            ' Skips allocation when no handler listens for payment V2 completions.
            If (Not (Me.pmsped_PaymentZPostingV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsped_PaymentZPostingV2Completed(Me, New pmsped_PaymentZPostingV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsped_PostZRead", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsped_PostZRead(ByVal SessionID As String, ByVal PaymentsList As ZReadPayments, ByVal SalesList As ZReadSales) As cResponse
            ' Both lists are serialized into one request, so they reach the server together in a
            ' single SOAP call, and a transport failure affects both.
            Dim results() As Object = Me.Invoke("pmsped_PostZRead", New Object() {SessionID, PaymentsList, SalesList})
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pmsped_PostZReadAsync(ByVal SessionID As String, ByVal PaymentsList As ZReadPayments, ByVal SalesList As ZReadSales)
            Me.pmsped_PostZReadAsync(SessionID, PaymentsList, SalesList, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pmsped_PostZReadAsync(ByVal SessionID As String, ByVal PaymentsList As ZReadPayments, ByVal SalesList As ZReadSales, ByVal userState As Object)
            If (Me.pmsped_PostZReadOperationCompleted Is Nothing) Then
                Me.pmsped_PostZReadOperationCompleted = AddressOf Me.Onpmsped_PostZReadOperationCompleted
            End If
            ' PaymentsList and SalesList are referenced from the argument array until
            ' serialization happens on the async path. Changing them before the call completes may
            ' affect what is sent.
            Me.InvokeAsync("pmsped_PostZRead", New Object() {SessionID, PaymentsList, SalesList}, Me.pmsped_PostZReadOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsped_PostZReadOperationCompleted(ByVal arg As Object)
            ' Raises the Z read completed event only when it has a handler.
            If (Not (Me.pmsped_PostZReadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsped_PostZReadCompleted(Me, New pmsped_PostZReadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cusrpt_GetSpecificReport", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cusrpt_GetSpecificReport(ByVal SessionID As String, ByVal ReportName As String, ByVal Version As Integer, ByVal SiteID As String, ByRef Report As CustomReport, ByVal VersionTimestamp As String) As cResponse
            ' Report is fifth in the signature but is the only ByRef parameter, so it returns at
            ' index 1. Version is an Integer and VersionTimestamp a String, both sent unchanged.
            Dim results() As Object = Me.Invoke("cusrpt_GetSpecificReport", New Object() {SessionID, ReportName, Version, SiteID, Report, VersionTimestamp})
            ' Replaces the caller's Report with the deserialized reply. Any object passed in is
            ' dropped.
            Report = CType(results(1),CustomReport)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cusrpt_GetSpecificReportAsync(ByVal SessionID As String, ByVal ReportName As String, ByVal Version As Integer, ByVal SiteID As String, ByVal Report As CustomReport, ByVal VersionTimestamp As String)
            Me.cusrpt_GetSpecificReportAsync(SessionID, ReportName, Version, SiteID, Report, VersionTimestamp, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cusrpt_GetSpecificReportAsync(ByVal SessionID As String, ByVal ReportName As String, ByVal Version As Integer, ByVal SiteID As String, ByVal Report As CustomReport, ByVal VersionTimestamp As String, ByVal userState As Object)
            If (Me.cusrpt_GetSpecificReportOperationCompleted Is Nothing) Then
                Me.cusrpt_GetSpecificReportOperationCompleted = AddressOf Me.Oncusrpt_GetSpecificReportOperationCompleted
            End If
            ' Report is ByVal on this path, so the fetched report is available only through the
            ' completed event's results.
            Me.InvokeAsync("cusrpt_GetSpecificReport", New Object() {SessionID, ReportName, Version, SiteID, Report, VersionTimestamp}, Me.cusrpt_GetSpecificReportOperationCompleted, userState)
        End Sub
        
        Private Sub Oncusrpt_GetSpecificReportOperationCompleted(ByVal arg As Object)
            ' Event arguments are created only if the report completed event has subscribers.
            If (Not (Me.cusrpt_GetSpecificReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cusrpt_GetSpecificReportCompleted(Me, New cusrpt_GetSpecificReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cusrpt_GetLatestAvailableReports", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cusrpt_GetLatestAvailableReports(ByVal SessionID As String, ByRef Reports As LatestAvailableReports) As cResponse
            ' Reports is the only parameter besides SessionID, and it is ByRef, so the caller's
            ' current object is sent and then replaced by the reply.
            Dim results() As Object = Me.Invoke("cusrpt_GetLatestAvailableReports", New Object() {SessionID, Reports})
            ' CType of a missing reply element gives Nothing for this class type, so callers
            ' should allow for it.
            Reports = CType(results(1),LatestAvailableReports)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cusrpt_GetLatestAvailableReportsAsync(ByVal SessionID As String, ByVal Reports As LatestAvailableReports)
            Me.cusrpt_GetLatestAvailableReportsAsync(SessionID, Reports, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cusrpt_GetLatestAvailableReportsAsync(ByVal SessionID As String, ByVal Reports As LatestAvailableReports, ByVal userState As Object)
            If (Me.cusrpt_GetLatestAvailableReportsOperationCompleted Is Nothing) Then
                Me.cusrpt_GetLatestAvailableReportsOperationCompleted = AddressOf Me.Oncusrpt_GetLatestAvailableReportsOperationCompleted
            End If
            ' The returned report listing is reachable only through the completed event's results,
            ' at index 1 when the call succeeded.
            Me.InvokeAsync("cusrpt_GetLatestAvailableReports", New Object() {SessionID, Reports}, Me.cusrpt_GetLatestAvailableReportsOperationCompleted, userState)
        End Sub
        
        Private Sub Oncusrpt_GetLatestAvailableReportsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cusrpt_GetLatestAvailableReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cusrpt_GetLatestAvailableReportsCompleted(Me, New cusrpt_GetLatestAvailableReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cusrpt_UploadReport", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cusrpt_UploadReport(ByVal SessionID As String, ByVal reportName As String, ByVal comments As String, ByVal reportXML As String, ByRef newVersion As Integer, ByVal siteID As String) As cResponse
            ' reportXML is an ordinary String, so the serializer escapes its markup as element
            ' text rather than embedding it as XML nodes. newVersion is sent with whatever value
            ' the caller holds.
            Dim results() As Object = Me.Invoke("cusrpt_UploadReport", New Object() {SessionID, reportName, comments, reportXML, newVersion, siteID})
            ' Overwrites newVersion from results(1). For example, a reply of {response, 4} sets it
            ' to 4. A Nothing slot would convert to 0.
            newVersion = CType(results(1),Integer)
            Return CType(results(0),cResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cusrpt_UploadReportAsync(ByVal SessionID As String, ByVal reportName As String, ByVal comments As String, ByVal reportXML As String, ByVal newVersion As Integer, ByVal siteID As String)
            Me.cusrpt_UploadReportAsync(SessionID, reportName, comments, reportXML, newVersion, siteID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cusrpt_UploadReportAsync(ByVal SessionID As String, ByVal reportName As String, ByVal comments As String, ByVal reportXML As String, ByVal newVersion As Integer, ByVal siteID As String, ByVal userState As Object)
            If (Me.cusrpt_UploadReportOperationCompleted Is Nothing) Then
                Me.cusrpt_UploadReportOperationCompleted = AddressOf Me.Oncusrpt_UploadReportOperationCompleted
            End If
            ' newVersion is ByVal here, so the assigned version number must be read from the
            ' completed event's results.
            Me.InvokeAsync("cusrpt_UploadReport", New Object() {SessionID, reportName, comments, reportXML, newVersion, siteID}, Me.cusrpt_UploadReportOperationCompleted, userState)
        End Sub
        
        Private Sub Oncusrpt_UploadReportOperationCompleted(ByVal arg As Object)
            ' Builds and raises the upload completed event only when a handler is attached, and
            ' passes Error and Cancelled through for the handler to check.
            If (Not (Me.cusrpt_UploadReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cusrpt_UploadReportCompleted(Me, New cusrpt_UploadReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
