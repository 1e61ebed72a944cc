' Exposes remote SOAP operations as methods of a SoapHttpClientProtocol subclass. Each operation
' follows the same pattern. A synchronous function calls Invoke, returns the cResponse found at
' results(0), and copies results(1) into its ByRef output parameter when it has one. Two async
' overloads come with it: the short one forwards Nothing as userState, and the long one lazily
' creates a callback delegate, stores it in a per-operation field and calls InvokeAsync. A private
' completion method turns the generic InvokeCompletedEventArgs into the operation's own event
' args. It raises the matching event only when a handler is attached.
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
        ''' Starts LogIn without blocking. The five values go into the request in the order shown,
        ''' and the outcome arrives later through the LogInCompleted event rather than as a return
        ''' value. userState comes back unchanged in the event args, so concurrent calls can be told
        ''' apart. Reusing a non-null userState that is still pending makes InvokeAsync throw.
        ''' </summary>
        Public Overloads Sub LogInAsync(ByVal SiteID As String, ByVal InterfaceID As Integer, ByVal OperatorCode As String, ByVal Password As String, ByVal SessionID As String, ByVal userState As Object)
            ' The callback delegate is created on the first async LogIn and kept in the field.
            ' Later calls reuse that instance instead of allocating a new one each time.
            If (Me.LogInOperationCompleted Is Nothing) Then
                Me.LogInOperationCompleted = AddressOf Me.OnLogInOperationCompleted
            End If
            Me.InvokeAsync("LogIn", New Object() {SiteID, InterfaceID, OperatorCode, Password, SessionID}, Me.LogInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous LogIn finishes, whether it succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that InvokeAsync supplies to its
        ''' callback.
        ''' </summary>
        Private Sub OnLogInOperationCompleted(ByVal arg As Object)
            ' LogInCompletedEvent is the backing delegate VB generates for the LogInCompleted
            ' event. When no handler is attached it is Nothing, and the result, including any
            ' error, is dropped without notice.
            If (Not (Me.LogInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the response values in message order, with the return value at
                ' index 0. A faulted call sets Error instead of throwing, so handlers must check
                ' Error and Cancelled before trusting the results.
                RaiseEvent LogInCompleted(Me, New LogInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: each parameter becomes a child element of a wrapper element
        ''' named after the operation, in the request namespace. Renaming a parameter or changing a
        ''' namespace here changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/LogOut", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogOut(ByVal SessionID As String) As cResponse
            ' Invoke blocks until the response arrives or the proxy's Timeout elapses. A SOAP
            ' fault surfaces here as a SoapException thrown to the caller, not as a cResponse.
            Dim results() As Object = Me.Invoke("LogOut", New Object() {SessionID})
            ' LogOut has no ByRef parameter, so the response yields a single value, and index 0 is
            ' the cResponse.
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub LogOutAsync(ByVal SessionID As String)
            ' With Nothing as userState, this call cannot be singled out by CancelAsync. Several
            ' such calls may still be pending at the same time.
            Me.LogOutAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' One delegate serves every pending LogOut on this proxy instance, and userState is what
        ''' tells their completions apart.
        ''' </summary>
        Public Overloads Sub LogOutAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.LogOutOperationCompleted Is Nothing) Then
                Me.LogOutOperationCompleted = AddressOf Me.OnLogOutOperationCompleted
            End If
            Me.InvokeAsync("LogOut", New Object() {SessionID}, Me.LogOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is cast without a type check because InvokeAsync always hands its callback an
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnLogOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogOutCompleted(Me, New LogOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments become elements of the wrapper in declaration order, with SecondsToSleep
        ''' written as an integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/diag_Sleep", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function diag_Sleep(ByVal SessionID As String, ByVal SecondsToSleep As Integer) As cResponse
            ' The synchronous call blocks for at least SecondsToSleep seconds. A value above the
            ' proxy's Timeout (100 seconds unless changed) makes Invoke fail with a WebException
            ' before any reply: for example, 120 gives up after 100 seconds.
            Dim results() As Object = Me.Invoke("diag_Sleep", New Object() {SessionID, SecondsToSleep})
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub diag_SleepAsync(ByVal SessionID As String, ByVal SecondsToSleep As Integer)
            Me.diag_SleepAsync(SessionID, SecondsToSleep, Nothing)
        End Sub
        
        ''' <summary>
        ''' The wait happens on the server. This method returns at once, and diag_SleepCompleted
        ''' fires after the delay plus the round trip.
        ''' </summary>
        Public Overloads Sub diag_SleepAsync(ByVal SessionID As String, ByVal SecondsToSleep As Integer, ByVal userState As Object)
            If (Me.diag_SleepOperationCompleted Is Nothing) Then
                Me.diag_SleepOperationCompleted = AddressOf Me.Ondiag_SleepOperationCompleted
            End If
            Me.InvokeAsync("diag_Sleep", New Object() {SessionID, SecondsToSleep}, Me.diag_SleepOperationCompleted, userState)
        End Sub
        
        Private Sub Ondiag_SleepOperationCompleted(ByVal arg As Object)
            ' Same dispatch rule as the other completion methods: with no handler attached, the
            ' sleep result is discarded.
            If (Not (Me.diag_SleepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent diag_SleepCompleted(Me, New diag_SleepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TimeToLive is ByRef, so the value the caller passes in is serialized into the request
        ''' and then replaced from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/diag_TimeToLive", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function diag_TimeToLive(ByVal SessionID As String, ByRef TimeToLive As Long) As cResponse
            ' Because the operation has an output parameter, the wrapped response yields two
            ' values rather than one.
            Dim results() As Object = Me.Invoke("diag_TimeToLive", New Object() {SessionID, TimeToLive})
            ' results(1) is the first output element, here TimeToLive. Under VB conversion rules,
            ' a Nothing in that slot would become 0 rather than throw.
            TimeToLive = CType(results(1),Long)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, TimeToLive is ByVal here, so the caller's variable is never
        ''' updated. The server's value is only carried inside the completion event's results.
        ''' </summary>
        Public Overloads Sub diag_TimeToLiveAsync(ByVal SessionID As String, ByVal TimeToLive As Long)
            Me.diag_TimeToLiveAsync(SessionID, TimeToLive, Nothing)
        End Sub
        
        Public Overloads Sub diag_TimeToLiveAsync(ByVal SessionID As String, ByVal TimeToLive As Long, ByVal userState As Object)
            If (Me.diag_TimeToLiveOperationCompleted Is Nothing) Then
                Me.diag_TimeToLiveOperationCompleted = AddressOf Me.Ondiag_TimeToLiveOperationCompleted
            End If
            Me.InvokeAsync("diag_TimeToLive", New Object() {SessionID, TimeToLive}, Me.diag_TimeToLiveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the SynchronizationContext captured when the
        ''' call started. In a UI application, the event therefore runs on the thread that made the
        ''' call.
        ''' </summary>
        Private Sub Ondiag_TimeToLiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.diag_TimeToLiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent diag_TimeToLiveCompleted(Me, New diag_TimeToLiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlSerializer writes RetrievalMethod as its XML text form, not as its integer value.
        ''' RetrievalParameter is a free string sent next to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_RoomFolioInfo", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_RoomFolioInfo(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByRef RoomFolioInfo As cpmsbkg_RoomFolioInfo) As cResponse
            ' The incoming RoomFolioInfo is also serialized into the request as the fourth
            ' element, even though the method uses it for output.
            Dim results() As Object = Me.Invoke("pmsbkg_RoomFolioInfo", New Object() {SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfo})
            ' The caller's variable is replaced by the object deserialized from the response. The
            ' instance that was passed in is not filled in place.
            RoomFolioInfo = CType(results(1),cpmsbkg_RoomFolioInfo)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsbkg_RoomFolioInfoAsync(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByVal RoomFolioInfo As cpmsbkg_RoomFolioInfo)
            Me.pmsbkg_RoomFolioInfoAsync(SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ByVal RoomFolioInfo here is only sent. The folio the server returns reaches the
        ''' caller only through pmsbkg_RoomFolioInfoCompleted.
        ''' </summary>
        Public Overloads Sub pmsbkg_RoomFolioInfoAsync(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByVal RoomFolioInfo As cpmsbkg_RoomFolioInfo, ByVal userState As Object)
            If (Me.pmsbkg_RoomFolioInfoOperationCompleted Is Nothing) Then
                Me.pmsbkg_RoomFolioInfoOperationCompleted = AddressOf Me.Onpmsbkg_RoomFolioInfoOperationCompleted
            End If
            Me.InvokeAsync("pmsbkg_RoomFolioInfo", New Object() {SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfo}, Me.pmsbkg_RoomFolioInfoOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_RoomFolioInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_RoomFolioInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_RoomFolioInfoCompleted(Me, New pmsbkg_RoomFolioInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same retrieval arguments and enum type as pmsbkg_RoomFolioInfo, but calls a
        ''' different SOAP action and returns a cpmsbkg_RoomFolioInfoV2Item, so the two methods are
        ''' not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetRoomFolioInfoV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_GetRoomFolioInfoV2(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByRef RoomFolioInfoItem As cpmsbkg_RoomFolioInfoV2Item) As cResponse
            Dim results() As Object = Me.Invoke("pmsbkg_GetRoomFolioInfoV2", New Object() {SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfoItem})
            ' If the response element deserialized to any other type, this CType would raise
            ' InvalidCastException.
            RoomFolioInfoItem = CType(results(1),cpmsbkg_RoomFolioInfoV2Item)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsbkg_GetRoomFolioInfoV2Async(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByVal RoomFolioInfoItem As cpmsbkg_RoomFolioInfoV2Item)
            Me.pmsbkg_GetRoomFolioInfoV2Async(SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfoItem, Nothing)
        End Sub
        
        Public Overloads Sub pmsbkg_GetRoomFolioInfoV2Async(ByVal SessionID As String, ByVal RetrievalMethod As epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByVal RoomFolioInfoItem As cpmsbkg_RoomFolioInfoV2Item, ByVal userState As Object)
            If (Me.pmsbkg_GetRoomFolioInfoV2OperationCompleted Is Nothing) Then
                Me.pmsbkg_GetRoomFolioInfoV2OperationCompleted = AddressOf Me.Onpmsbkg_GetRoomFolioInfoV2OperationCompleted
            End If
            Me.InvokeAsync("pmsbkg_GetRoomFolioInfoV2", New Object() {SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfoItem}, Me.pmsbkg_GetRoomFolioInfoV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dispatches only when pmsbkg_GetRoomFolioInfoV2Completed has a handler.
        ''' </summary>
        Private Sub Onpmsbkg_GetRoomFolioInfoV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_GetRoomFolioInfoV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_GetRoomFolioInfoV2Completed(Me, New pmsbkg_GetRoomFolioInfoV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends no retrieval criteria: only the session and the output object go into the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_GetRoomFolioInfoV2All", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_GetRoomFolioInfoV2All(ByVal SessionID As String, ByRef RoomFolioInfoItems As cpmsbkg_RoomFolioInfoV2All) As cResponse
            Dim results() As Object = Me.Invoke("pmsbkg_GetRoomFolioInfoV2All", New Object() {SessionID, RoomFolioInfoItems})
            ' RoomFolioInfoItems is overwritten with the response value, so any object passed in
            ' is discarded on return.
            RoomFolioInfoItems = CType(results(1),cpmsbkg_RoomFolioInfoV2All)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsbkg_GetRoomFolioInfoV2AllAsync(ByVal SessionID As String, ByVal RoomFolioInfoItems As cpmsbkg_RoomFolioInfoV2All)
            Me.pmsbkg_GetRoomFolioInfoV2AllAsync(SessionID, RoomFolioInfoItems, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ByVal RoomFolioInfoItems is sent with the request, but the returned items arrive
        ''' only through the completion event.
        ''' </summary>
        Public Overloads Sub pmsbkg_GetRoomFolioInfoV2AllAsync(ByVal SessionID As String, ByVal RoomFolioInfoItems As cpmsbkg_RoomFolioInfoV2All, ByVal userState As Object)
            If (Me.pmsbkg_GetRoomFolioInfoV2AllOperationCompleted Is Nothing) Then
                Me.pmsbkg_GetRoomFolioInfoV2AllOperationCompleted = AddressOf Me.Onpmsbkg_GetRoomFolioInfoV2AllOperationCompleted
            End If
            Me.InvokeAsync("pmsbkg_GetRoomFolioInfoV2All", New Object() {SessionID, RoomFolioInfoItems}, Me.pmsbkg_GetRoomFolioInfoV2AllOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsbkg_GetRoomFolioInfoV2AllOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_GetRoomFolioInfoV2AllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_GetRoomFolioInfoV2AllCompleted(Me, New pmsbkg_GetRoomFolioInfoV2AllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four strings and returns a profile through the ByRef GetProfile. The cResponse is
        ''' the function result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetProfile(ByVal SessionID As String, ByVal strProfileRef As String, ByVal strPassword As String, ByVal strEmail As String, ByRef GetProfile As cpmsint_GetProfile) As cResponse
            ' Invoke maps array entries to the wrapper's elements by position, so the array must
            ' follow the method's parameter order. Swapping two String entries would still compile
            ' but send each value under the other's element.
            Dim results() As Object = Me.Invoke("pmsint_GetProfile", New Object() {SessionID, strProfileRef, strPassword, strEmail, GetProfile})
            ' GetProfile is replaced with the profile object taken from the response.
            GetProfile = CType(results(1),cpmsint_GetProfile)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsint_GetProfileAsync(ByVal SessionID As String, ByVal strProfileRef As String, ByVal strPassword As String, ByVal strEmail As String, ByVal GetProfile As cpmsint_GetProfile)
            Me.pmsint_GetProfileAsync(SessionID, strProfileRef, strPassword, strEmail, GetProfile, Nothing)
        End Sub
        
        Public Overloads Sub pmsint_GetProfileAsync(ByVal SessionID As String, ByVal strProfileRef As String, ByVal strPassword As String, ByVal strEmail As String, ByVal GetProfile As cpmsint_GetProfile, ByVal userState As Object)
            If (Me.pmsint_GetProfileOperationCompleted Is Nothing) Then
                Me.pmsint_GetProfileOperationCompleted = AddressOf Me.Onpmsint_GetProfileOperationCompleted
            End If
            ' The same five values in the same order as the synchronous call. GetProfile is only
            ' sent here, never updated.
            Me.InvokeAsync("pmsint_GetProfile", New Object() {SessionID, strProfileRef, strPassword, strEmail, GetProfile}, Me.pmsint_GetProfileOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_GetProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetProfileCompleted(Me, New pmsint_GetProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends just the session and an e-mail address. With no output parameter, the response
        ''' array carries only the cResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_SendProfilePassword", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_SendProfilePassword(ByVal SessionID As String, ByVal EmailAddress As String) As cResponse
            ' A SOAP fault is thrown from Invoke, so reaching the return means the service
            ' answered with a cResponse.
            Dim results() As Object = Me.Invoke("pmsprf_SendProfilePassword", New Object() {SessionID, EmailAddress})
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsprf_SendProfilePasswordAsync(ByVal SessionID As String, ByVal EmailAddress As String)
            Me.pmsprf_SendProfilePasswordAsync(SessionID, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub pmsprf_SendProfilePasswordAsync(ByVal SessionID As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.pmsprf_SendProfilePasswordOperationCompleted Is Nothing) Then
                Me.pmsprf_SendProfilePasswordOperationCompleted = AddressOf Me.Onpmsprf_SendProfilePasswordOperationCompleted
            End If
            Me.InvokeAsync("pmsprf_SendProfilePassword", New Object() {SessionID, EmailAddress}, Me.pmsprf_SendProfilePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsprf_SendProfilePasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_SendProfilePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_SendProfilePasswordCompleted(Me, New pmsprf_SendProfilePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes both strEmail and EmailAddress and sends them as the second and third elements
        ''' after SessionID, without checking either locally.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_SendProfilePassword", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_SendProfilePassword(ByVal SessionID As String, ByVal strEmail As String, ByVal EmailAddress As String) As cResponse
            ' Only index 0 is read, because this operation declares no output parameter.
            Dim results() As Object = Me.Invoke("pmsint_SendProfilePassword", New Object() {SessionID, strEmail, EmailAddress})
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsint_SendProfilePasswordAsync(ByVal SessionID As String, ByVal strEmail As String, ByVal EmailAddress As String)
            Me.pmsint_SendProfilePasswordAsync(SessionID, strEmail, EmailAddress, Nothing)
        End Sub
        
        Public Overloads Sub pmsint_SendProfilePasswordAsync(ByVal SessionID As String, ByVal strEmail As String, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.pmsint_SendProfilePasswordOperationCompleted Is Nothing) Then
                Me.pmsint_SendProfilePasswordOperationCompleted = AddressOf Me.Onpmsint_SendProfilePasswordOperationCompleted
            End If
            ' Shares nothing with pmsprf_SendProfilePasswordAsync: each operation has its own
            ' callback field and its own event.
            Me.InvokeAsync("pmsint_SendProfilePassword", New Object() {SessionID, strEmail, EmailAddress}, Me.pmsint_SendProfilePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsint_SendProfilePasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_SendProfilePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_SendProfilePasswordCompleted(Me, New pmsint_SendProfilePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels by booking reference together with the profile reference and password. Detail
        ''' comes back in the ByRef CancelReservation, and the cResponse is the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_CancelReservation", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_CancelReservation(ByVal SessionID As String, ByVal strBookRef As String, ByVal strProfileRef As String, ByVal strPassword As String, ByRef CancelReservation As cpmsres_CancelReservation) As cResponse
            Dim results() As Object = Me.Invoke("pmsres_CancelReservation", New Object() {SessionID, strBookRef, strProfileRef, strPassword, CancelReservation})
            ' CancelReservation is overwritten with the object deserialized from the response.
            CancelReservation = CType(results(1),cpmsres_CancelReservation)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsres_CancelReservationAsync(ByVal SessionID As String, ByVal strBookRef As String, ByVal strProfileRef As String, ByVal strPassword As String, ByVal CancelReservation As cpmsres_CancelReservation)
            Me.pmsres_CancelReservationAsync(SessionID, strBookRef, strProfileRef, strPassword, CancelReservation, Nothing)
        End Sub
        
        Public Overloads Sub pmsres_CancelReservationAsync(ByVal SessionID As String, ByVal strBookRef As String, ByVal strProfileRef As String, ByVal strPassword As String, ByVal CancelReservation As cpmsres_CancelReservation, ByVal userState As Object)
            If (Me.pmsres_CancelReservationOperationCompleted Is Nothing) Then
                Me.pmsres_CancelReservationOperationCompleted = AddressOf Me.Onpmsres_CancelReservationOperationCompleted
            End If
            ' The ByVal CancelReservation is sent along, but the reply reaches the caller only
            ' through pmsres_CancelReservationCompleted.
            Me.InvokeAsync("pmsres_CancelReservation", New Object() {SessionID, strBookRef, strProfileRef, strPassword, CancelReservation}, Me.pmsres_CancelReservationOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsres_CancelReservationOperationCompleted(ByVal arg As Object)
            ' Cancelled in these args refers to CancelAsync on the proxy, which stops waiting for
            ' the reply. It says nothing about the reservation itself.
            If (Not (Me.pmsres_CancelReservationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_CancelReservationCompleted(Me, New pmsres_CancelReservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends sixteen input values plus CreateReservation. ArrivalDate and DepartureDate are
        ''' written as dateTime values and ECommPrePaidDepositValue as a decimal, and UpSellProducts
        ''' is serialized as an array of cpmsres_ReservationProduct elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_CreateReservationV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_CreateReservationV2(ByVal SessionID As String, ByVal ProfileRef As String, ByVal ArrivalDate As Date, ByVal DepartureDate As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal NumAdults As Integer, ByVal NumChildren As Integer, ByVal NumInfants As Integer, ByVal ECommAuthCode As String, ByVal ECommPrePaidDepositValue As Decimal, ByVal ECommPrePaidDepositPayType As String, ByVal ConfEmailTemplate As String, ByVal BookingStatus As Integer, ByVal UpSellProducts() As cpmsres_ReservationProduct, ByVal MediaCode As String, ByRef CreateReservation As cpmsres_CreateReservationV2) As cResponse
            ' Worked example: this array has 17 entries, from SessionID at index 0 to
            ' CreateReservation at index 16. The response array has only two: the cResponse at 0
            ' and CreateReservation at 1.
            Dim results() As Object = Me.Invoke("pmsres_CreateReservationV2", New Object() {SessionID, ProfileRef, ArrivalDate, DepartureDate, PackageCode, RoomTypeCode, NumAdults, NumChildren, NumInfants, ECommAuthCode, ECommPrePaidDepositValue, ECommPrePaidDepositPayType, ConfEmailTemplate, BookingStatus, UpSellProducts, MediaCode, CreateReservation})
            ' The reservation details returned by the service replace whatever CreateReservation
            ' held on entry.
            CreateReservation = CType(results(1),cpmsres_CreateReservationV2)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards all seventeen values unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub pmsres_CreateReservationV2Async(ByVal SessionID As String, ByVal ProfileRef As String, ByVal ArrivalDate As Date, ByVal DepartureDate As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal NumAdults As Integer, ByVal NumChildren As Integer, ByVal NumInfants As Integer, ByVal ECommAuthCode As String, ByVal ECommPrePaidDepositValue As Decimal, ByVal ECommPrePaidDepositPayType As String, ByVal ConfEmailTemplate As String, ByVal BookingStatus As Integer, ByVal UpSellProducts() As cpmsres_ReservationProduct, ByVal MediaCode As String, ByVal CreateReservation As cpmsres_CreateReservationV2)
            Me.pmsres_CreateReservationV2Async(SessionID, ProfileRef, ArrivalDate, DepartureDate, PackageCode, RoomTypeCode, NumAdults, NumChildren, NumInfants, ECommAuthCode, ECommPrePaidDepositValue, ECommPrePaidDepositPayType, ConfEmailTemplate, BookingStatus, UpSellProducts, MediaCode, CreateReservation, Nothing)
        End Sub
        
        Public Overloads Sub pmsres_CreateReservationV2Async(ByVal SessionID As String, ByVal ProfileRef As String, ByVal ArrivalDate As Date, ByVal DepartureDate As Date, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal NumAdults As Integer, ByVal NumChildren As Integer, ByVal NumInfants As Integer, ByVal ECommAuthCode As String, ByVal ECommPrePaidDepositValue As Decimal, ByVal ECommPrePaidDepositPayType As String, ByVal ConfEmailTemplate As String, ByVal BookingStatus As Integer, ByVal UpSellProducts() As cpmsres_ReservationProduct, ByVal MediaCode As String, ByVal CreateReservation As cpmsres_CreateReservationV2, ByVal userState As Object)
            If (Me.pmsres_CreateReservationV2OperationCompleted Is Nothing) Then
                Me.pmsres_CreateReservationV2OperationCompleted = AddressOf Me.Onpmsres_CreateReservationV2OperationCompleted
            End If
            ' Must list the same seventeen values in the same order as the synchronous call. A
            ' reordering here would break only the async path, so the two arrays have to be kept
            ' in step.
            Me.InvokeAsync("pmsres_CreateReservationV2", New Object() {SessionID, ProfileRef, ArrivalDate, DepartureDate, PackageCode, RoomTypeCode, NumAdults, NumChildren, NumInfants, ECommAuthCode, ECommPrePaidDepositValue, ECommPrePaidDepositPayType, ConfEmailTemplate, BookingStatus, UpSellProducts, MediaCode, CreateReservation}, Me.pmsres_CreateReservationV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises pmsres_CreateReservationV2Completed only when a handler is attached. Without one,
        ''' the outcome of the request never reaches the caller.
        ''' </summary>
        Private Sub Onpmsres_CreateReservationV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_CreateReservationV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_CreateReservationV2Completed(Me, New pmsres_CreateReservationV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BookRef is sent as the second element, and AllocatableList is overwritten with the
        ''' RoomSummaryShortItems the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsfoh_GetAllocationRoomList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsfoh_GetAllocationRoomList(ByVal SessionID As String, ByVal BookRef As String, ByRef AllocatableList As RoomSummaryShortItems) As cResponse
            Dim results() As Object = Me.Invoke("pmsfoh_GetAllocationRoomList", New Object() {SessionID, BookRef, AllocatableList})
            ' The cast assumes the first output element deserialized to RoomSummaryShortItems; any
            ' other type throws InvalidCastException.
            AllocatableList = CType(results(1),RoomSummaryShortItems)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Lets a caller skip userState, giving up per-call cancellation and identification.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetAllocationRoomListAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal AllocatableList As RoomSummaryShortItems)
            Me.pmsfoh_GetAllocationRoomListAsync(SessionID, BookRef, AllocatableList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only this overload creates the callback delegate, so the short overload reaches it as
        ''' well.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetAllocationRoomListAsync(ByVal SessionID As String, ByVal BookRef As String, ByVal AllocatableList As RoomSummaryShortItems, ByVal userState As Object)
            If (Me.pmsfoh_GetAllocationRoomListOperationCompleted Is Nothing) Then
                Me.pmsfoh_GetAllocationRoomListOperationCompleted = AddressOf Me.Onpmsfoh_GetAllocationRoomListOperationCompleted
            End If
            ' The ByVal AllocatableList is sent with the request. The returned list travels only
            ' inside the completion event's results.
            Me.InvokeAsync("pmsfoh_GetAllocationRoomList", New Object() {SessionID, BookRef, AllocatableList}, Me.pmsfoh_GetAllocationRoomListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
