' Wraps the remote FlexForce SOAP operations for units, customers, sections and payroll, so
' callers can run each one either as a blocking call or asynchronously. A blocking call packs its
' arguments into an object array in parameter order, passes the array and its own method name to
' the base protocol's Invoke, and casts the first returned element to the declared result type. An
' asynchronous call creates one completion delegate per operation the first time it runs and
' starts the request through InvokeAsync. When the reply arrives, that delegate copies the outcome
' into the operation's own event arguments and raises the matching Completed event. The only state
' the methods share, besides the base protocol's settings, is those cached delegates and the
' Completed events; every call passes its own API key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAPIKeyV2Async(ByVal apiKey As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in this
            ' field. Later calls reuse that same instance instead of creating a new one, so every
            ' call for this operation goes through one handler.
            If (Me.wsdlGetUnitsAPIKeyV2OperationCompleted Is Nothing) Then
                Me.wsdlGetUnitsAPIKeyV2OperationCompleted = AddressOf Me.OnwsdlGetUnitsAPIKeyV2OperationCompleted
            End If
            ' InvokeAsync returns at once, and the completion is posted back through the
            ' synchronization context that was current when the call started, so on a UI thread
            ' the Completed event is raised on that thread. userState travels with the request,
            ' comes back in the event arguments, and is the value CancelAsync takes to cancel this
            ' particular call.
            Me.InvokeAsync("wsflJglSrpalWQZEusQ0", New Object() {apiKey}, Me.wsdlGetUnitsAPIKeyV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the completion notice as a plain Object because the callback delegate it is bound
        ''' to takes one untyped argument.
        ''' </summary>
        Private Sub OnwsdlGetUnitsAPIKeyV2OperationCompleted(ByVal arg As Object)
            ' wsdlGetUnitsAPIKeyV2CompletedEvent is the backing delegate of the
            ' wsdlGetUnitsAPIKeyV2Completed event. It is Nothing while nobody has subscribed, and
            ' in that case the outcome, including any error, is dropped without being reported.
            If (Not (Me.wsdlGetUnitsAPIKeyV2CompletedEvent) Is Nothing) Then
                ' The base protocol hands over an InvokeCompletedEventArgs, so this cast gives
                ' access to the Results array, the Error, the Cancelled flag and the caller's
                ' userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged to the
                ' operation-specific event arguments. Nothing here checks Error, so a failed call
                ' still raises the event and subscribers must inspect it themselves.
                RaiseEvent wsdlGetUnitsAPIKeyV2Completed(Me, New wsdlGetUnitsAPIKeyV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetUnits", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetUnits(ByVal apiKey As String, ByVal modifiedAfter As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Unit()
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' equal to the method's own name. The array elements are matched to the parameter list
            ' by position, so apiKey must stay ahead of modifiedAfter. The call blocks until the
            ' reply arrives, and a SOAP fault surfaces as an exception.
            Dim results() As Object = Me.Invoke("wsdlGetUnits", New Object() {apiKey, modifiedAfter})
            ' The result is the first element of the results array. If that element is Nothing,
            ' the cast yields Nothing rather than an empty array, so callers may need to check for
            ' both.
            Return CType(results(0),Unit())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAsync(ByVal apiKey As String, ByVal modifiedAfter As String)
            ' Uses Nothing as userState, so this call cannot be singled out later by a state
            ' value.
            Me.wsdlGetUnitsAsync(apiKey, modifiedAfter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitsAsync(ByVal apiKey As String, ByVal modifiedAfter As String, ByVal userState As Object)
            ' Same one-time delegate setup as the other asynchronous starters; the cached delegate
            ' is shared by every wsdlGetUnits call made on this instance.
            If (Me.wsdlGetUnitsOperationCompleted Is Nothing) Then
                Me.wsdlGetUnitsOperationCompleted = AddressOf Me.OnwsdlGetUnitsOperationCompleted
            End If
            ' modifiedAfter is sent exactly as the caller's string; this side does no date
            ' formatting or checking.
            Me.InvokeAsync("wsdlGetUnits", New Object() {apiKey, modifiedAfter}, Me.wsdlGetUnitsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetUnitsOperationCompleted(ByVal arg As Object)
            ' Returns silently when nothing is subscribed to wsdlGetUnitsCompleted.
            If (Not (Me.wsdlGetUnitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on without a cast, so a reply of an unexpected
                ' type does not throw inside this handler.
                RaiseEvent wsdlGetUnitsCompleted(Me, New wsdlGetUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetUnit", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetUnit(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Unit()
            ' The declared return type is an array of Unit, so callers receive an array even
            ' though the single argument is only the API key.
            Dim results() As Object = Me.Invoke("wsdlGetUnit", New Object() {apiKey})
            Return CType(results(0),Unit())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitAsync(ByVal apiKey As String)
            ' Uses Nothing as userState, leaving no per-call value to cancel by.
            Me.wsdlGetUnitAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetUnitAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetUnitOperationCompleted Is Nothing) Then
                Me.wsdlGetUnitOperationCompleted = AddressOf Me.OnwsdlGetUnitOperationCompleted
            End If
            ' Sends the same single-element argument array as the blocking wsdlGetUnit, so both
            ' paths reach the same remote operation.
            Me.InvokeAsync("wsdlGetUnit", New Object() {apiKey}, Me.wsdlGetUnitOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetUnitOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetUnitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so subscribers must check them
                ' before relying on any result.
                RaiseEvent wsdlGetUnitCompleted(Me, New wsdlGetUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetCustomers", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetCustomers(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Customer()
            ' The customer list is selected by the API key alone; the reply is cast to a Customer
            ' array.
            Dim results() As Object = Me.Invoke("wsdlGetCustomers", New Object() {apiKey})
            Return CType(results(0),Customer())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetCustomersAsync(ByVal apiKey As String)
            Me.wsdlGetCustomersAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetCustomersAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetCustomersOperationCompleted Is Nothing) Then
                Me.wsdlGetCustomersOperationCompleted = AddressOf Me.OnwsdlGetCustomersOperationCompleted
            End If
            ' userState comes back with this call's completion and can be passed to CancelAsync to
            ' abort the request.
            Me.InvokeAsync("wsdlGetCustomers", New Object() {apiKey}, Me.wsdlGetCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetCustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached to wsdlGetCustomersCompleted; otherwise
                ' the customer result is dropped.
                RaiseEvent wsdlGetCustomersCompleted(Me, New wsdlGetCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetResultTransferToPayroll", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetResultTransferToPayroll(ByVal apiKey As String, ByVal extTransferId As String) As <System.Xml.Serialization.SoapElementAttribute("return")> ResultTransfer
            ' extTransferId selects which transfer to report on. The reply is a single
            ' ResultTransfer, not an array.
            Dim results() As Object = Me.Invoke("wsdlGetResultTransferToPayroll", New Object() {apiKey, extTransferId})
            Return CType(results(0),ResultTransfer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetResultTransferToPayrollAsync(ByVal apiKey As String, ByVal extTransferId As String)
            ' Uses Nothing as userState, which leaves this call without a value CancelAsync could
            ' match.
            Me.wsdlGetResultTransferToPayrollAsync(apiKey, extTransferId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetResultTransferToPayrollAsync(ByVal apiKey As String, ByVal extTransferId As String, ByVal userState As Object)
            If (Me.wsdlGetResultTransferToPayrollOperationCompleted Is Nothing) Then
                Me.wsdlGetResultTransferToPayrollOperationCompleted = AddressOf Me.OnwsdlGetResultTransferToPayrollOperationCompleted
            End If
            ' The argument order, apiKey then extTransferId, must match the blocking
            ' wsdlGetResultTransferToPayroll because the two paths build their arrays separately.
            Me.InvokeAsync("wsdlGetResultTransferToPayroll", New Object() {apiKey, extTransferId}, Me.wsdlGetResultTransferToPayrollOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetResultTransferToPayrollOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetResultTransferToPayrollCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed transfer query still reaches subscribers, with its Error set.
                RaiseEvent wsdlGetResultTransferToPayrollCompleted(Me, New wsdlGetResultTransferToPayrollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/initiateTransferToPayroll", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlInitiateTransferToPayroll(ByVal apiKey As String, ByVal searchOptions As searchOption) As <System.Xml.Serialization.SoapElementAttribute("return")> TransferStatus
            ' searchOptions is one searchOption object sent as the second RPC parameter, and the
            ' reply is a TransferStatus. The attribute's first argument, initiateTransferToPayroll
            ' with a lowercase first letter, is the SOAP action sent with the request. The Invoke
            ' string instead selects this method's local metadata, so the two strings can differ.
            Dim results() As Object = Me.Invoke("wsdlInitiateTransferToPayroll", New Object() {apiKey, searchOptions})
            Return CType(results(0),TransferStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlInitiateTransferToPayrollAsync(ByVal apiKey As String, ByVal searchOptions As searchOption)
            ' Uses Nothing as userState, so concurrent transfer starts cannot be told apart by
            ' state.
            Me.wsdlInitiateTransferToPayrollAsync(apiKey, searchOptions, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlInitiateTransferToPayrollAsync(ByVal apiKey As String, ByVal searchOptions As searchOption, ByVal userState As Object)
            If (Me.wsdlInitiateTransferToPayrollOperationCompleted Is Nothing) Then
                Me.wsdlInitiateTransferToPayrollOperationCompleted = AddressOf Me.OnwsdlInitiateTransferToPayrollOperationCompleted
            End If
            ' The name string here must also match the blocking method's name, because InvokeAsync
            ' finds the same SOAP metadata by it.
            Me.InvokeAsync("wsdlInitiateTransferToPayroll", New Object() {apiKey, searchOptions}, Me.wsdlInitiateTransferToPayrollOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlInitiateTransferToPayrollOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlInitiateTransferToPayrollCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the TransferStatus outcome only when
                ' wsdlInitiateTransferToPayrollCompleted has a handler.
                RaiseEvent wsdlInitiateTransferToPayrollCompleted(Me, New wsdlInitiateTransferToPayrollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/getPayroll", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetPayroll(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String, ByVal empInUnitOnly As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal isTransferingToPayroll As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> Payroll()
            ' The nine arguments go over the wire in exactly this order. attest, empInUnitOnly,
            ' employeeId and isTransferingToPayroll are all Integer, so swapping attest and
            ' employeeId in the array would serialize without error and send each value to the
            ' other parameter. fromDate and toDate are plain strings passed through unchanged.
            Dim results() As Object = Me.Invoke("wsdlGetPayroll", New Object() {apiKey, fromDate, toDate, attest, pSalType, empInUnitOnly, employeeId, badgeNo, isTransferingToPayroll})
            Return CType(results(0),Payroll())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String, ByVal empInUnitOnly As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal isTransferingToPayroll As Integer)
            ' Forwards all nine criteria unchanged and uses Nothing as userState.
            Me.wsdlGetPayrollAsync(apiKey, fromDate, toDate, attest, pSalType, empInUnitOnly, employeeId, badgeNo, isTransferingToPayroll, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String, ByVal empInUnitOnly As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal isTransferingToPayroll As Integer, ByVal userState As Object)
            If (Me.wsdlGetPayrollOperationCompleted Is Nothing) Then
                Me.wsdlGetPayrollOperationCompleted = AddressOf Me.OnwsdlGetPayrollOperationCompleted
            End If
            ' Keep this array in the same order as the one in wsdlGetPayroll, since the two paths
            ' build it separately and a mismatch would make them query different criteria.
            Me.InvokeAsync("wsdlGetPayroll", New Object() {apiKey, fromDate, toDate, attest, pSalType, empInUnitOnly, employeeId, badgeNo, isTransferingToPayroll}, Me.wsdlGetPayrollOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetPayrollOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetPayrollCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Payroll results and errors reach callers only through this event; with no
                ' subscriber they are discarded.
                RaiseEvent wsdlGetPayrollCompleted(Me, New wsdlGetPayrollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/getSalaryPeriodLockStatus", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSalaryPeriodLockStatus(ByVal apiKey As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The lock status comes back as a plain String; this side does not interpret its
            ' values.
            Dim results() As Object = Me.Invoke("wsdlGetSalaryPeriodLockStatus", New Object() {apiKey})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSalaryPeriodLockStatusAsync(ByVal apiKey As String)
            ' Uses Nothing as userState, leaving the call without a value to cancel by.
            Me.wsdlGetSalaryPeriodLockStatusAsync(apiKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSalaryPeriodLockStatusAsync(ByVal apiKey As String, ByVal userState As Object)
            If (Me.wsdlGetSalaryPeriodLockStatusOperationCompleted Is Nothing) Then
                Me.wsdlGetSalaryPeriodLockStatusOperationCompleted = AddressOf Me.OnwsdlGetSalaryPeriodLockStatusOperationCompleted
            End If
            ' The only argument is the API key, matching the blocking version.
            Me.InvokeAsync("wsdlGetSalaryPeriodLockStatus", New Object() {apiKey}, Me.wsdlGetSalaryPeriodLockStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetSalaryPeriodLockStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetSalaryPeriodLockStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion, including Error, to handlers of
                ' wsdlGetSalaryPeriodLockStatusCompleted.
                RaiseEvent wsdlGetSalaryPeriodLockStatusCompleted(Me, New wsdlGetSalaryPeriodLockStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/getPayrollV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetPayrollV2(ByVal apiKey As String, ByVal getPayrollV2Request As getPayrollV2Request) As <System.Xml.Serialization.SoapElementAttribute("return")> PayrollV2()
            ' Sends all query criteria as one getPayrollV2Request object instead of the long list
            ' of separate arguments used by wsdlGetPayroll, and returns an array of PayrollV2
            ' records.
            Dim results() As Object = Me.Invoke("wsdlGetPayrollV2", New Object() {apiKey, getPayrollV2Request})
            Return CType(results(0),PayrollV2())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollV2Async(ByVal apiKey As String, ByVal getPayrollV2Request As getPayrollV2Request)
            ' Uses Nothing as userState.
            Me.wsdlGetPayrollV2Async(apiKey, getPayrollV2Request, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollV2Async(ByVal apiKey As String, ByVal getPayrollV2Request As getPayrollV2Request, ByVal userState As Object)
            If (Me.wsdlGetPayrollV2OperationCompleted Is Nothing) Then
                Me.wsdlGetPayrollV2OperationCompleted = AddressOf Me.OnwsdlGetPayrollV2OperationCompleted
            End If
            ' Passes the same request object that the caller supplied; it is serialized when the
            ' request is sent.
            Me.InvokeAsync("wsdlGetPayrollV2", New Object() {apiKey, getPayrollV2Request}, Me.wsdlGetPayrollV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetPayrollV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetPayrollV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The PayrollV2 array stays in the raw Results until the event arguments expose
                ' it.
                RaiseEvent wsdlGetPayrollV2Completed(Me, New wsdlGetPayrollV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/getPayrollRaw", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetPayrollRaw(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String) As <System.Xml.Serialization.SoapElementAttribute("return")> PayrollRaw()
            ' Takes the first five criteria of wsdlGetPayroll in the same order and returns
            ' PayrollRaw records instead.
            Dim results() As Object = Me.Invoke("wsdlGetPayrollRaw", New Object() {apiKey, fromDate, toDate, attest, pSalType})
            Return CType(results(0),PayrollRaw())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollRawAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String)
            ' Forwards the five criteria and uses Nothing as userState.
            Me.wsdlGetPayrollRawAsync(apiKey, fromDate, toDate, attest, pSalType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetPayrollRawAsync(ByVal apiKey As String, ByVal fromDate As String, ByVal toDate As String, ByVal attest As Integer, ByVal pSalType As String, ByVal userState As Object)
            If (Me.wsdlGetPayrollRawOperationCompleted Is Nothing) Then
                Me.wsdlGetPayrollRawOperationCompleted = AddressOf Me.OnwsdlGetPayrollRawOperationCompleted
            End If
            ' The order must match the blocking wsdlGetPayrollRaw: apiKey, fromDate, toDate,
            ' attest, pSalType.
            Me.InvokeAsync("wsdlGetPayrollRaw", New Object() {apiKey, fromDate, toDate, attest, pSalType}, Me.wsdlGetPayrollRawOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlGetPayrollRawOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetPayrollRawCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached to wsdlGetPayrollRawCompleted.
                RaiseEvent wsdlGetPayrollRawCompleted(Me, New wsdlGetPayrollRawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/UpdateSections", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateSections(ByVal apiKey As String, ByVal sections() As Section) As <System.Xml.Serialization.SoapElementAttribute("return")> Section()
            ' Sends the caller's Section array and returns the Section array deserialized from the
            ' reply. The returned objects are new instances, so callers must read the return
            ' value, not the array they passed in, to see the values the service sent back.
            Dim results() As Object = Me.Invoke("wsdlUpdateSections", New Object() {apiKey, sections})
            Return CType(results(0),Section())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateSectionsAsync(ByVal apiKey As String, ByVal sections() As Section)
            ' Uses Nothing as userState.
            Me.wsdlUpdateSectionsAsync(apiKey, sections, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateSectionsAsync(ByVal apiKey As String, ByVal sections() As Section, ByVal userState As Object)
            If (Me.wsdlUpdateSectionsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateSectionsOperationCompleted = AddressOf Me.OnwsdlUpdateSectionsOperationCompleted
            End If
            ' The sections array is placed in the argument array as a reference when the call
            ' starts.
            Me.InvokeAsync("wsdlUpdateSections", New Object() {apiKey, sections}, Me.wsdlUpdateSectionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnwsdlUpdateSectionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateSectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An update that fails still raises the event, with Error set and no usable
                ' Section array.
                RaiseEvent wsdlUpdateSectionsCompleted(Me, New wsdlUpdateSectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetSections", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSections(ByVal apiKey As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Section()
            ' lastModified is sent as the caller's string; this side does no date parsing.
            Dim results() As Object = Me.Invoke("wsdlGetSections", New Object() {apiKey, lastModified})
            Return CType(results(0),Section())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSectionsAsync(ByVal apiKey As String, ByVal lastModified As String)
            ' Uses Nothing as userState, so this call cannot be cancelled individually by a state
            ' value.
            Me.wsdlGetSectionsAsync(apiKey, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSectionsAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetSectionsOperationCompleted Is Nothing) Then
                Me.wsdlGetSectionsOperationCompleted = AddressOf Me.OnwsdlGetSectionsOperationCompleted
            End If
            ' userState is returned with this call's completion and identifies it to CancelAsync.
            Me.InvokeAsync("wsdlGetSections", New Object() {apiKey, lastModified}, Me.wsdlGetSectionsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
