' Calls the remote FlexForce SOAP service on the client side, offering each remote operation as a
' blocking function plus a pair of Async subs and a private completion handler. The blocking path
' hands the API key and payload to the base class Invoke, which sends them RPC-encoded under the
' uri:FlexForce namespace, then casts the first element of the returned array to the declared
' result type. The Async path lazily stores a completion delegate in a per-operation field, starts
' the call with InvokeAsync, and that delegate later runs the matching handler, which wraps the
' results in typed event args and raises the operation's Completed event. All operations on one
' instance share the base protocol's settings and these cached delegates. A caller must attach a
' Completed handler before the call finishes, or the outcome of an async call is silently dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the portrait upload without blocking; userState comes back in the event args so a
        ''' caller running several uploads at once can tell their completions apart, and the base
        ''' protocol rejects a non-Nothing userState that a pending call still holds.
        ''' </summary>
        Public Overloads Sub wsdlUpdateEmployeePortraitsAsync(ByVal apiKey As String, ByVal employeePortraits() As UpdateEmployeePortrait, ByVal userState As Object)
            ' The delegate is built once on first use and reused for every later call, so repeated
            ' async calls don't allocate a new callback each time.
            If (Me.wsdlUpdateEmployeePortraitsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateEmployeePortraitsOperationCompleted = AddressOf Me.OnwsdlUpdateEmployeePortraitsOperationCompleted
            End If
            ' The object array is matched by position to the parameters of the method named here,
            ' so apiKey must come first and the payload second, exactly as that method declares
            ' them.
            Me.InvokeAsync("wsdlUpdateEmployeePortraits", New Object() {apiKey, employeePortraits}, Me.wsdlUpdateEmployeePortraitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
        ''' started, so a UI caller gets the event back on its own thread.
        ''' </summary>
        Private Sub OnwsdlUpdateEmployeePortraitsOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached; in
            ' that case the result, including any error, is discarded without notice.
            If (Not (Me.wsdlUpdateEmployeePortraitsCompletedEvent) Is Nothing) Then
                ' The base protocol always passes an InvokeCompletedEventArgs here, so this cast
                ' only fails if the handler is invoked by something else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied over unchanged, so a failed or
                ' cancelled call still raises the event and handlers must check Error before
                ' reading results.
                RaiseEvent wsdlUpdateEmployeePortraitsCompleted(Me, New wsdlUpdateEmployeePortraitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces in this attribute decide the wire format; the name
        ''' passed to Invoke only selects which method's metadata is used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetBaseScheduleRolledoutHours", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetBaseScheduleRolledoutHours(ByVal apiKey As String, ByVal baseScheduleRollout As baseScheduleRollout) As <System.Xml.Serialization.SoapElementAttribute("return")> baseScheduleRolloutData
            ' Blocks until the reply arrives; a SOAP fault from the server surfaces here as an
            ' exception instead of a return value.
            Dim results() As Object = Me.Invoke("wsdlGetBaseScheduleRolledoutHours", New Object() {apiKey, baseScheduleRollout})
            ' The remote return value sits at index 0 because none of this operation's parameters
            ' are ByRef, so no output values follow it.
            Return CType(results(0),baseScheduleRolloutData)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of overlapping calls made through this
        ''' overload cannot be told apart in the event args.
        ''' </summary>
        Public Overloads Sub wsdlGetBaseScheduleRolledoutHoursAsync(ByVal apiKey As String, ByVal baseScheduleRollout As baseScheduleRollout)
            Me.wsdlGetBaseScheduleRolledoutHoursAsync(apiKey, baseScheduleRollout, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same pattern as the portrait upload: cache the callback, then start the call
        ''' with the caller's state attached.
        ''' </summary>
        Public Overloads Sub wsdlGetBaseScheduleRolledoutHoursAsync(ByVal apiKey As String, ByVal baseScheduleRollout As baseScheduleRollout, ByVal userState As Object)
            ' A Nothing field here means no async call of this operation has been made on this
            ' instance yet.
            If (Me.wsdlGetBaseScheduleRolledoutHoursOperationCompleted Is Nothing) Then
                Me.wsdlGetBaseScheduleRolledoutHoursOperationCompleted = AddressOf Me.OnwsdlGetBaseScheduleRolledoutHoursOperationCompleted
            End If
            ' The string must equal the name of the synchronous function above, because the base
            ' protocol looks up that method's SOAP attribute by this name.
            Me.InvokeAsync("wsdlGetBaseScheduleRolledoutHours", New Object() {apiKey, baseScheduleRollout}, Me.wsdlGetBaseScheduleRolledoutHoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the rollout-hours event only when someone is listening, carrying the raw results
        ''' array into the typed args.
        ''' </summary>
        Private Sub OnwsdlGetBaseScheduleRolledoutHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetBaseScheduleRolledoutHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetBaseScheduleRolledoutHoursCompleted(Me, New wsdlGetBaseScheduleRolledoutHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter keeps its spelling shifType as given, and that name is what the
        ''' RPC-encoded request uses for the element, so renaming it changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateShiftTypes", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateShiftTypes(ByVal apiKey As String, ByVal shifType() As UpdateShiftType) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateShiftType()
            ' Sends the whole array in one request; it is serialized as an encoded array, so an
            ' empty array or Nothing is passed through to the server unchanged.
            Dim results() As Object = Me.Invoke("wsdlUpdateShiftTypes", New Object() {apiKey, shifType})
            ' The service answers with an array of the same element type that was sent, which the
            ' caller reads after the update.
            Return CType(results(0),UpdateShiftType())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with no state, so all async logic for this
        ''' operation lives in one place.
        ''' </summary>
        Public Overloads Sub wsdlUpdateShiftTypesAsync(ByVal apiKey As String, ByVal shifType() As UpdateShiftType)
            Me.wsdlUpdateShiftTypesAsync(apiKey, shifType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the instance's cached callback for shift types, so two overlapping calls both
        ''' complete through the same handler and differ only by userState.
        ''' </summary>
        Public Overloads Sub wsdlUpdateShiftTypesAsync(ByVal apiKey As String, ByVal shifType() As UpdateShiftType, ByVal userState As Object)
            If (Me.wsdlUpdateShiftTypesOperationCompleted Is Nothing) Then
                Me.wsdlUpdateShiftTypesOperationCompleted = AddressOf Me.OnwsdlUpdateShiftTypesOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateShiftTypes", New Object() {apiKey, shifType}, Me.wsdlUpdateShiftTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateShiftTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateShiftTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateShiftTypesCompleted(Me, New wsdlUpdateShiftTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Manual salaries are sent and returned as arrays of updateManualSalary, so the caller
        ''' inspects the returned items rather than getting a single status.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateManualSalaries", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateManualSalaries(ByVal apiKey As String, ByVal manualSalariesData() As updateManualSalary) As <System.Xml.Serialization.SoapElementAttribute("return")> updateManualSalary()
            ' Blocks the calling thread for the full round trip, so avoid calling it from a UI
            ' thread where the Async form is available.
            Dim results() As Object = Me.Invoke("wsdlUpdateManualSalaries", New Object() {apiKey, manualSalariesData})
            Return CType(results(0),updateManualSalary())
        End Function
        
        ''' <summary>
        ''' Convenience overload; the completion event still fires, with a Nothing UserState.
        ''' </summary>
        Public Overloads Sub wsdlUpdateManualSalariesAsync(ByVal apiKey As String, ByVal manualSalariesData() As updateManualSalary)
            Me.wsdlUpdateManualSalariesAsync(apiKey, manualSalariesData, Nothing)
        End Sub
        
        Public Overloads Sub wsdlUpdateManualSalariesAsync(ByVal apiKey As String, ByVal manualSalariesData() As updateManualSalary, ByVal userState As Object)
            If (Me.wsdlUpdateManualSalariesOperationCompleted Is Nothing) Then
                Me.wsdlUpdateManualSalariesOperationCompleted = AddressOf Me.OnwsdlUpdateManualSalariesOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateManualSalaries", New Object() {apiKey, manualSalariesData}, Me.wsdlUpdateManualSalariesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateManualSalariesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateManualSalariesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateManualSalariesCompleted(Me, New wsdlUpdateManualSalariesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action here ends in GetTimePunches while the method name ends in
        ''' wsdlGetTimePunches; the action string is what the server receives, and the method name
        ''' is only used to find this attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetTimePunches", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetTimePunches(ByVal apiKey As String, ByVal getTimePunchesRequest As getTimePunchesRequest) As <System.Xml.Serialization.SoapElementAttribute("return")> GetTimePunchesResponse
            ' The request object is serialized whole as the second parameter, so the fields set on
            ' getTimePunchesRequest decide what the service is asked for.
            Dim results() As Object = Me.Invoke("wsdlGetTimePunches", New Object() {apiKey, getTimePunchesRequest})
            ' The cast throws InvalidCastException if the deserialized reply is not a
            ' GetTimePunchesResponse.
            Return CType(results(0),GetTimePunchesResponse)
        End Function
        
        ''' <summary>
        ''' Starts a time-punch query without state, so the result is only reachable through the
        ''' wsdlGetTimePunchesCompleted event.
        ''' </summary>
        Public Overloads Sub wsdlGetTimePunchesAsync(ByVal apiKey As String, ByVal getTimePunchesRequest As getTimePunchesRequest)
            Me.wsdlGetTimePunchesAsync(apiKey, getTimePunchesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same callback-caching and InvokeAsync sequence as the other operations, bound
        ''' to the time-punch handler.
        ''' </summary>
        Public Overloads Sub wsdlGetTimePunchesAsync(ByVal apiKey As String, ByVal getTimePunchesRequest As getTimePunchesRequest, ByVal userState As Object)
            If (Me.wsdlGetTimePunchesOperationCompleted Is Nothing) Then
                Me.wsdlGetTimePunchesOperationCompleted = AddressOf Me.OnwsdlGetTimePunchesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetTimePunches", New Object() {apiKey, getTimePunchesRequest}, Me.wsdlGetTimePunchesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetTimePunchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetTimePunchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetTimePunchesCompleted(Me, New wsdlGetTimePunchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes punch records in bulk; each UpdateTimePunch goes out as one element of the
        ''' encoded array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateTimePunches", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateTimePunches(ByVal apiKey As String, ByVal punchData() As UpdateTimePunch) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateTimePunch()
            ' Invoke serializes the payload before anything is sent, so an unserializable value
            ' inside punchData fails here before any network call is made.
            Dim results() As Object = Me.Invoke("wsdlUpdateTimePunches", New Object() {apiKey, punchData})
            Return CType(results(0),UpdateTimePunch())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so several punch updates in flight cannot be matched
        ''' to their requests.
        ''' </summary>
        Public Overloads Sub wsdlUpdateTimePunchesAsync(ByVal apiKey As String, ByVal punchData() As UpdateTimePunch)
            Me.wsdlUpdateTimePunchesAsync(apiKey, punchData, Nothing)
        End Sub
        
        Public Overloads Sub wsdlUpdateTimePunchesAsync(ByVal apiKey As String, ByVal punchData() As UpdateTimePunch, ByVal userState As Object)
            If (Me.wsdlUpdateTimePunchesOperationCompleted Is Nothing) Then
                Me.wsdlUpdateTimePunchesOperationCompleted = AddressOf Me.OnwsdlUpdateTimePunchesOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateTimePunches", New Object() {apiKey, punchData}, Me.wsdlUpdateTimePunchesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateTimePunchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateTimePunchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateTimePunchesCompleted(Me, New wsdlUpdateTimePunchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the bulk operations this one sends six scalar values, with the timestamp as a
        ''' string, so its format is whatever the service expects and nothing here checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlPunch", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlPunch(ByVal apiKey As String, ByVal badgeNumber As String, ByVal cardNumber As String, ByVal action As Integer, ByVal externalCostCentre As String, ByVal timestamp As String) As <System.Xml.Serialization.SoapElementAttribute("return")> PunchValidation
            ' The six values must stay in this exact order, because the base protocol matches them
            ' by position to the parameters declared on wsdlPunch.
            Dim results() As Object = Me.Invoke("wsdlPunch", New Object() {apiKey, badgeNumber, cardNumber, action, externalCostCentre, timestamp})
            Return CType(results(0),PunchValidation)
        End Function
        
        ''' <summary>
        ''' Forwards all six punch values plus a Nothing state to the full overload.
        ''' </summary>
        Public Overloads Sub wsdlPunchAsync(ByVal apiKey As String, ByVal badgeNumber As String, ByVal cardNumber As String, ByVal action As Integer, ByVal externalCostCentre As String, ByVal timestamp As String)
            Me.wsdlPunchAsync(apiKey, badgeNumber, cardNumber, action, externalCostCentre, timestamp, Nothing)
        End Sub
        
        Public Overloads Sub wsdlPunchAsync(ByVal apiKey As String, ByVal badgeNumber As String, ByVal cardNumber As String, ByVal action As Integer, ByVal externalCostCentre As String, ByVal timestamp As String, ByVal userState As Object)
            If (Me.wsdlPunchOperationCompleted Is Nothing) Then
                Me.wsdlPunchOperationCompleted = AddressOf Me.OnwsdlPunchOperationCompleted
            End If
            ' The same six-value array as the synchronous call, so any new parameter must be added
            ' in the same position in both places.
            Me.InvokeAsync("wsdlPunch", New Object() {apiKey, badgeNumber, cardNumber, action, externalCostCentre, timestamp}, Me.wsdlPunchOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlPunchOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlPunchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlPunchCompleted(Me, New wsdlPunchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter date is bracketed because Date is a reserved word in Visual Basic; the
        ''' brackets only escape the identifier and do not change the element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetActiveAndAbsenceHours", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetActiveAndAbsenceHours(ByVal apiKey As String, ByVal [date] As String, ByVal agreementsNames() As String) As <System.Xml.Serialization.SoapElementAttribute("return")> EmployeeTime()
            ' The date is sent as a plain string next to the array of agreement names, and the
            ' reply is deserialized into an array of EmployeeTime.
            Dim results() As Object = Me.Invoke("wsdlGetActiveAndAbsenceHours", New Object() {apiKey, [date], agreementsNames})
            Return CType(results(0),EmployeeTime())
        End Function
        
        ''' <summary>
        ''' Forwards the date and agreement names unchanged with no state object.
        ''' </summary>
        Public Overloads Sub wsdlGetActiveAndAbsenceHoursAsync(ByVal apiKey As String, ByVal [date] As String, ByVal agreementsNames() As String)
            Me.wsdlGetActiveAndAbsenceHoursAsync(apiKey, [date], agreementsNames, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetActiveAndAbsenceHoursAsync(ByVal apiKey As String, ByVal [date] As String, ByVal agreementsNames() As String, ByVal userState As Object)
            If (Me.wsdlGetActiveAndAbsenceHoursOperationCompleted Is Nothing) Then
                Me.wsdlGetActiveAndAbsenceHoursOperationCompleted = AddressOf Me.OnwsdlGetActiveAndAbsenceHoursOperationCompleted
            End If
            ' Keeps the same three-element order as the synchronous call: key, date, agreement
            ' names.
            Me.InvokeAsync("wsdlGetActiveAndAbsenceHours", New Object() {apiKey, [date], agreementsNames}, Me.wsdlGetActiveAndAbsenceHoursOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetActiveAndAbsenceHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetActiveAndAbsenceHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetActiveAndAbsenceHoursCompleted(Me, New wsdlGetActiveAndAbsenceHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The V2 operation is separate from wsdlUpdateAgreements below, with its own action,
        ''' payload type, callback field and event, so the two can run side by side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateAgreementsV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateAgreementsV2(ByVal apiKey As String, ByVal agreements() As UpdateAgreementV2) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateAgreementV2()
            ' Returns UpdateAgreementV2 items, which the caller must not confuse with the older
            ' UpdateAgreement array.
            Dim results() As Object = Me.Invoke("wsdlUpdateAgreementsV2", New Object() {apiKey, agreements})
            Return CType(results(0),UpdateAgreementV2())
        End Function
        
        Public Overloads Sub wsdlUpdateAgreementsV2Async(ByVal apiKey As String, ByVal agreements() As UpdateAgreementV2)
            Me.wsdlUpdateAgreementsV2Async(apiKey, agreements, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own callback field, apart from the one used by the older agreements
        ''' operation.
        ''' </summary>
        Public Overloads Sub wsdlUpdateAgreementsV2Async(ByVal apiKey As String, ByVal agreements() As UpdateAgreementV2, ByVal userState As Object)
            If (Me.wsdlUpdateAgreementsV2OperationCompleted Is Nothing) Then
                Me.wsdlUpdateAgreementsV2OperationCompleted = AddressOf Me.OnwsdlUpdateAgreementsV2OperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateAgreementsV2", New Object() {apiKey, agreements}, Me.wsdlUpdateAgreementsV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateAgreementsV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateAgreementsV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateAgreementsV2Completed(Me, New wsdlUpdateAgreementsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Older agreements operation, kept as its own SOAP action taking UpdateAgreement items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateAgreements", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateAgreements(ByVal apiKey As String, ByVal agreements() As UpdateAgreement) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateAgreement()
            ' Blocking call; the result at index 0 is cast to an UpdateAgreement array on the next
            ' line.
            Dim results() As Object = Me.Invoke("wsdlUpdateAgreements", New Object() {apiKey, agreements})
            Return CType(results(0),UpdateAgreement())
        End Function
        
        Public Overloads Sub wsdlUpdateAgreementsAsync(ByVal apiKey As String, ByVal agreements() As UpdateAgreement)
            Me.wsdlUpdateAgreementsAsync(apiKey, agreements, Nothing)
        End Sub
        
        Public Overloads Sub wsdlUpdateAgreementsAsync(ByVal apiKey As String, ByVal agreements() As UpdateAgreement, ByVal userState As Object)
            If (Me.wsdlUpdateAgreementsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateAgreementsOperationCompleted = AddressOf Me.OnwsdlUpdateAgreementsOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateAgreements", New Object() {apiKey, agreements}, Me.wsdlUpdateAgreementsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateAgreementsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateAgreementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateAgreementsCompleted(Me, New wsdlUpdateAgreementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named TextItems with a capital T, and that name becomes the element
        ''' name in the RPC request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateTextItems", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateTextItems(ByVal apiKey As String, ByVal TextItems() As TextItem) As <System.Xml.Serialization.SoapElementAttribute("return")> TextItem()
            ' Text items are sent and returned as the same TextItem type, so the returned array
            ' can be read in place of the one sent.
            Dim results() As Object = Me.Invoke("wsdlUpdateTextItems", New Object() {apiKey, TextItems})
            Return CType(results(0),TextItem())
        End Function
        
        Public Overloads Sub wsdlUpdateTextItemsAsync(ByVal apiKey As String, ByVal TextItems() As TextItem)
            Me.wsdlUpdateTextItemsAsync(apiKey, TextItems, Nothing)
        End Sub
        
        ''' <summary>
        ''' Last of the async starters; it follows the same lazy-callback rule, so the handler below
        ''' is only wired up after the first call.
        ''' </summary>
        Public Overloads Sub wsdlUpdateTextItemsAsync(ByVal apiKey As String, ByVal TextItems() As TextItem, ByVal userState As Object)
            If (Me.wsdlUpdateTextItemsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateTextItemsOperationCompleted = AddressOf Me.OnwsdlUpdateTextItemsOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateTextItems", New Object() {apiKey, TextItems}, Me.wsdlUpdateTextItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises wsdlUpdateTextItemsCompleted through the same guard, so text-item results are
        ''' lost unless a handler is attached before completion.
        ''' </summary>
        Private Sub OnwsdlUpdateTextItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateTextItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateTextItemsCompleted(Me, New wsdlUpdateTextItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
