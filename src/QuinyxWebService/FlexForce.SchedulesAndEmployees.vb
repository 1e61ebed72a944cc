Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action ends in GetSchedulesV2 while the method is wsdlGetSchedulesV2. The action is
        ''' what the server dispatches on, so it stays as the service defines it even if the method
        ''' is renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetSchedulesV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSchedulesV2(ByVal apiKey As String, ByVal GetSchedulesV2 As GetSchedulesV2) As <System.Xml.Serialization.SoapElementAttribute("return")> SchedulesV2Response
            ' Invoke looks up the SOAP metadata by this method's name, not by the action URI
            ' above, so the string must equal the enclosing function's name exactly. Renaming one
            ' without the other makes the call fail at run time. The array order must match the
            ' parameter list, because RPC style writes the arguments by position.
            Dim results() As Object = Me.Invoke("wsdlGetSchedulesV2", New Object() {apiKey, GetSchedulesV2})
            ' results(0) holds the response element named "return" by the attribute on the
            ' signature. A SOAP fault is thrown out of Invoke before this line, so reaching it
            ' means the server replied without a fault.
            Return CType(results(0),SchedulesV2Response)
        End Function
        
        ''' <summary>
        ''' This short overload adds nothing of its own. If a parameter is added or reordered,
        ''' change it here, in the overload that takes userState and in the synchronous function, so
        ''' that all three send the same list.
        ''' </summary>
        Public Overloads Sub wsdlGetSchedulesV2Async(ByVal apiKey As String, ByVal GetSchedulesV2 As GetSchedulesV2)
            ' Forwards Nothing as userState, so completions from this overload can't be told apart
            ' by state when several are in flight.
            Me.wsdlGetSchedulesV2Async(apiKey, GetSchedulesV2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation keeps its own callback field and its own event. A GetSchedulesV2 reply
        ''' therefore never reaches the handler of another operation on the same proxy.
        ''' </summary>
        Public Overloads Sub wsdlGetSchedulesV2Async(ByVal apiKey As String, ByVal GetSchedulesV2 As GetSchedulesV2, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in a field, so later calls
            ' reuse it rather than building a new one each time.
            If (Me.wsdlGetSchedulesV2OperationCompleted Is Nothing) Then
                ' AddressOf builds the callback InvokeAsync expects as its third argument. That
                ' callback takes a single Object, which is why the handler below casts its
                ' argument.
                Me.wsdlGetSchedulesV2OperationCompleted = AddressOf Me.OnwsdlGetSchedulesV2OperationCompleted
            End If
            ' InvokeAsync returns at once, and the outcome arrives through the callback. userState
            ' comes back unchanged in the event args, so a caller can match overlapping calls to
            ' their replies.
            Me.InvokeAsync("wsdlGetSchedulesV2", New Object() {apiKey, GetSchedulesV2}, Me.wsdlGetSchedulesV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class posts this callback through the synchronization context that was current
        ''' when InvokeAsync ran. In a UI application the handler therefore runs on the thread that
        ''' started the call.
        ''' </summary>
        Private Sub OnwsdlGetSchedulesV2OperationCompleted(ByVal arg As Object)
            ' With no handler subscribed, the completion is dropped, along with any error in
            ' invokeArgs.Error. Subscribe to the event before starting the call to see either the
            ' result or the failure.
            If (Not (Me.wsdlGetSchedulesV2CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback the InvokeCompletedEventArgs for the call, boxed
                ' as Object. This cast restores that type so its four members can be copied into
                ' the typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are handed over as received. A handler has to check
                ' Error and Cancelled before it touches the result.
                RaiseEvent wsdlGetSchedulesV2Completed(Me, New wsdlGetSchedulesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V3 has its own request and response types, so a V2 request object can't be passed here
        ''' or the other way round.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetSchedulesV3", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSchedulesV3(ByVal apiKey As String, ByVal GetSchedulesV3 As GetSchedulesV3) As <System.Xml.Serialization.SoapElementAttribute("return")> SchedulesV3Response
            ' The V3 request travels as one structured argument after apiKey. New request fields
            ' belong in the GetSchedulesV3 type rather than in this argument array.
            Dim results() As Object = Me.Invoke("wsdlGetSchedulesV3", New Object() {apiKey, GetSchedulesV3})
            ' CType passes Nothing through unchanged. If the return part deserializes to Nothing,
            ' the caller gets Nothing here rather than an exception.
            Return CType(results(0),SchedulesV3Response)
        End Function
        
        ''' <summary>
        ''' A call started through this overload has no userState to name it. Use the longer
        ''' overload when a call may need to be singled out later, for example by CancelAsync, which
        ''' identifies a call by its userState.
        ''' </summary>
        Public Overloads Sub wsdlGetSchedulesV3Async(ByVal apiKey As String, ByVal GetSchedulesV3 As GetSchedulesV3)
            Me.wsdlGetSchedulesV3Async(apiKey, GetSchedulesV3, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class tracks pending calls by userState and refuses a value that is still in
        ''' use by another pending call. Pass a fresh object for each overlapping request.
        ''' </summary>
        Public Overloads Sub wsdlGetSchedulesV3Async(ByVal apiKey As String, ByVal GetSchedulesV3 As GetSchedulesV3, ByVal userState As Object)
            If (Me.wsdlGetSchedulesV3OperationCompleted Is Nothing) Then
                Me.wsdlGetSchedulesV3OperationCompleted = AddressOf Me.OnwsdlGetSchedulesV3OperationCompleted
            End If
            ' Only problems found before sending, such as a duplicate userState, are thrown from
            ' this call. A SOAP fault or a connection failure shows up later in the completed
            ' event's Error.
            Me.InvokeAsync("wsdlGetSchedulesV3", New Object() {apiKey, GetSchedulesV3}, Me.wsdlGetSchedulesV3OperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetSchedulesV3OperationCompleted(ByVal arg As Object)
            ' The check on the implicit event field skips building the event args when nobody
            ' listens. RaiseEvent on its own would also do nothing in that case.
            If (Not (Me.wsdlGetSchedulesV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers subscribed to wsdlGetSchedulesV3Completed see only V3 replies, and a
                ' handler on the V2 event is not told about this call.
                RaiseEvent wsdlGetSchedulesV3Completed(Me, New wsdlGetSchedulesV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the schedule calls above, this action keeps the wsdl prefix. Action URIs are
        ''' copied from the service one by one and don't follow a single pattern.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetScheduleTasks", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetScheduleTasks(ByVal apiKey As String, ByVal scheduleId As Integer, ByVal categoryId As Integer, ByVal begTime As String, ByVal endTime As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ScheduleTask()
            ' The Integer ids are value types and are always sent, with no way to leave one out.
            ' What a 0 id means is decided by the service.
            Dim results() As Object = Me.Invoke("wsdlGetScheduleTasks", New Object() {apiKey, scheduleId, categoryId, begTime, endTime, lastModified})
            ' CType does not copy the array. The caller receives the array the deserializer built,
            ' and since the proxy keeps no reference to it, the caller may change it freely.
            Return CType(results(0),ScheduleTask())
        End Function
        
        ''' <summary>
        ''' The six request values are forwarded in the same order as in the synchronous call, with
        ''' Nothing appended as userState.
        ''' </summary>
        Public Overloads Sub wsdlGetScheduleTasksAsync(ByVal apiKey As String, ByVal scheduleId As Integer, ByVal categoryId As Integer, ByVal begTime As String, ByVal endTime As String, ByVal lastModified As String)
            Me.wsdlGetScheduleTasksAsync(apiKey, scheduleId, categoryId, begTime, endTime, lastModified, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetScheduleTasksAsync(ByVal apiKey As String, ByVal scheduleId As Integer, ByVal categoryId As Integer, ByVal begTime As String, ByVal endTime As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetScheduleTasksOperationCompleted Is Nothing) Then
                Me.wsdlGetScheduleTasksOperationCompleted = AddressOf Me.OnwsdlGetScheduleTasksOperationCompleted
            End If
            ' The Integer ids are boxed into the Object array at this point. Changing the caller's
            ' variables afterwards does not change what is sent.
            Me.InvokeAsync("wsdlGetScheduleTasks", New Object() {apiKey, scheduleId, categoryId, begTime, endTime, lastModified}, Me.wsdlGetScheduleTasksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler serves the task query alone. Each InvokeAsync call carries its own
        ''' callback, and the base class sends each reply back through that callback.
        ''' </summary>
        Private Sub OnwsdlGetScheduleTasksOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetScheduleTasksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetScheduleTasksCompleted(Me, New wsdlGetScheduleTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This action also keeps the wsdl prefix. Further down, GetAgreements, GetOvertimeMethods,
        ''' GetDeletedEmployees and ReverseTransactions drop it, while the employee and skill
        ''' actions keep it. Copy each URI from the service; don't derive it from the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetShiftCategories", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetShiftCategories(ByVal apiKey As String, ByVal lastModified As String, ByVal includeTags As Boolean, ByVal includeSkills As Boolean) As <System.Xml.Serialization.SoapElementAttribute("return")> ShiftCategory()
            ' includeTags and includeSkills are Booleans, so they are always sent as true or
            ' false. There is no third value meaning "leave it to the service".
            Dim results() As Object = Me.Invoke("wsdlGetShiftCategories", New Object() {apiKey, lastModified, includeTags, includeSkills})
            Return CType(results(0),ShiftCategory())
        End Function
        
        Public Overloads Sub wsdlGetShiftCategoriesAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal includeTags As Boolean, ByVal includeSkills As Boolean)
            Me.wsdlGetShiftCategoriesAsync(apiKey, lastModified, includeTags, includeSkills, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetShiftCategoriesAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal includeTags As Boolean, ByVal includeSkills As Boolean, ByVal userState As Object)
            If (Me.wsdlGetShiftCategoriesOperationCompleted Is Nothing) Then
                Me.wsdlGetShiftCategoriesOperationCompleted = AddressOf Me.OnwsdlGetShiftCategoriesOperationCompleted
            End If
            ' lastModified goes out as the text the caller supplied, with no parsing or formatting
            ' on this side. Any check of its format can happen only on the server.
            Me.InvokeAsync("wsdlGetShiftCategories", New Object() {apiKey, lastModified, includeTags, includeSkills}, Me.wsdlGetShiftCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetShiftCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetShiftCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetShiftCategoriesCompleted(Me, New wsdlGetShiftCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action is GetAgreements without the prefix, but the Invoke call below still uses
        ''' wsdlGetAgreements. The attribute supplies the URI, while Invoke finds the method by its
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetAgreements", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetAgreements(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Agreement()
            ' The selectors sectionId, employeeId and badgeNo are all sent on every call. The
            ' client does not choose between them, so how they combine is decided by the service.
            Dim results() As Object = Me.Invoke("wsdlGetAgreements", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified})
            ' An empty array and a Nothing result both reach the caller unchanged. Code that loops
            ' over the agreements should guard against Nothing.
            Return CType(results(0),Agreement())
        End Function
        
        ''' <summary>
        ''' badgeNo is a String, unlike the two Integer ids, so it is the one selector in this call
        ''' that can be passed as Nothing.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String)
            Me.wsdlGetAgreementsAsync(apiKey, sectionId, employeeId, badgeNo, lastModified, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeping userState as the last parameter lets the short overload forward its arguments in
        ''' the same order and simply append Nothing.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetAgreementsOperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementsOperationCompleted = AddressOf Me.OnwsdlGetAgreementsOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreements", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified}, Me.wsdlGetAgreementsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetAgreementsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetAgreementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementsCompleted(Me, New wsdlGetAgreementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetOvertimeMethods takes only the key and lastModified. It has no id filter, so the size
        ''' of its reply is decided by the service alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetOvertimeMethods", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetOvertimeMethods(ByVal apiKey As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> OvertimeMethod()
            Dim results() As Object = Me.Invoke("wsdlGetOvertimeMethods", New Object() {apiKey, lastModified})
            Return CType(results(0),OvertimeMethod())
        End Function
        
        Public Overloads Sub wsdlGetOvertimeMethodsAsync(ByVal apiKey As String, ByVal lastModified As String)
            ' Nothing is passed as userState here, so the completed event reports UserState as
            ' Nothing for calls started this way.
            Me.wsdlGetOvertimeMethodsAsync(apiKey, lastModified, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetOvertimeMethodsAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetOvertimeMethodsOperationCompleted Is Nothing) Then
                Me.wsdlGetOvertimeMethodsOperationCompleted = AddressOf Me.OnwsdlGetOvertimeMethodsOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetOvertimeMethods", New Object() {apiKey, lastModified}, Me.wsdlGetOvertimeMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetOvertimeMethodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetOvertimeMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetOvertimeMethodsCompleted(Me, New wsdlGetOvertimeMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' deletedSince is the only filter and is a String, so the cut-off goes out exactly as the
        ''' caller wrote it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetDeletedEmployees", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetDeletedEmployees(ByVal apiKey As String, ByVal deletedSince As String) As <System.Xml.Serialization.SoapElementAttribute("return")> DeletedEmployee()
            Dim results() As Object = Me.Invoke("wsdlGetDeletedEmployees", New Object() {apiKey, deletedSince})
            ' The reply holds DeletedEmployee records, not Employee objects. Code that
            ' synchronizes employees has to handle this type apart from the results of
            ' wsdlGetEmployees.
            Return CType(results(0),DeletedEmployee())
        End Function
        
        Public Overloads Sub wsdlGetDeletedEmployeesAsync(ByVal apiKey As String, ByVal deletedSince As String)
            Me.wsdlGetDeletedEmployeesAsync(apiKey, deletedSince, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetDeletedEmployeesAsync(ByVal apiKey As String, ByVal deletedSince As String, ByVal userState As Object)
            If (Me.wsdlGetDeletedEmployeesOperationCompleted Is Nothing) Then
                Me.wsdlGetDeletedEmployeesOperationCompleted = AddressOf Me.OnwsdlGetDeletedEmployeesOperationCompleted
            End If
            ' The order here matches the synchronous call: the key first, then the cut-off text.
            Me.InvokeAsync("wsdlGetDeletedEmployees", New Object() {apiKey, deletedSince}, Me.wsdlGetDeletedEmployeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetDeletedEmployeesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetDeletedEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results has the same layout as the array Invoke returns, so the reply
                ' sits at index 0, as in the synchronous function.
                RaiseEvent wsdlGetDeletedEmployeesCompleted(Me, New wsdlGetDeletedEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and the result share the reverseInfo type, so the same record shape is built
        ''' for the call and read back from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/ReverseTransactions", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlReverseTransactions(ByVal apiKey As String, ByVal reverseInfos() As reverseInfo) As <System.Xml.Serialization.SoapElementAttribute("return")> reverseInfo()
            ' A Nothing array is placed in the argument list like any other value. Nothing on the
            ' client side rejects it before sending.
            Dim results() As Object = Me.Invoke("wsdlReverseTransactions", New Object() {apiKey, reverseInfos})
            ' The result is a new array built from the reply, not reverseInfos itself. Compare
            ' entries by their fields, not by reference.
            Return CType(results(0),reverseInfo())
        End Function
        
        Public Overloads Sub wsdlReverseTransactionsAsync(ByVal apiKey As String, ByVal reverseInfos() As reverseInfo)
            Me.wsdlReverseTransactionsAsync(apiKey, reverseInfos, Nothing)
        End Sub
        
        Public Overloads Sub wsdlReverseTransactionsAsync(ByVal apiKey As String, ByVal reverseInfos() As reverseInfo, ByVal userState As Object)
            If (Me.wsdlReverseTransactionsOperationCompleted Is Nothing) Then
                Me.wsdlReverseTransactionsOperationCompleted = AddressOf Me.OnwsdlReverseTransactionsOperationCompleted
            End If
            ' reverseInfos goes into the argument array by reference, not as a copy. Leave the
            ' array and its elements unchanged until the completed event fires.
            Me.InvokeAsync("wsdlReverseTransactions", New Object() {apiKey, reverseInfos}, Me.wsdlReverseTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlReverseTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlReverseTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlReverseTransactionsCompleted(Me, New wsdlReverseTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This action keeps the wsdl prefix, like wsdlGetEmployees below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEmployeesV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetEmployeesV2(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal includeNeoRoles As Boolean, ByVal neoRolesIds() As Integer, ByVal neoExtRolesIds() As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Employee()
            ' The first five arguments keep the same order as wsdlGetEmployees below, with the
            ' role arguments added at the end. Inserting a new one anywhere else would shift every
            ' later argument.
            Dim results() As Object = Me.Invoke("wsdlGetEmployeesV2", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified, includeNeoRoles, neoRolesIds, neoExtRolesIds})
            ' V2 returns the same Employee element type as wsdlGetEmployees, so a variable or
            ' routine that takes the older call's result can take this one unchanged.
            Return CType(results(0),Employee())
        End Function
        
        Public Overloads Sub wsdlGetEmployeesV2Async(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal includeNeoRoles As Boolean, ByVal neoRolesIds() As Integer, ByVal neoExtRolesIds() As String)
            ' Role ids go out as two separate lists, Integers in neoRolesIds and Strings in
            ' neoExtRolesIds, followed by Nothing as userState.
            Me.wsdlGetEmployeesV2Async(apiKey, sectionId, employeeId, badgeNo, lastModified, includeNeoRoles, neoRolesIds, neoExtRolesIds, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not part of the SOAP request. Only the first eight values go into the array
        ''' handed to InvokeAsync.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeesV2Async(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal includeNeoRoles As Boolean, ByVal neoRolesIds() As Integer, ByVal neoExtRolesIds() As String, ByVal userState As Object)
            If (Me.wsdlGetEmployeesV2OperationCompleted Is Nothing) Then
                Me.wsdlGetEmployeesV2OperationCompleted = AddressOf Me.OnwsdlGetEmployeesV2OperationCompleted
            End If
            ' includeNeoRoles travels as its own Boolean beside the two arrays. The client sends
            ' the arrays whether the flag is true or false and does not check that they agree.
            Me.InvokeAsync("wsdlGetEmployeesV2", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified, includeNeoRoles, neoRolesIds, neoExtRolesIds}, Me.wsdlGetEmployeesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetEmployeesV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetEmployeesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetEmployeesV2Completed(Me, New wsdlGetEmployeesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' wsdlGetEmployees sends the same first five values as V2 but no role arguments, so it has
        ''' no way to ask for role data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEmployees", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetEmployees(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Employee()
            Dim results() As Object = Me.Invoke("wsdlGetEmployees", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified})
            ' A Nothing reply passes through this cast unchanged, as in the other array-returning
            ' calls, so callers should check for it before looping.
            Return CType(results(0),Employee())
        End Function
        
        Public Overloads Sub wsdlGetEmployeesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String)
            Me.wsdlGetEmployeesAsync(apiKey, sectionId, employeeId, badgeNo, lastModified, Nothing)
        End Sub
        
        Public Overloads Sub wsdlGetEmployeesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetEmployeesOperationCompleted Is Nothing) Then
                Me.wsdlGetEmployeesOperationCompleted = AddressOf Me.OnwsdlGetEmployeesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetEmployees", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified}, Me.wsdlGetEmployeesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' wsdlGetEmployees and wsdlGetEmployeesV2 raise separate events even though both carry
        ''' Employee arrays, so a listener on one never sees replies to the other.
        ''' </summary>
        Private Sub OnwsdlGetEmployeesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetEmployeesCompleted(Me, New wsdlGetEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other employee calls, this one returns a single GetEmployeeSkillsResponse
        ''' object rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEmployeeSkills", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetEmployeeSkills(ByVal apiKey As String, ByVal employeeId As Integer, ByVal employeeBadgeNo As String, ByVal employeeGroupId As Integer, ByVal employeeSectionId As Integer, ByVal skillCategoryId As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> GetEmployeeSkillsResponse
            ' employeeId and employeeBadgeNo come before the group and section ids here, which is
            ' a different order from the agreement and employee calls. Keep that in mind when
            ' copying argument lists between methods.
            Dim results() As Object = Me.Invoke("wsdlGetEmployeeSkills", New Object() {apiKey, employeeId, employeeBadgeNo, employeeGroupId, employeeSectionId, skillCategoryId})
            ' Because the result is one object, Nothing here stands for the whole reply. Check it
            ' before reading any member.
            Return CType(results(0),GetEmployeeSkillsResponse)
        End Function
        
        ''' <summary>
        ''' employeeGroupId, employeeSectionId and skillCategoryId are Integers and are always sent,
        ''' so passing 0 still puts a value on the wire.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeeSkillsAsync(ByVal apiKey As String, ByVal employeeId As Integer, ByVal employeeBadgeNo As String, ByVal employeeGroupId As Integer, ByVal employeeSectionId As Integer, ByVal skillCategoryId As Integer)
            ' Like the other short overloads, this forwards Nothing as userState to the overload
            ' that takes one.
            Me.wsdlGetEmployeeSkillsAsync(apiKey, employeeId, employeeBadgeNo, employeeGroupId, employeeSectionId, skillCategoryId, Nothing)
        End Sub
        
    End Class
    
End Namespace
