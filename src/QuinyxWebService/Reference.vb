Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the deny operation without blocking and returns at once. The outcome arrives
        ''' later through the wsdlScheduleRequestDenyCompleted event, not as a return value.
        ''' userState travels unchanged to that event and is the key CancelAsync uses, so each
        ''' pending call on the same instance needs its own userState object.
        ''' </summary>
        Public Overloads Sub wsdlScheduleRequestDenyAsync(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused for every
            ' later one.
            If (Me.wsdlScheduleRequestDenyOperationCompleted Is Nothing) Then
                Me.wsdlScheduleRequestDenyOperationCompleted = AddressOf Me.OnwsdlScheduleRequestDenyOperationCompleted
            End If
            ' The Object array is serialized by position, so its order must match the parameter
            ' order of the synchronous method with the same name.
            Me.InvokeAsync("wsdlScheduleRequestDeny", New Object() {apiKey, scheduleRequest}, Me.wsdlScheduleRequestDenyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this once per finished deny request, whether it succeeded, failed or
        ''' was cancelled. Under the event-based async pattern, the call is posted to the
        ''' synchronization context captured when the request started, so on a UI thread the event
        ''' handler runs on that thread.
        ''' </summary>
        Private Sub OnwsdlScheduleRequestDenyOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' completed result is dropped without being unpacked.
            If (Not (Me.wsdlScheduleRequestDenyCompletedEvent) Is Nothing) Then
                ' This cast holds because InvokeAsync always hands back an
                ' InvokeCompletedEventArgs. Handlers must check Error and Cancelled before using
                ' Results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the exception and the cancelled flag are passed on as
                ' they are, together with userState, so a handler can match this completion to the
                ' call that started it.
                RaiseEvent wsdlScheduleRequestDenyCompleted(Me, New wsdlScheduleRequestDenyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This marks an RPC-style call with SOAP encoding. The first argument is sent as the
        ''' SOAPAction header, and the request and response wrapper elements go in the given
        ''' namespace. The return value is read from the response element named "return".
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlScheduleRequestApprove", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlScheduleRequestApprove(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest) As <System.Xml.Serialization.SoapElementAttribute("return")> scheduleRequestResponse
            ' Invoke blocks until the response arrives. A SOAP fault from the service surfaces as
            ' SoapException, and a transport failure as WebException.
            Dim results() As Object = Me.Invoke("wsdlScheduleRequestApprove", New Object() {apiKey, scheduleRequest})
            ' results(0) is the element named "return" in the response. With Option Strict Off,
            ' CType converts at run time, and a type mismatch throws InvalidCastException here.
            Return CType(results(0),scheduleRequestResponse)
        End Function
        
        Public Overloads Sub wsdlScheduleRequestApproveAsync(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest)
            ' The completion event for this call carries a Nothing UserState, so concurrent calls
            ' made through this overload cannot be told apart in the handler.
            Me.wsdlScheduleRequestApproveAsync(apiKey, scheduleRequest, Nothing)
        End Sub
        
        Public Overloads Sub wsdlScheduleRequestApproveAsync(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest, ByVal userState As Object)
            ' The same single delegate serves every concurrent call. Calls are told apart only by
            ' userState.
            If (Me.wsdlScheduleRequestApproveOperationCompleted Is Nothing) Then
                Me.wsdlScheduleRequestApproveOperationCompleted = AddressOf Me.OnwsdlScheduleRequestApproveOperationCompleted
            End If
            ' apiKey goes first and scheduleRequest second, the same order as in the synchronous
            ' wsdlScheduleRequestApprove. Swapping them would send each value under the wrong
            ' parameter.
            Me.InvokeAsync("wsdlScheduleRequestApprove", New Object() {apiKey, scheduleRequest}, Me.wsdlScheduleRequestApproveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the deny handler for the approve operation. Nothing is built or raised while no
        ''' handler is attached to wsdlScheduleRequestApproveCompleted.
        ''' </summary>
        Private Sub OnwsdlScheduleRequestApproveOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlScheduleRequestApproveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the untyped Results array. Reading the typed response out
                ' of it is left to wsdlScheduleRequestApproveCompletedEventArgs.
                RaiseEvent wsdlScheduleRequestApproveCompleted(Me, New wsdlScheduleRequestApproveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole timeTrackers array in one request and returns the array the service
        ''' sends back, so one round trip covers any number of trackers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateTimeTrackers", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateTimeTrackers(ByVal apiKey As String, ByVal timeTrackers() As timeTracker) As <System.Xml.Serialization.SoapElementAttribute("return")> timeTracker()
            Dim results() As Object = Me.Invoke("wsdlUpdateTimeTrackers", New Object() {apiKey, timeTrackers})
            ' The cast targets the array type timeTracker(), so results(0) must already be an
            ' array of that element type. An array of any other element type throws
            ' InvalidCastException.
            Return CType(results(0),timeTracker())
        End Function
        
        Public Overloads Sub wsdlUpdateTimeTrackersAsync(ByVal apiKey As String, ByVal timeTrackers() As timeTracker)
            ' Forwards with a Nothing userState. The call then has no distinct key, either for
            ' CancelAsync or for telling completions apart.
            Me.wsdlUpdateTimeTrackersAsync(apiKey, timeTrackers, Nothing)
        End Sub
        
        Public Overloads Sub wsdlUpdateTimeTrackersAsync(ByVal apiKey As String, ByVal timeTrackers() As timeTracker, ByVal userState As Object)
            If (Me.wsdlUpdateTimeTrackersOperationCompleted Is Nothing) Then
                Me.wsdlUpdateTimeTrackersOperationCompleted = AddressOf Me.OnwsdlUpdateTimeTrackersOperationCompleted
            End If
            ' The delegate passed here was set just above if it was still Nothing, so InvokeAsync
            ' never receives a Nothing callback.
            Me.InvokeAsync("wsdlUpdateTimeTrackers", New Object() {apiKey, timeTrackers}, Me.wsdlUpdateTimeTrackersOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateTimeTrackersOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field is how Visual Basic tests for subscribers.
            ' RaiseEvent alone would do nothing without them, but this test also skips building
            ' the event args.
            If (Not (Me.wsdlUpdateTimeTrackersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateTimeTrackersCompleted(Me, New wsdlUpdateTimeTrackersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' selectionId is sent as a string and selectionType as an integer. The proxy passes both
        ''' on without checking them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetTimeTrackerList", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetTimeTrackerList(ByVal apiKey As String, ByVal selectionId As String, ByVal selectionType As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> timeTrackerListItem()
            ' selectionType is boxed into the Object array. The three entries keep the declared
            ' parameter order: apiKey, selectionId, selectionType.
            Dim results() As Object = Me.Invoke("wsdlGetTimeTrackerList", New Object() {apiKey, selectionId, selectionType})
            Return CType(results(0),timeTrackerListItem())
        End Function
        
        Public Overloads Sub wsdlGetTimeTrackerListAsync(ByVal apiKey As String, ByVal selectionId As String, ByVal selectionType As Integer)
            ' Behaves like the four-argument overload called with userState Nothing.
            Me.wsdlGetTimeTrackerListAsync(apiKey, selectionId, selectionType, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetTimeTrackerListAsync(ByVal apiKey As String, ByVal selectionId As String, ByVal selectionType As Integer, ByVal userState As Object)
            If (Me.wsdlGetTimeTrackerListOperationCompleted Is Nothing) Then
                Me.wsdlGetTimeTrackerListOperationCompleted = AddressOf Me.OnwsdlGetTimeTrackerListOperationCompleted
            End If
            ' Every GetTimeTrackerList call shares one completion delegate, so completions of
            ' concurrent calls all arrive at the single handler below.
            Me.InvokeAsync("wsdlGetTimeTrackerList", New Object() {apiKey, selectionId, selectionType}, Me.wsdlGetTimeTrackerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetTimeTrackerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetTimeTrackerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Every GetTimeTrackerList completion goes through this one event, so each handler
                ' on it sees the result of every call made on this instance.
                RaiseEvent wsdlGetTimeTrackerListCompleted(Me, New wsdlGetTimeTrackerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request items are ttBalanceItem and the result items are ttBalanceResultItem, so
        ''' what is sent and what comes back use separate classes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetTimeTrackersBalance", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetTimeTrackersBalance(ByVal apiKey As String, ByVal timeTrackers() As ttBalanceItem) As <System.Xml.Serialization.SoapElementAttribute("return")> ttBalanceResultItem()
            Dim results() As Object = Me.Invoke("wsdlGetTimeTrackersBalance", New Object() {apiKey, timeTrackers})
            ' The whole result array is returned as one cast. Pairing result items with request
            ' items is left to the caller.
            Return CType(results(0),ttBalanceResultItem())
        End Function
        
        Public Overloads Sub wsdlGetTimeTrackersBalanceAsync(ByVal apiKey As String, ByVal timeTrackers() As ttBalanceItem)
            Me.wsdlGetTimeTrackersBalanceAsync(apiKey, timeTrackers, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetTimeTrackersBalanceAsync(ByVal apiKey As String, ByVal timeTrackers() As ttBalanceItem, ByVal userState As Object)
            If (Me.wsdlGetTimeTrackersBalanceOperationCompleted Is Nothing) Then
                Me.wsdlGetTimeTrackersBalanceOperationCompleted = AddressOf Me.OnwsdlGetTimeTrackersBalanceOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetTimeTrackersBalance", New Object() {apiKey, timeTrackers}, Me.wsdlGetTimeTrackersBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetTimeTrackersBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetTimeTrackersBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, like the other completion handlers.
                ' Error must be checked before the results are read.
                RaiseEvent wsdlGetTimeTrackersBalanceCompleted(Me, New wsdlGetTimeTrackersBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as wsdlGetTimeTrackersBalance, but with its own request and
        ''' result item types and its own SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetFirstToExpireTimeTrackersBalance", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetFirstToExpireTimeTrackersBalance(ByVal apiKey As String, ByVal timeTrackers() As ttFirstToExpireBalanceItem) As <System.Xml.Serialization.SoapElementAttribute("return")> ttFirstToExpireBalanceResultItem()
            Dim results() As Object = Me.Invoke("wsdlGetFirstToExpireTimeTrackersBalance", New Object() {apiKey, timeTrackers})
            ' A mismatch between the returned element type and ttFirstToExpireBalanceResultItem()
            ' throws InvalidCastException here, after the call has already completed on the
            ' service.
            Return CType(results(0),ttFirstToExpireBalanceResultItem())
        End Function
        
        Public Overloads Sub wsdlGetFirstToExpireTimeTrackersBalanceAsync(ByVal apiKey As String, ByVal timeTrackers() As ttFirstToExpireBalanceItem)
            Me.wsdlGetFirstToExpireTimeTrackersBalanceAsync(apiKey, timeTrackers, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetFirstToExpireTimeTrackersBalanceAsync(ByVal apiKey As String, ByVal timeTrackers() As ttFirstToExpireBalanceItem, ByVal userState As Object)
            If (Me.wsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted Is Nothing) Then
                Me.wsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted = AddressOf Me.OnwsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted
            End If
            ' The operation name string and the argument order must match the synchronous
            ' wsdlGetFirstToExpireTimeTrackersBalance, whose attributes describe this message.
            Me.InvokeAsync("wsdlGetFirstToExpireTimeTrackersBalance", New Object() {apiKey, timeTrackers}, Me.wsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetFirstToExpireTimeTrackersBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetFirstToExpireTimeTrackersBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetFirstToExpireTimeTrackersBalanceCompleted(Me, New wsdlGetFirstToExpireTimeTrackersBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header sent here is "uri:FlexForce/FindEmployees", without the "wsdl"
        ''' prefix every other operation uses. The name given to Invoke below is still
        ''' "wsdlFindEmployees". The two strings are independent, and changing either one changes
        ''' what goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/FindEmployees", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlFindEmployees(ByVal apiKey As String, ByVal badgeNoList() As badgeNo, ByVal emailList() As email) As <System.Xml.Serialization.SoapElementAttribute("return")> UnitEmployee()
            ' Invoke looks up this method's SOAP attributes by this name, so it must match the
            ' function name exactly. Renaming the function without changing the string fails only
            ' at run time.
            Dim results() As Object = Me.Invoke("wsdlFindEmployees", New Object() {apiKey, badgeNoList, emailList})
            ' Casts the single returned element to UnitEmployee(). The request carries badgeNoList
            ' and emailList as two arrays of wrapper objects rather than plain strings; each email
            ' object wraps one string.
            Return CType(results(0),UnitEmployee())
        End Function
        
        Public Overloads Sub wsdlFindEmployeesAsync(ByVal apiKey As String, ByVal badgeNoList() As badgeNo, ByVal emailList() As email)
            Me.wsdlFindEmployeesAsync(apiKey, badgeNoList, emailList, Nothing)
        End Sub
        
        Public Overloads Sub wsdlFindEmployeesAsync(ByVal apiKey As String, ByVal badgeNoList() As badgeNo, ByVal emailList() As email, ByVal userState As Object)
            If (Me.wsdlFindEmployeesOperationCompleted Is Nothing) Then
                Me.wsdlFindEmployeesOperationCompleted = AddressOf Me.OnwsdlFindEmployeesOperationCompleted
            End If
            ' The name string is the same "wsdlFindEmployees" as the synchronous call, so this
            ' request also goes out with the "uri:FlexForce/FindEmployees" SOAPAction from that
            ' method's attribute.
            Me.InvokeAsync("wsdlFindEmployees", New Object() {apiKey, badgeNoList, emailList}, Me.wsdlFindEmployeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlFindEmployeesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlFindEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the other completion handlers, this one reports an operation whose
                ' SOAPAction has no "wsdl" prefix, but the event and args names still use
                ' wsdlFindEmployees.
                RaiseEvent wsdlFindEmployeesCompleted(Me, New wsdlFindEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState selects the pending call to cancel, so it must be the same object passed to
        ''' the Async overload. Calls started through the overloads without userState pass Nothing
        ''' and carry no distinct key.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Only forwards to the base class. Shadows hides the base member by name, so a caller
            ' that holds this object as SoapHttpClientProtocol reaches the base method directly,
            ' with the same effect. A cancelled call still finishes through its completion
            ' handler, with Cancelled set to True.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A Nothing URL returns False before it reaches the Uri constructor, which would
                ' throw on a null string.
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException, and
            ' this function does not catch it.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' When the URL names no port, Uri.Port is the scheme's default: 80 for http and 443
            ' for https, both below 1024.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
        
    End Class
    
    ''' <summary>
    ''' Serializable allows formatter-based serialization. DebuggerStepThrough makes the debugger
    ''' step over the accessors. SoapTypeAttribute puts the SOAP-encoded type in the given XML
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://api.quinyx.com/soap/FlexForce")>  _
    Public Class email
        
        ''' <summary>
        ''' Backing store for email1. It stays Nothing until the setter assigns it.
        ''' </summary>
        Private email1Field As String
        
        ''' <summary>
        ''' The attribute fixes the XML element name as "email", so the property can be renamed
        ''' without changing the wire format.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute("email")>  _
        Public Property email1() As String
            Get
                Return Me.email1Field
            End Get
            Set
                Me.email1Field = value
            End Set
        End Property
        
    End Class
    
End Namespace
