' Wraps the remote SOAP RPC operations of the uri:FlexForce service as methods on the FlexForce
' client proxy. The operations cover employee skills, employee groups, districts, roles, agreement
' templates, agreements, salary compensations and eligibility rules. Most operations come as a set
' of four: a blocking function, a short Async overload that forwards Nothing as userState, a full
' Async overload, and a private completion handler that raises the operation's Completed event.
' The blocking function packs its arguments into an object array for the base Invoke and casts the
' first result element back to the declared type. The full Async overload creates a per-operation
' callback field on first use and passes it to InvokeAsync, and the base class later calls the
' handler with the outcome. Arguments travel positionally, so each array must keep the parameter
' order of the attributed method it belongs to.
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
        ''' Starts the employee-skills call without blocking. The six arguments are packed in the
        ''' service's parameter order, and userState comes back unchanged in the completion event,
        ''' so a caller can tell concurrent calls apart or cancel one through the base CancelAsync.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeeSkillsAsync(ByVal apiKey As String, ByVal employeeId As Integer, ByVal employeeBadgeNo As String, ByVal employeeGroupId As Integer, ByVal employeeSectionId As Integer, ByVal skillCategoryId As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first async call of this kind and then
            ' reused by every later call on the same proxy instance, so a Nothing field here means
            ' no such call has been started yet.
            If (Me.wsdlGetEmployeeSkillsOperationCompleted Is Nothing) Then
                Me.wsdlGetEmployeeSkillsOperationCompleted = AddressOf Me.OnwsdlGetEmployeeSkillsOperationCompleted
            End If
            ' InvokeAsync returns at once. The results, any SOAP fault or transport error, and the
            ' cancellation flag arrive later through the callback instead of being thrown here.
            Me.InvokeAsync("wsdlGetEmployeeSkills", New Object() {apiKey, employeeId, employeeBadgeNo, employeeGroupId, employeeSectionId, skillCategoryId}, Me.wsdlGetEmployeeSkillsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class once the employee-skills request has finished, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnwsdlGetEmployeeSkillsOperationCompleted(ByVal arg As Object)
            ' The hidden backing field that Visual Basic generates for the event is Nothing when
            ' no handler is subscribed. In that case the outcome is dropped without even casting
            ' arg.
            If (Not (Me.wsdlGetEmployeeSkillsCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs built by the base class, and casting it
                ' exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to the event args unconverted, so a handler
                ' should check Error and Cancelled before relying on any result.
                RaiseEvent wsdlGetEmployeeSkillsCompleted(Me, New wsdlGetEmployeeSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for employee groups. The attribute sets the SOAP action and RPC encoding
        ''' in the uri:FlexForce namespace for both request and response, and the return value is
        ''' read from the element named return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEmployeeGroups", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetEmployeeGroups(ByVal apiKey As String, ByVal groupId As Integer, ByVal sharedGroups As Boolean, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Group()
            ' Invoke finds this method's metadata by the name given, serializes the four arguments
            ' in order, and blocks until the reply arrives. A SOAP fault surfaces here as an
            ' exception.
            Dim results() As Object = Me.Invoke("wsdlGetEmployeeGroups", New Object() {apiKey, groupId, sharedGroups, lastModified})
            ' results(0) holds the deserialized return element. CType throws InvalidCastException
            ' if it is not a Group array, and a missing value simply comes back as Nothing.
            Return CType(results(0),Group())
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no userState. Calls started this way all report Nothing as their
        ''' state, so their completions cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeeGroupsAsync(ByVal apiKey As String, ByVal groupId As Integer, ByVal sharedGroups As Boolean, ByVal lastModified As String)
            Me.wsdlGetEmployeeGroupsAsync(apiKey, groupId, sharedGroups, lastModified, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern as the skills call, carrying the groupId, sharedGroups and
        ''' lastModified filters exactly as the blocking version sends them.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeeGroupsAsync(ByVal apiKey As String, ByVal groupId As Integer, ByVal sharedGroups As Boolean, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetEmployeeGroupsOperationCompleted Is Nothing) Then
                Me.wsdlGetEmployeeGroupsOperationCompleted = AddressOf Me.OnwsdlGetEmployeeGroupsOperationCompleted
            End If
            ' The argument array must match the one in the blocking call. A different order would
            ' serialize values into the wrong SOAP parameters.
            Me.InvokeAsync("wsdlGetEmployeeGroups", New Object() {apiKey, groupId, sharedGroups, lastModified}, Me.wsdlGetEmployeeGroupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetEmployeeGroupsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed response is discarded, so async callers must
            ' attach wsdlGetEmployeeGroupsCompleted before starting the call.
            If (Not (Me.wsdlGetEmployeeGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetEmployeeGroupsCompleted(Me, New wsdlGetEmployeeGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking district lookup. Only apiKey and lastModified are sent, and lastModified goes
        ''' out as the caller's string with no parsing or formatting on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetDistricts", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetDistricts(ByVal apiKey As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> District()
            Dim results() As Object = Me.Invoke("wsdlGetDistricts", New Object() {apiKey, lastModified})
            ' Casts the reply to a District array. A reply of a different type fails here with
            ' InvalidCastException rather than later.
            Return CType(results(0),District())
        End Function
        
        Public Overloads Sub wsdlGetDistrictsAsync(ByVal apiKey As String, ByVal lastModified As String)
            Me.wsdlGetDistrictsAsync(apiKey, lastModified, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async district lookup. The shared callback field is set once, and every call passes its
        ''' own userState to tell results apart.
        ''' </summary>
        Public Overloads Sub wsdlGetDistrictsAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetDistrictsOperationCompleted Is Nothing) Then
                Me.wsdlGetDistrictsOperationCompleted = AddressOf Me.OnwsdlGetDistrictsOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetDistricts", New Object() {apiKey, lastModified}, Me.wsdlGetDistrictsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetDistrictsOperationCompleted(ByVal arg As Object)
            ' Skips the event args allocation and the raise entirely when nobody listens to
            ' wsdlGetDistrictsCompleted.
            If (Not (Me.wsdlGetDistrictsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetDistrictsCompleted(Me, New wsdlGetDistrictsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Role lookup takes only the API key, so there is no filter argument and the reply holds
        ''' whatever roles the service returns for that key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetRoles", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetRoles(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Role()
            ' A one-element argument array, because apiKey is the only parameter in the attributed
            ' signature.
            Dim results() As Object = Me.Invoke("wsdlGetRoles", New Object() {apiKey})
            Return CType(results(0),Role())
        End Function
        
        Public Overloads Sub wsdlGetRolesAsync(ByVal apiKey As String)
            Me.wsdlGetRolesAsync(apiKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async role lookup. Completion is reported through wsdlGetRolesCompleted, with the
        ''' userState given here.
        ''' </summary>
        Public Overloads Sub wsdlGetRolesAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetRolesOperationCompleted Is Nothing) Then
                Me.wsdlGetRolesOperationCompleted = AddressOf Me.OnwsdlGetRolesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetRoles", New Object() {apiKey}, Me.wsdlGetRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetRolesOperationCompleted(ByVal arg As Object)
            ' Handlers added after the call started still receive the event, because the
            ' subscription check happens only when the response arrives.
            If (Not (Me.wsdlGetRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetRolesCompleted(Me, New wsdlGetRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Agreement templates are filtered by agreementTemplateId and lastModified, both sent
        ''' exactly as given, with no local checks on their values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetAgreementTemplates", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetAgreementTemplates(ByVal apiKey As String, ByVal agreementTemplateId As Integer, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> AgreementTemplate()
            ' Parameter order is apiKey, agreementTemplateId, lastModified, matching the declared
            ' signature above.
            Dim results() As Object = Me.Invoke("wsdlGetAgreementTemplates", New Object() {apiKey, agreementTemplateId, lastModified})
            Return CType(results(0),AgreementTemplate())
        End Function
        
        Public Overloads Sub wsdlGetAgreementTemplatesAsync(ByVal apiKey As String, ByVal agreementTemplateId As Integer, ByVal lastModified As String)
            Me.wsdlGetAgreementTemplatesAsync(apiKey, agreementTemplateId, lastModified, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async template lookup. It mirrors the blocking call's three arguments and adds userState
        ''' for correlation.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementTemplatesAsync(ByVal apiKey As String, ByVal agreementTemplateId As Integer, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetAgreementTemplatesOperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementTemplatesOperationCompleted = AddressOf Me.OnwsdlGetAgreementTemplatesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreementTemplates", New Object() {apiKey, agreementTemplateId, lastModified}, Me.wsdlGetAgreementTemplatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetAgreementTemplatesOperationCompleted(ByVal arg As Object)
            ' The event args receive Results, Error, Cancelled and UserState from the base class
            ' without change.
            If (Not (Me.wsdlGetAgreementTemplatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementTemplatesCompleted(Me, New wsdlGetAgreementTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action here is uri:FlexForce/GetAgreementsV2, without the wsdl prefix the other
        ''' operations use, while Invoke below is given the proxy method name wsdlGetAgreementsV2.
        ''' Invoke uses that name only to find this method's metadata, so the string and the method
        ''' name have to be changed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetAgreementsV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetAgreementsV2(ByVal apiKey As String, ByVal GetAgreementsV2 As GetAgreementsV2) As <System.Xml.Serialization.SoapElementAttribute("return")> AgreementsV2Response
            ' The whole GetAgreementsV2 request object is serialized as a single parameter after
            ' apiKey, so its filter fields travel inside that object rather than as separate
            ' arguments.
            Dim results() As Object = Me.Invoke("wsdlGetAgreementsV2", New Object() {apiKey, GetAgreementsV2})
            ' Returns one AgreementsV2Response object rather than an array, unlike most other
            ' calls here.
            Return CType(results(0),AgreementsV2Response)
        End Function
        
        Public Overloads Sub wsdlGetAgreementsV2Async(ByVal apiKey As String, ByVal GetAgreementsV2 As GetAgreementsV2)
            Me.wsdlGetAgreementsV2Async(apiKey, GetAgreementsV2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async agreements call. The request object is captured in the argument array when the
        ''' call starts, and the completion arrives through wsdlGetAgreementsV2Completed.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementsV2Async(ByVal apiKey As String, ByVal GetAgreementsV2 As GetAgreementsV2, ByVal userState As Object)
            If (Me.wsdlGetAgreementsV2OperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementsV2OperationCompleted = AddressOf Me.OnwsdlGetAgreementsV2OperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreementsV2", New Object() {apiKey, GetAgreementsV2}, Me.wsdlGetAgreementsV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetAgreementsV2OperationCompleted(ByVal arg As Object)
            ' Without a subscriber to wsdlGetAgreementsV2Completed, the AgreementsV2Response from
            ' an async call is never surfaced.
            If (Not (Me.wsdlGetAgreementsV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementsV2Completed(Me, New wsdlGetAgreementsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the salary compensations to delete as one encoded array and returns a
        ''' SalaryCompensation array from the service. This code does not compare that array with
        ''' the input, so what its items represent is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlDeleteSalaryCompensations", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlDeleteSalaryCompensations(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation) As <System.Xml.Serialization.SoapElementAttribute("return")> SalaryCompensation()
            ' An empty or Nothing array is passed on as is, with no local check before the request
            ' is sent.
            Dim results() As Object = Me.Invoke("wsdlDeleteSalaryCompensations", New Object() {apiKey, salaryCompensations})
            Return CType(results(0),SalaryCompensation())
        End Function
        
        Public Overloads Sub wsdlDeleteSalaryCompensationsAsync(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation)
            Me.wsdlDeleteSalaryCompensationsAsync(apiKey, salaryCompensations, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async delete. The compensations array is referenced from the argument array until
        ''' serialization, so the caller should not change it while the call is running.
        ''' </summary>
        Public Overloads Sub wsdlDeleteSalaryCompensationsAsync(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation, ByVal userState As Object)
            If (Me.wsdlDeleteSalaryCompensationsOperationCompleted Is Nothing) Then
                Me.wsdlDeleteSalaryCompensationsOperationCompleted = AddressOf Me.OnwsdlDeleteSalaryCompensationsOperationCompleted
            End If
            Me.InvokeAsync("wsdlDeleteSalaryCompensations", New Object() {apiKey, salaryCompensations}, Me.wsdlDeleteSalaryCompensationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlDeleteSalaryCompensationsOperationCompleted(ByVal arg As Object)
            ' Delete completions go only to wsdlDeleteSalaryCompensationsCompleted, with the
            ' returned array still held in Results.
            If (Not (Me.wsdlDeleteSalaryCompensationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlDeleteSalaryCompensationsCompleted(Me, New wsdlDeleteSalaryCompensationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update of salary compensations. It has the same shape as the delete: one encoded array
        ''' goes in, and a SalaryCompensation array comes back for the caller to inspect.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateSalaryCompensations", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateSalaryCompensations(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation) As <System.Xml.Serialization.SoapElementAttribute("return")> SalaryCompensation()
            ' The argument order is apiKey then the array, identical to the delete call, and only
            ' the operation name differs.
            Dim results() As Object = Me.Invoke("wsdlUpdateSalaryCompensations", New Object() {apiKey, salaryCompensations})
            Return CType(results(0),SalaryCompensation())
        End Function
        
        Public Overloads Sub wsdlUpdateSalaryCompensationsAsync(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation)
            Me.wsdlUpdateSalaryCompensationsAsync(apiKey, salaryCompensations, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async update. It uses its own callback field, so updates and deletes running at the same
        ''' time report through separate events.
        ''' </summary>
        Public Overloads Sub wsdlUpdateSalaryCompensationsAsync(ByVal apiKey As String, ByVal salaryCompensations() As SalaryCompensation, ByVal userState As Object)
            If (Me.wsdlUpdateSalaryCompensationsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateSalaryCompensationsOperationCompleted = AddressOf Me.OnwsdlUpdateSalaryCompensationsOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateSalaryCompensations", New Object() {apiKey, salaryCompensations}, Me.wsdlUpdateSalaryCompensationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateSalaryCompensationsOperationCompleted(ByVal arg As Object)
            ' Update completions are raised only to subscribers of
            ' wsdlUpdateSalaryCompensationsCompleted.
            If (Not (Me.wsdlUpdateSalaryCompensationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateSalaryCompensationsCompleted(Me, New wsdlUpdateSalaryCompensationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads salary compensations with only the API key, so no filter or lastModified argument
        ''' is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetSalaryCompensations", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSalaryCompensations(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> SalaryCompensation()
            Dim results() As Object = Me.Invoke("wsdlGetSalaryCompensations", New Object() {apiKey})
            ' A missing return element comes back as Nothing rather than as an empty array, so
            ' callers should handle both.
            Return CType(results(0),SalaryCompensation())
        End Function
        
        Public Overloads Sub wsdlGetSalaryCompensationsAsync(ByVal apiKey As String)
            Me.wsdlGetSalaryCompensationsAsync(apiKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async read of salary compensations. It follows the same lazy callback setup and
        ''' userState pass-through as the other async overloads.
        ''' </summary>
        Public Overloads Sub wsdlGetSalaryCompensationsAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetSalaryCompensationsOperationCompleted Is Nothing) Then
                Me.wsdlGetSalaryCompensationsOperationCompleted = AddressOf Me.OnwsdlGetSalaryCompensationsOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetSalaryCompensations", New Object() {apiKey}, Me.wsdlGetSalaryCompensationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetSalaryCompensationsOperationCompleted(ByVal arg As Object)
            ' Raises wsdlGetSalaryCompensationsCompleted only when at least one handler is
            ' attached.
            If (Not (Me.wsdlGetSalaryCompensationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetSalaryCompensationsCompleted(Me, New wsdlGetSalaryCompensationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads eligibility rules using the API key alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEligibilityRules", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetEligibilityRules(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> EligibilityRule()
            Dim results() As Object = Me.Invoke("wsdlGetEligibilityRules", New Object() {apiKey})
            ' Casts the first result to an EligibilityRule array, the same element type that the
            ' update and delete calls below send and return.
            Return CType(results(0),EligibilityRule())
        End Function
        
        Public Overloads Sub wsdlGetEligibilityRulesAsync(ByVal apiKey As String)
            Me.wsdlGetEligibilityRulesAsync(apiKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async eligibility-rule read. Its completion is delivered through
        ''' wsdlGetEligibilityRulesCompleted.
        ''' </summary>
        Public Overloads Sub wsdlGetEligibilityRulesAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetEligibilityRulesOperationCompleted Is Nothing) Then
                Me.wsdlGetEligibilityRulesOperationCompleted = AddressOf Me.OnwsdlGetEligibilityRulesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetEligibilityRules", New Object() {apiKey}, Me.wsdlGetEligibilityRulesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetEligibilityRulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetEligibilityRulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetEligibilityRulesCompleted(Me, New wsdlGetEligibilityRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the changed eligibility rules as one encoded array and returns the service's
        ''' EligibilityRule array, which is passed straight through without being compared to the
        ''' input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateEligibilityRules", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateEligibilityRules(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule) As <System.Xml.Serialization.SoapElementAttribute("return")> EligibilityRule()
            ' The eligibilityRules array is serialized in full when the request is sent, so its
            ' contents at call time are what the service receives.
            Dim results() As Object = Me.Invoke("wsdlUpdateEligibilityRules", New Object() {apiKey, eligibilityRules})
            Return CType(results(0),EligibilityRule())
        End Function
        
        Public Overloads Sub wsdlUpdateEligibilityRulesAsync(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule)
            Me.wsdlUpdateEligibilityRulesAsync(apiKey, eligibilityRules, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async rule update with the standard lazily bound callback and userState correlation.
        ''' </summary>
        Public Overloads Sub wsdlUpdateEligibilityRulesAsync(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule, ByVal userState As Object)
            If (Me.wsdlUpdateEligibilityRulesOperationCompleted Is Nothing) Then
                Me.wsdlUpdateEligibilityRulesOperationCompleted = AddressOf Me.OnwsdlUpdateEligibilityRulesOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateEligibilityRules", New Object() {apiKey, eligibilityRules}, Me.wsdlUpdateEligibilityRulesOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateEligibilityRulesOperationCompleted(ByVal arg As Object)
            ' Update completions reach only subscribers of wsdlUpdateEligibilityRulesCompleted,
            ' and with none attached the reply is discarded.
            If (Not (Me.wsdlUpdateEligibilityRulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateEligibilityRulesCompleted(Me, New wsdlUpdateEligibilityRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking delete of eligibility rules. Like the salary-compensation delete, the input
        ''' array goes out as one encoded parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlDeleteEligibilityRules", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlDeleteEligibilityRules(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule) As <System.Xml.Serialization.SoapElementAttribute("return")> EligibilityRule()
            ' Invoke blocks until the reply arrives and throws on a SOAP fault, so a failed delete
            ' surfaces here as an exception.
            Dim results() As Object = Me.Invoke("wsdlDeleteEligibilityRules", New Object() {apiKey, eligibilityRules})
            ' The reply is cast back to an EligibilityRule array, and a reply of any other type
            ' raises InvalidCastException.
            Return CType(results(0),EligibilityRule())
        End Function
        
    End Class
    
End Namespace
