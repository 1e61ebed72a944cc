' Client-side SOAP RPC calls to the FlexForce service for text items, roles, groups, shifts, mail,
' employee attachments, error messages, skills, employee moves and schedule-request denial. Each
' operation has a blocking form and an asynchronous form. The blocking form passes the apiKey and
' arguments to the base Invoke and casts the first result element to the declared return type. The
' asynchronous form passes the same arguments to InvokeAsync with a callback delegate that is
' stored in a field on first use; when the request ends, that callback repackages results, error,
' cancellation flag and userState into an event-args object and raises the operation's completed
' event. The name string given to Invoke and InvokeAsync must match the attributed method's name,
' because the base class looks up the SOAP metadata by that name.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetTextItems", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetTextItems(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> GetTextItem()
            ' Invoke blocks until the response arrives. A server-side SOAP error surfaces as a
            ' SoapException and a transport failure as a WebException, so callers must catch both
            ' rather than test the result. The returned array holds the RPC return value first,
            ' followed by any by-reference values; no operation here has any.
            Dim results() As Object = Me.Invoke("wsdlGetTextItems", New Object() {apiKey})
            ' A missing return value casts to Nothing, so callers must handle a null array. A
            ' return of another type throws InvalidCastException here rather than in the caller.
            Return CType(results(0),GetTextItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetTextItemsAsync(ByVal apiKey As String)
            ' Forwards with Nothing as userState, so the completed event cannot tell this call
            ' apart from other calls to the same operation. Use the userState overload when
            ' several may be outstanding.
            Me.wsdlGetTextItemsAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetTextItemsAsync(ByVal apiKey As String, ByVal userState As Object)
            ' The callback delegate is created once and kept in a field, so every later async call
            ' of this operation reuses the same delegate instance.
            If (Me.wsdlGetTextItemsOperationCompleted Is Nothing) Then
                Me.wsdlGetTextItemsOperationCompleted = AddressOf Me.OnwsdlGetTextItemsOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later runs the stored callback through
            ' the synchronization context captured at this call, so in a UI app handlers run on
            ' the thread that started the request.
            Me.InvokeAsync("wsdlGetTextItems", New Object() {apiKey}, Me.wsdlGetTextItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion data typed as Object; it is only meaningful when
        ''' passed in by InvokeAsync.
        ''' </summary>
        Private Sub OnwsdlGetTextItemsOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field, which Visual Basic names after the event
            ' plus "Event". With no subscriber, nothing is built or raised, and the outcome,
            ' including any error, is dropped.
            If (Not (Me.wsdlGetTextItemsCompletedEvent) Is Nothing) Then
                ' This cast throws if anything other than an InvokeCompletedEventArgs arrives, so
                ' the method must stay wired only to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A handler must
                ' check Error and Cancelled before trusting the results.
                RaiseEvent wsdlGetTextItemsCompleted(Me, New wsdlGetTextItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetNeoRoles", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetNeoRoles(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> NeoRole()
            ' The SOAPAction sent is the attribute's "uri:FlexForce/GetNeoRoles", while the lookup
            ' string here keeps the wsdl prefix. The two are independent, and changing either one
            ' alone breaks the call in a different way.
            Dim results() As Object = Me.Invoke("wsdlGetNeoRoles", New Object() {apiKey})
            ' Yields the role array from the response, or Nothing if the response holds no return
            ' value.
            Return CType(results(0),NeoRole())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetNeoRolesAsync(ByVal apiKey As String)
            ' Convenience overload with no caller state, matching the text-items pattern.
            Me.wsdlGetNeoRolesAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetNeoRolesAsync(ByVal apiKey As String, ByVal userState As Object)
            ' Same lazy caching as the other operations. Without it, InvokeAsync would get Nothing
            ' as its callback and the completed event would never fire.
            If (Me.wsdlGetNeoRolesOperationCompleted Is Nothing) Then
                Me.wsdlGetNeoRolesOperationCompleted = AddressOf Me.OnwsdlGetNeoRolesOperationCompleted
            End If
            ' Only the apiKey is sent. The request carries no filter, so the server decides which
            ' roles come back.
            Me.InvokeAsync("wsdlGetNeoRoles", New Object() {apiKey}, Me.wsdlGetNeoRolesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion path for roles mirrors the text-items one. Only the event and its args
        ''' type differ.
        ''' </summary>
        Private Sub OnwsdlGetNeoRolesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetNeoRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag becomes true after the base CancelAsync is called with this
                ' call's userState.
                RaiseEvent wsdlGetNeoRolesCompleted(Me, New wsdlGetNeoRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetNeoGroups", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetNeoGroups(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> NeoGroup()
            ' Like the role query, the action URI drops the wsdl prefix that the method name
            ' carries.
            Dim results() As Object = Me.Invoke("wsdlGetNeoGroups", New Object() {apiKey})
            Return CType(results(0),NeoGroup())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetNeoGroupsAsync(ByVal apiKey As String)
            ' Passes Nothing as state; see the explicit-state overload for telling concurrent
            ' calls apart.
            Me.wsdlGetNeoGroupsAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetNeoGroupsAsync(ByVal apiKey As String, ByVal userState As Object)
            ' The field caches the delegate per client instance, so separate FlexForce objects do
            ' not share callbacks.
            If (Me.wsdlGetNeoGroupsOperationCompleted Is Nothing) Then
                Me.wsdlGetNeoGroupsOperationCompleted = AddressOf Me.OnwsdlGetNeoGroupsOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetNeoGroups", New Object() {apiKey}, Me.wsdlGetNeoGroupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished group request, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnwsdlGetNeoGroupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetNeoGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetNeoGroupsCompleted(Me, New wsdlGetNeoGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/UpdateShifts", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateShifts(ByVal apiKey As String, ByVal Shifts() As Shift) As <System.Xml.Serialization.SoapElementAttribute("return")> Shift()
            ' The object array must list arguments in the same order and count as the method's
            ' parameters, because they are serialized into the request by position. Here the
            ' apiKey goes first, then the shift array.
            Dim results() As Object = Me.Invoke("wsdlUpdateShifts", New Object() {apiKey, Shifts})
            ' The returned shift array is newly built from the response, not the array passed in.
            ' Any values the server assigns appear only in the return value.
            Return CType(results(0),Shift())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateShiftsAsync(ByVal apiKey As String, ByVal Shifts() As Shift)
            ' Forwards the same shift array reference. Changing that array before the request is
            ' serialized changes what is sent.
            Me.wsdlUpdateShiftsAsync(apiKey, Shifts, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateShiftsAsync(ByVal apiKey As String, ByVal Shifts() As Shift, ByVal userState As Object)
            If (Me.wsdlUpdateShiftsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateShiftsOperationCompleted = AddressOf Me.OnwsdlUpdateShiftsOperationCompleted
            End If
            ' Builds the argument array just as the blocking call does, so both paths send
            ' identical requests.
            Me.InvokeAsync("wsdlUpdateShifts", New Object() {apiKey, Shifts}, Me.wsdlUpdateShiftsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateShiftsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateShiftsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the updated shifts from the event args, not from the array it
                ' passed in.
                RaiseEvent wsdlUpdateShiftsCompleted(Me, New wsdlUpdateShiftsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlservices/SendQmail", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlSendQmail(ByVal apiKey As String, ByVal mail() As Mail) As <System.Xml.Serialization.SoapElementAttribute("return")> Mail()
            ' This action URI has an extra "wsdlservices" path segment that the other operations
            ' lack; the server matches on it, so keep it as is.
            Dim results() As Object = Me.Invoke("wsdlSendQmail", New Object() {apiKey, mail})
            ' Mail items come back as a new array built from the response, positionally matching
            ' nothing the code enforces.
            Return CType(results(0),Mail())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlSendQmailAsync(ByVal apiKey As String, ByVal mail() As Mail)
            ' Forwards without state. Each send still goes out even if an earlier one is still
            ' pending.
            Me.wsdlSendQmailAsync(apiKey, mail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlSendQmailAsync(ByVal apiKey As String, ByVal mail() As Mail, ByVal userState As Object)
            If (Me.wsdlSendQmailOperationCompleted Is Nothing) Then
                Me.wsdlSendQmailOperationCompleted = AddressOf Me.OnwsdlSendQmailOperationCompleted
            End If
            ' The mail array is captured in the argument array at call time and serialized later
            ' on the async path.
            Me.InvokeAsync("wsdlSendQmail", New Object() {apiKey, mail}, Me.wsdlSendQmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlSendQmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlSendQmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlSendQmailCompleted(Me, New wsdlSendQmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/UpdateEmployeeAttachments", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateEmployeeAttachments(ByVal apiKey As String, ByVal employees() As EmployeeAttachment) As <System.Xml.Serialization.SoapElementAttribute("return")> EmployeeAttachment()
            ' Attachments travel inside the employee records, so the whole array is serialized
            ' into one request body.
            Dim results() As Object = Me.Invoke("wsdlUpdateEmployeeAttachments", New Object() {apiKey, employees})
            Return CType(results(0),EmployeeAttachment())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateEmployeeAttachmentsAsync(ByVal apiKey As String, ByVal employees() As EmployeeAttachment)
            ' Caller-state-free overload for attachment updates.
            Me.wsdlUpdateEmployeeAttachmentsAsync(apiKey, employees, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateEmployeeAttachmentsAsync(ByVal apiKey As String, ByVal employees() As EmployeeAttachment, ByVal userState As Object)
            If (Me.wsdlUpdateEmployeeAttachmentsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateEmployeeAttachmentsOperationCompleted = AddressOf Me.OnwsdlUpdateEmployeeAttachmentsOperationCompleted
            End If
            ' Uses the same argument order as the blocking call: the apiKey, then the employee
            ' array.
            Me.InvokeAsync("wsdlUpdateEmployeeAttachments", New Object() {apiKey, employees}, Me.wsdlUpdateEmployeeAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateEmployeeAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateEmployeeAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The attachment results reach the handler only through these event args.
                RaiseEvent wsdlUpdateEmployeeAttachmentsCompleted(Me, New wsdlUpdateEmployeeAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetErrorMessages", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetErrorMessages(ByVal apiKey As String, ByVal wsdlServiceName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ErrorMessage()
            ' Sends two strings. The second names the service whose messages are wanted, so the
            ' same call serves every service.
            Dim results() As Object = Me.Invoke("wsdlGetErrorMessages", New Object() {apiKey, wsdlServiceName})
            Return CType(results(0),ErrorMessage())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetErrorMessagesAsync(ByVal apiKey As String, ByVal wsdlServiceName As String)
            ' Forwards the service name unchanged, with no caller state.
            Me.wsdlGetErrorMessagesAsync(apiKey, wsdlServiceName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetErrorMessagesAsync(ByVal apiKey As String, ByVal wsdlServiceName As String, ByVal userState As Object)
            If (Me.wsdlGetErrorMessagesOperationCompleted Is Nothing) Then
                Me.wsdlGetErrorMessagesOperationCompleted = AddressOf Me.OnwsdlGetErrorMessagesOperationCompleted
            End If
            ' Both strings are boxed into one argument array in parameter order.
            Me.InvokeAsync("wsdlGetErrorMessages", New Object() {apiKey, wsdlServiceName}, Me.wsdlGetErrorMessagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetErrorMessagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetErrorMessagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the message array for the service name given at the call.
                RaiseEvent wsdlGetErrorMessagesCompleted(Me, New wsdlGetErrorMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetSkillCategories", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSkillCategories(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> SkillCategory()
            ' Takes only the apiKey and returns every category the server sends, as an array.
            Dim results() As Object = Me.Invoke("wsdlGetSkillCategories", New Object() {apiKey})
            Return CType(results(0),SkillCategory())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSkillCategoriesAsync(ByVal apiKey As String)
            ' Overload without state for the category query.
            Me.wsdlGetSkillCategoriesAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSkillCategoriesAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetSkillCategoriesOperationCompleted Is Nothing) Then
                Me.wsdlGetSkillCategoriesOperationCompleted = AddressOf Me.OnwsdlGetSkillCategoriesOperationCompleted
            End If
            ' The request is queued on the base class's async machinery and returns before any
            ' network work completes.
            Me.InvokeAsync("wsdlGetSkillCategories", New Object() {apiKey}, Me.wsdlGetSkillCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetSkillCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetSkillCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetSkillCategoriesCompleted(Me, New wsdlGetSkillCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateSkills", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateSkills(ByVal apiKey As String, ByVal SkillItems() As SkillItem) As <System.Xml.Serialization.SoapElementAttribute("return")> SkillItem()
            ' Sends the skill items and returns the server's version of them as a new array.
            Dim results() As Object = Me.Invoke("wsdlUpdateSkills", New Object() {apiKey, SkillItems})
            Return CType(results(0),SkillItem())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateSkillsAsync(ByVal apiKey As String, ByVal SkillItems() As SkillItem)
            ' Passes the skill array through untouched, together with a null userState.
            Me.wsdlUpdateSkillsAsync(apiKey, SkillItems, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateSkillsAsync(ByVal apiKey As String, ByVal SkillItems() As SkillItem, ByVal userState As Object)
            If (Me.wsdlUpdateSkillsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateSkillsOperationCompleted = AddressOf Me.OnwsdlUpdateSkillsOperationCompleted
            End If
            ' Shares the argument layout with the blocking call above it.
            Me.InvokeAsync("wsdlUpdateSkills", New Object() {apiKey, SkillItems}, Me.wsdlUpdateSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per completed skill update, carrying any error the call hit.
                RaiseEvent wsdlUpdateSkillsCompleted(Me, New wsdlUpdateSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateEmployeeSkills", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateEmployeeSkills(ByVal apiKey As String, ByVal skills() As UpdateEmployeeSkill) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateEmployeeSkill()
            ' Follows the same update pattern as skills, but for per-employee skill records.
            Dim results() As Object = Me.Invoke("wsdlUpdateEmployeeSkills", New Object() {apiKey, skills})
            Return CType(results(0),UpdateEmployeeSkill())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateEmployeeSkillsAsync(ByVal apiKey As String, ByVal skills() As UpdateEmployeeSkill)
            ' Forwards with Nothing as state.
            Me.wsdlUpdateEmployeeSkillsAsync(apiKey, skills, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateEmployeeSkillsAsync(ByVal apiKey As String, ByVal skills() As UpdateEmployeeSkill, ByVal userState As Object)
            If (Me.wsdlUpdateEmployeeSkillsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateEmployeeSkillsOperationCompleted = AddressOf Me.OnwsdlUpdateEmployeeSkillsOperationCompleted
            End If
            ' The argument order must stay the apiKey, then the skills array, to match the method
            ' signature.
            Me.InvokeAsync("wsdlUpdateEmployeeSkills", New Object() {apiKey, skills}, Me.wsdlUpdateEmployeeSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateEmployeeSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateEmployeeSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateEmployeeSkillsCompleted(Me, New wsdlUpdateEmployeeSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlMoveEmployees", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlMoveEmployees(ByVal apiKey As String, ByVal moveEmployees() As moveEmployee) As <System.Xml.Serialization.SoapElementAttribute("return")> moveEmployee()
            ' The move records are sent as one array, and the server's per-record results come
            ' back in the returned array.
            Dim results() As Object = Me.Invoke("wsdlMoveEmployees", New Object() {apiKey, moveEmployees})
            Return CType(results(0),moveEmployee())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlMoveEmployeesAsync(ByVal apiKey As String, ByVal moveEmployees() As moveEmployee)
            ' Forwards the move array and a null state.
            Me.wsdlMoveEmployeesAsync(apiKey, moveEmployees, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlMoveEmployeesAsync(ByVal apiKey As String, ByVal moveEmployees() As moveEmployee, ByVal userState As Object)
            If (Me.wsdlMoveEmployeesOperationCompleted Is Nothing) Then
                Me.wsdlMoveEmployeesOperationCompleted = AddressOf Me.OnwsdlMoveEmployeesOperationCompleted
            End If
            ' Same positional argument layout as the blocking move call.
            Me.InvokeAsync("wsdlMoveEmployees", New Object() {apiKey, moveEmployees}, Me.wsdlMoveEmployeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlMoveEmployeesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlMoveEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the move results or the error to subscribers on the captured context.
                RaiseEvent wsdlMoveEmployeesCompleted(Me, New wsdlMoveEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlScheduleRequestDeny", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlScheduleRequestDeny(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest) As <System.Xml.Serialization.SoapElementAttribute("return")> scheduleRequestResponse
            ' Unlike the other operations, this sends a single request object and gets a single
            ' response object back, not arrays.
            Dim results() As Object = Me.Invoke("wsdlScheduleRequestDeny", New Object() {apiKey, scheduleRequest})
            ' Casts to the single response type; an empty return yields Nothing.
            Return CType(results(0),scheduleRequestResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlScheduleRequestDenyAsync(ByVal apiKey As String, ByVal scheduleRequest As scheduleRequest)
            ' Forwards to the overload that takes caller state, passing Nothing.
            Me.wsdlScheduleRequestDenyAsync(apiKey, scheduleRequest, Nothing)
        End Sub
        
    End Class
    
End Namespace
