' Wraps remote SOAP operations on bank holidays, absences, leaves, agreement templates, agreement
' info, employees and portraits as methods of a SoapHttpClientProtocol client. Each operation
' follows one path. A blocking method hands its arguments, in parameter order, to Invoke and casts
' the first result. An Async pair hands the same operation name and arguments to InvokeAsync with
' a lazily cached completion delegate. A private handler then turns the InvokeCompletedEventArgs
' into a typed Completed event. The name string ties these parts together, because Invoke and
' InvokeAsync use it to find the SOAP metadata of the method with that name in this class.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService

    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' This overload passes Nothing as userState. Concurrent calls made through it cannot be
        ''' told apart in the Completed handler, and CancelAsync cannot target them one by one.
        ''' </summary>
        Public Overloads Sub wsdlDeleteEligibilityRulesAsync(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule)
            Me.wsdlDeleteEligibilityRulesAsync(apiKey, eligibilityRules, Nothing)
        End Sub

        Public Overloads Sub wsdlDeleteEligibilityRulesAsync(ByVal apiKey As String, ByVal eligibilityRules() As EligibilityRule, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field so later calls
            ' reuse it. It must be assigned before InvokeAsync runs, because InvokeAsync receives
            ' the field's current value as its callback.
            If (Me.wsdlDeleteEligibilityRulesOperationCompleted Is Nothing) Then
                Me.wsdlDeleteEligibilityRulesOperationCompleted = AddressOf Me.OnwsdlDeleteEligibilityRulesOperationCompleted
            End If
            ' InvokeAsync runs the callback through the synchronization context captured at this
            ' call, so in a UI application the Completed event is raised on the calling thread.
            ' The array order must match the parameter order of the method this name refers to.
            Me.InvokeAsync("wsdlDeleteEligibilityRules", New Object() {apiKey, eligibilityRules}, Me.wsdlDeleteEligibilityRulesOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlDeleteEligibilityRulesOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed to the event, the reply and any error are dropped silently.
            ' A failed asynchronous call therefore goes unnoticed unless a handler is attached
            ' before the call completes.
            If (Not (Me.wsdlDeleteEligibilityRulesCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for every completion routed through the delegate above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' When Error is set or Cancelled is true, Results carries no usable reply.
                RaiseEvent wsdlDeleteEligibilityRulesCompleted(Me, New wsdlDeleteEligibilityRulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The attribute makes this an RPC-style SOAP call. The first argument becomes the SOAP
        ''' action, and the request and response wrappers use the uri:FlexForce namespace. The
        ''' SoapElementAttribute on the return type names the returned part "return".
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateStandardBankHolidays", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlUpdateStandardBankHolidays(ByVal apiKey As String, ByVal bankHolidays() As standardBankHoliday) As <System.Xml.Serialization.SoapElementAttribute("return")> standardBankHoliday()
            ' Invoke blocks until the reply arrives. A server fault surfaces as a SoapException
            ' and a transport failure as a WebException. The string must equal this method's own
            ' name, or the metadata lookup fails.
            Dim results() As Object = Me.Invoke("wsdlUpdateStandardBankHolidays", New Object() {apiKey, bankHolidays})
            ' The single return part sits at index 0. CType passes Nothing through unchanged, so
            ' callers should handle a Nothing array as well as an empty one.
            Return CType(results(0), standardBankHoliday())
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState, with the same limits on telling concurrent calls
        ''' apart as the other state-less overloads.
        ''' </summary>
        Public Overloads Sub wsdlUpdateStandardBankHolidaysAsync(ByVal apiKey As String, ByVal bankHolidays() As standardBankHoliday)
            Me.wsdlUpdateStandardBankHolidaysAsync(apiKey, bankHolidays, Nothing)
        End Sub

        Public Overloads Sub wsdlUpdateStandardBankHolidaysAsync(ByVal apiKey As String, ByVal bankHolidays() As standardBankHoliday, ByVal userState As Object)
            ' The handler delegate is created once per proxy instance, so repeated asynchronous
            ' updates share one delegate.
            If (Me.wsdlUpdateStandardBankHolidaysOperationCompleted Is Nothing) Then
                Me.wsdlUpdateStandardBankHolidaysOperationCompleted = AddressOf Me.OnwsdlUpdateStandardBankHolidaysOperationCompleted
            End If
            ' Uses the same operation name as the blocking update, so both variants share one set
            ' of SOAP metadata and serialize the holiday array the same way.
            Me.InvokeAsync("wsdlUpdateStandardBankHolidays", New Object() {apiKey, bankHolidays}, Me.wsdlUpdateStandardBankHolidaysOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlUpdateStandardBankHolidaysOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned holidays are discarded.
            If (Not (Me.wsdlUpdateStandardBankHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments take the raw Results array; the holiday array is the
                ' first element of that array.
                RaiseEvent wsdlUpdateStandardBankHolidaysCompleted(Me, New wsdlUpdateStandardBankHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAP action here starts with a lower-case "get", and the method name matches it. Any
        ''' rename must keep the strings passed to Invoke and InvokeAsync in step with the method
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlgetStandardBankHolidays", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlgetStandardBankHolidays(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String) As <System.Xml.Serialization.SoapElementAttribute("return")> standardBankHoliday()
            ' fromDate and toDate travel as plain strings with no parsing or checking here, so
            ' their format is whatever the service accepts. An unsuitable value only shows up as a
            ' server fault.
            Dim results() As Object = Me.Invoke("wsdlgetStandardBankHolidays", New Object() {apiKey, fromDate, toDate})
            ' A range with no holidays may come back as Nothing or as an empty array, depending on
            ' what the service sends.
            Return CType(results(0), standardBankHoliday())
        End Function

        Public Overloads Sub wsdlgetStandardBankHolidaysAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String)
            Me.wsdlgetStandardBankHolidaysAsync(apiKey, fromDate, toDate, Nothing)
        End Sub

        ''' <summary>
        ''' userState is passed on untouched and handed back in the Completed event, so callers can
        ''' match replies to date ranges when several requests are in flight.
        ''' </summary>
        Public Overloads Sub wsdlgetStandardBankHolidaysAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal userState As Object)
            If (Me.wsdlgetStandardBankHolidaysOperationCompleted Is Nothing) Then
                Me.wsdlgetStandardBankHolidaysOperationCompleted = AddressOf Me.OnwsdlgetStandardBankHolidaysOperationCompleted
            End If
            ' The argument order apiKey, fromDate, toDate must stay aligned with the blocking
            ' method's parameters.
            Me.InvokeAsync("wsdlgetStandardBankHolidays", New Object() {apiKey, fromDate, toDate}, Me.wsdlgetStandardBankHolidaysOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlgetStandardBankHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlgetStandardBankHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlgetStandardBankHolidaysCompleted(Me, New wsdlgetStandardBankHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAP action ends in GetAgreementTemplatesV2, while Invoke uses the name
        ''' wsdlGetAgreementTemplatesV2. The action header comes from this attribute, and the
        ''' metadata lookup uses the method name, so renaming the method means changing the strings
        ''' in both the blocking and asynchronous calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetAgreementTemplatesV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlGetAgreementTemplatesV2(ByVal apiKey As String, ByVal GetAgreementTemplatesV2 As GetAgreementTemplatesV2) As <System.Xml.Serialization.SoapElementAttribute("return")> AgreementTemplatesV2Response
            ' The parameter has the same name as its type. Visual Basic allows this, and the
            ' request object is sent as one serialized argument.
            Dim results() As Object = Me.Invoke("wsdlGetAgreementTemplatesV2", New Object() {apiKey, GetAgreementTemplatesV2})
            Return CType(results(0), AgreementTemplatesV2Response)
        End Function

        Public Overloads Sub wsdlGetAgreementTemplatesV2Async(ByVal apiKey As String, ByVal GetAgreementTemplatesV2 As GetAgreementTemplatesV2)
            Me.wsdlGetAgreementTemplatesV2Async(apiKey, GetAgreementTemplatesV2, Nothing)
        End Sub

        ''' <summary>
        ''' As with the other operations, the cached delegate must exist before InvokeAsync takes it
        ''' as the callback.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementTemplatesV2Async(ByVal apiKey As String, ByVal GetAgreementTemplatesV2 As GetAgreementTemplatesV2, ByVal userState As Object)
            If (Me.wsdlGetAgreementTemplatesV2OperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementTemplatesV2OperationCompleted = AddressOf Me.OnwsdlGetAgreementTemplatesV2OperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreementTemplatesV2", New Object() {apiKey, GetAgreementTemplatesV2}, Me.wsdlGetAgreementTemplatesV2OperationCompleted, userState)
        End Sub

        Private Sub OnwsdlGetAgreementTemplatesV2OperationCompleted(ByVal arg As Object)
            ' With no subscriber, the AgreementTemplatesV2Response is dropped.
            If (Not (Me.wsdlGetAgreementTemplatesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementTemplatesV2Completed(Me, New wsdlGetAgreementTemplatesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAP action ends in GetAgreementTemplatesSalaryTypesRequest, but the name passed to
        ''' Invoke is the method name. Keep the two strings below in step with the method name, not
        ''' with the action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetAgreementTemplatesSalaryTypesRequest", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlGetAgreementTemplatesSalaryTypes(ByVal apiKey As String, ByVal GetAgreementTemplatesSalaryTypesRequest As GetAgreementTemplatesSalaryTypesRequest) As <System.Xml.Serialization.SoapElementAttribute("return")> AgreementTemplatesSalaryTypesResponse
            ' The request object is serialized as one argument after apiKey, and the reply is cast
            ' to AgreementTemplatesSalaryTypesResponse.
            Dim results() As Object = Me.Invoke("wsdlGetAgreementTemplatesSalaryTypes", New Object() {apiKey, GetAgreementTemplatesSalaryTypesRequest})
            Return CType(results(0), AgreementTemplatesSalaryTypesResponse)
        End Function

        Public Overloads Sub wsdlGetAgreementTemplatesSalaryTypesAsync(ByVal apiKey As String, ByVal GetAgreementTemplatesSalaryTypesRequest As GetAgreementTemplatesSalaryTypesRequest)
            Me.wsdlGetAgreementTemplatesSalaryTypesAsync(apiKey, GetAgreementTemplatesSalaryTypesRequest, Nothing)
        End Sub

        ''' <summary>
        ''' userState returns in the Completed event arguments unchanged.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementTemplatesSalaryTypesAsync(ByVal apiKey As String, ByVal GetAgreementTemplatesSalaryTypesRequest As GetAgreementTemplatesSalaryTypesRequest, ByVal userState As Object)
            If (Me.wsdlGetAgreementTemplatesSalaryTypesOperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementTemplatesSalaryTypesOperationCompleted = AddressOf Me.OnwsdlGetAgreementTemplatesSalaryTypesOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreementTemplatesSalaryTypes", New Object() {apiKey, GetAgreementTemplatesSalaryTypesRequest}, Me.wsdlGetAgreementTemplatesSalaryTypesOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlGetAgreementTemplatesSalaryTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetAgreementTemplatesSalaryTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementTemplatesSalaryTypesCompleted(Me, New wsdlGetAgreementTemplatesSalaryTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The reply is an array of the same record type as the input, cast straight from the first
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlProcessLeaves", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlProcessLeaves(ByVal apiKey As String, ByVal ProcessLeavesRecords() As ProcessLeavesRecord) As <System.Xml.Serialization.SoapElementAttribute("return")> ProcessLeavesRecord()
            Dim results() As Object = Me.Invoke("wsdlProcessLeaves", New Object() {apiKey, ProcessLeavesRecords})
            Return CType(results(0), ProcessLeavesRecord())
        End Function

        Public Overloads Sub wsdlProcessLeavesAsync(ByVal apiKey As String, ByVal ProcessLeavesRecords() As ProcessLeavesRecord)
            Me.wsdlProcessLeavesAsync(apiKey, ProcessLeavesRecords, Nothing)
        End Sub

        ''' <summary>
        ''' The records array is passed by reference into the argument array. Changing it before the
        ''' request is serialized on the worker thread can change what is sent.
        ''' </summary>
        Public Overloads Sub wsdlProcessLeavesAsync(ByVal apiKey As String, ByVal ProcessLeavesRecords() As ProcessLeavesRecord, ByVal userState As Object)
            If (Me.wsdlProcessLeavesOperationCompleted Is Nothing) Then
                Me.wsdlProcessLeavesOperationCompleted = AddressOf Me.OnwsdlProcessLeavesOperationCompleted
            End If
            Me.InvokeAsync("wsdlProcessLeaves", New Object() {apiKey, ProcessLeavesRecords}, Me.wsdlProcessLeavesOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlProcessLeavesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the processed records and any error are discarded.
            If (Not (Me.wsdlProcessLeavesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlProcessLeavesCompleted(Me, New wsdlProcessLeavesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Absence updates follow the same pattern: records go out and the service's array of
        ''' records comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateAbsence", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlUpdateAbsence(ByVal apiKey As String, ByVal absenceRecords() As AbsenceRecord) As <System.Xml.Serialization.SoapElementAttribute("return")> AbsenceRecord()
            Dim results() As Object = Me.Invoke("wsdlUpdateAbsence", New Object() {apiKey, absenceRecords})
            Return CType(results(0), AbsenceRecord())
        End Function

        Public Overloads Sub wsdlUpdateAbsenceAsync(ByVal apiKey As String, ByVal absenceRecords() As AbsenceRecord)
            Me.wsdlUpdateAbsenceAsync(apiKey, absenceRecords, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate is cached per proxy instance, so every asynchronous absence update on this
        ''' proxy shares one completion handler.
        ''' </summary>
        Public Overloads Sub wsdlUpdateAbsenceAsync(ByVal apiKey As String, ByVal absenceRecords() As AbsenceRecord, ByVal userState As Object)
            If (Me.wsdlUpdateAbsenceOperationCompleted Is Nothing) Then
                Me.wsdlUpdateAbsenceOperationCompleted = AddressOf Me.OnwsdlUpdateAbsenceOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateAbsence", New Object() {apiKey, absenceRecords}, Me.wsdlUpdateAbsenceOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlUpdateAbsenceOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the reply and any error are dropped.
            If (Not (Me.wsdlUpdateAbsenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateAbsenceCompleted(Me, New wsdlUpdateAbsenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' badgeNo and lastModified are sent as plain strings with no checking here. The service
        ''' decides what it returns for them, and a Nothing Portrait passes straight through the
        ''' cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetEmployeePortrait", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlGetEmployeePortrait(ByVal apiKey As String, ByVal badgeNo As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Portrait
            Dim results() As Object = Me.Invoke("wsdlGetEmployeePortrait", New Object() {apiKey, badgeNo, lastModified})
            Return CType(results(0), Portrait)
        End Function

        Public Overloads Sub wsdlGetEmployeePortraitAsync(ByVal apiKey As String, ByVal badgeNo As String, ByVal lastModified As String)
            Me.wsdlGetEmployeePortraitAsync(apiKey, badgeNo, lastModified, Nothing)
        End Sub

        ''' <summary>
        ''' userState is returned in the Completed event, which lets callers match a returned
        ''' portrait to the badge they asked about.
        ''' </summary>
        Public Overloads Sub wsdlGetEmployeePortraitAsync(ByVal apiKey As String, ByVal badgeNo As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetEmployeePortraitOperationCompleted Is Nothing) Then
                Me.wsdlGetEmployeePortraitOperationCompleted = AddressOf Me.OnwsdlGetEmployeePortraitOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetEmployeePortrait", New Object() {apiKey, badgeNo, lastModified}, Me.wsdlGetEmployeePortraitOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlGetEmployeePortraitOperationCompleted(ByVal arg As Object)
            ' The event must have a subscriber, or the Portrait is discarded.
            If (Not (Me.wsdlGetEmployeePortraitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetEmployeePortraitCompleted(Me, New wsdlGetEmployeePortraitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' A single InfoByDate object goes out, and an array of AgreementInfoByDate comes back in
        ''' the "return" part.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetAgreementInfoByDate", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlGetAgreementInfoByDate(ByVal apiKey As String, ByVal infoByDate As InfoByDate) As <System.Xml.Serialization.SoapElementAttribute("return")> AgreementInfoByDate()
            Dim results() As Object = Me.Invoke("wsdlGetAgreementInfoByDate", New Object() {apiKey, infoByDate})
            Return CType(results(0), AgreementInfoByDate())
        End Function

        Public Overloads Sub wsdlGetAgreementInfoByDateAsync(ByVal apiKey As String, ByVal infoByDate As InfoByDate)
            Me.wsdlGetAgreementInfoByDateAsync(apiKey, infoByDate, Nothing)
        End Sub

        ''' <summary>
        ''' The same lazy delegate caching applies; the field is set once and reused.
        ''' </summary>
        Public Overloads Sub wsdlGetAgreementInfoByDateAsync(ByVal apiKey As String, ByVal infoByDate As InfoByDate, ByVal userState As Object)
            If (Me.wsdlGetAgreementInfoByDateOperationCompleted Is Nothing) Then
                Me.wsdlGetAgreementInfoByDateOperationCompleted = AddressOf Me.OnwsdlGetAgreementInfoByDateOperationCompleted
            End If
            Me.InvokeAsync("wsdlGetAgreementInfoByDate", New Object() {apiKey, infoByDate}, Me.wsdlGetAgreementInfoByDateOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlGetAgreementInfoByDateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the agreement info array is dropped.
            If (Not (Me.wsdlGetAgreementInfoByDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetAgreementInfoByDateCompleted(Me, New wsdlGetAgreementInfoByDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Employee updates send and receive arrays of UpdateEmployee, cast from the first result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateEmployees", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlUpdateEmployees(ByVal apiKey As String, ByVal employees() As UpdateEmployee) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateEmployee()
            Dim results() As Object = Me.Invoke("wsdlUpdateEmployees", New Object() {apiKey, employees})
            Return CType(results(0), UpdateEmployee())
        End Function

        Public Overloads Sub wsdlUpdateEmployeesAsync(ByVal apiKey As String, ByVal employees() As UpdateEmployee)
            Me.wsdlUpdateEmployeesAsync(apiKey, employees, Nothing)
        End Sub

        ''' <summary>
        ''' The name string must match the blocking method's name so both variants share its
        ''' metadata.
        ''' </summary>
        Public Overloads Sub wsdlUpdateEmployeesAsync(ByVal apiKey As String, ByVal employees() As UpdateEmployee, ByVal userState As Object)
            If (Me.wsdlUpdateEmployeesOperationCompleted Is Nothing) Then
                Me.wsdlUpdateEmployeesOperationCompleted = AddressOf Me.OnwsdlUpdateEmployeesOperationCompleted
            End If
            Me.InvokeAsync("wsdlUpdateEmployees", New Object() {apiKey, employees}, Me.wsdlUpdateEmployeesOperationCompleted, userState)
        End Sub

        Private Sub OnwsdlUpdateEmployeesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned employees and any error are lost.
            If (Not (Me.wsdlUpdateEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlUpdateEmployeesCompleted(Me, New wsdlUpdateEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Portrait updates send and receive arrays of UpdateEmployeePortrait, cast from the first
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlUpdateEmployeePortraits", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")> _
        Public Function wsdlUpdateEmployeePortraits(ByVal apiKey As String, ByVal employeePortraits() As UpdateEmployeePortrait) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateEmployeePortrait()
            Dim results() As Object = Me.Invoke("wsdlUpdateEmployeePortraits", New Object() {apiKey, employeePortraits})
            Return CType(results(0), UpdateEmployeePortrait())
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState, so these portrait updates cannot be told apart or
        ''' cancelled individually by state.
        ''' </summary>
        Public Overloads Sub wsdlUpdateEmployeePortraitsAsync(ByVal apiKey As String, ByVal employeePortraits() As UpdateEmployeePortrait)
            Me.wsdlUpdateEmployeePortraitsAsync(apiKey, employeePortraits, Nothing)
        End Sub

    End Class

End Namespace
