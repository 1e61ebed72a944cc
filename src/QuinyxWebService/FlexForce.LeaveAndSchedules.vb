' Client-side methods for a SOAP service named FlexForce that send districts and read categories,
' leave reasons, leave applications and schedules. Apart from a lone completion handler for the
' sections call, each operation has three parts: a blocking function that calls Invoke and casts
' the first result, a short Async overload that forwards to a longer one with a Nothing user
' state, and a private handler. The longer overload creates its completion delegate on first use,
' keeps it in a field for later calls and passes it to InvokeAsync. When the call ends, the
' handler rewraps the InvokeCompletedEventArgs in an operation-specific args object and raises the
' completed event, but only if a listener is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QuinyxWebService
    
    Partial Public Class FlexForce
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the sections request, in the same shape as the handlers below:
        ''' InvokeAsync posts it with the finished call's InvokeCompletedEventArgs, passed as Object
        ''' because SendOrPostCallback takes Object.
        ''' </summary>
        Private Sub OnwsdlGetSectionsOperationCompleted(ByVal arg As Object)
            ' The compiler-made backing field of the event is Nothing while no handler is
            ' subscribed; in that case the results, any error and the user state are silently
            ' dropped.
            If (Not (Me.wsdlGetSectionsCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started through InvokeAsync, because the base
                ' class always posts an InvokeCompletedEventArgs to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args
                ' unchanged; a failed call reports its exception through Error here instead of
                ' throwing it to the caller.
                RaiseEvent wsdlGetSectionsCompleted(Me, New wsdlGetSectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/UpdateDistricts", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlUpdateDistricts(ByVal apiKey As String, ByVal districts() As UpdateDistrict) As <System.Xml.Serialization.SoapElementAttribute("return")> UpdateDistrict()
            ' Invoke finds this method by the name string, so the string must match the function
            ' name exactly; the array order must match the parameter order, since values are
            ' mapped by position onto the SOAP body. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException, both thrown from here.
            Dim results() As Object = Me.Invoke("wsdlUpdateDistricts", New Object() {apiKey, districts})
            ' The return value comes back as element zero; if the response carries no value it is
            ' Nothing, and CType then yields a Nothing array instead of an empty one.
            Return CType(results(0),UpdateDistrict())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateDistrictsAsync(ByVal apiKey As String, ByVal districts() As UpdateDistrict)
            ' Passing Nothing as user state makes this overload suitable for one outstanding call
            ' at a time; concurrent calls that must be told apart or cancelled one by one need the
            ' overload with an explicit state.
            Me.wsdlUpdateDistrictsAsync(apiKey, districts, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlUpdateDistrictsAsync(ByVal apiKey As String, ByVal districts() As UpdateDistrict, ByVal userState As Object)
            ' The SendOrPostCallback is built lazily and then reused, so repeated async calls do
            ' not allocate a new delegate each time; every call of this operation shares the one
            ' handler.
            If (Me.wsdlUpdateDistrictsOperationCompleted Is Nothing) Then
                Me.wsdlUpdateDistrictsOperationCompleted = AddressOf Me.OnwsdlUpdateDistrictsOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the completed event is
            ' raised on the calling thread's context (for example the UI thread) and not on a pool
            ' thread. The userState object is also the key that CancelAsync uses to cancel this
            ' call.
            Me.InvokeAsync("wsdlUpdateDistricts", New Object() {apiKey, districts}, Me.wsdlUpdateDistrictsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped base-class callback to the typed wsdlUpdateDistrictsCompleted event.
        ''' </summary>
        Private Sub OnwsdlUpdateDistrictsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlUpdateDistrictsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the whole Results array; the returned UpdateDistrict
                ' array is its first element, as in the blocking call.
                RaiseEvent wsdlUpdateDistrictsCompleted(Me, New wsdlUpdateDistrictsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetCategories", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetCategories(ByVal apiKey As String, ByVal categoryType As Integer, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Category()
            ' For example, wsdlGetCategories("k", 2, "s") builds {"k", 2, "s"} and the
            ' categoryType 2 is serialized as an integer; lastModified travels as plain text, so
            ' its format is whatever the service accepts.
            Dim results() As Object = Me.Invoke("wsdlGetCategories", New Object() {apiKey, categoryType, lastModified})
            ' The cast to Category() only succeeds if the deserializer produced that array type
            ' for the "return" element declared on the function signature.
            Return CType(results(0),Category())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetCategoriesAsync(ByVal apiKey As String, ByVal categoryType As Integer, ByVal lastModified As String)
            ' Forwards with Nothing so the two overloads share one code path.
            Me.wsdlGetCategoriesAsync(apiKey, categoryType, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetCategoriesAsync(ByVal apiKey As String, ByVal categoryType As Integer, ByVal lastModified As String, ByVal userState As Object)
            ' Same lazy setup as the other operations; the field stays set for the life of this
            ' proxy object.
            If (Me.wsdlGetCategoriesOperationCompleted Is Nothing) Then
                Me.wsdlGetCategoriesOperationCompleted = AddressOf Me.OnwsdlGetCategoriesOperationCompleted
            End If
            ' The three arguments are packed in the same order as in the blocking call; a mismatch
            ' would send values under the wrong parameter names.
            Me.InvokeAsync("wsdlGetCategories", New Object() {apiKey, categoryType, lastModified}, Me.wsdlGetCategoriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises wsdlGetCategoriesCompleted only when a listener exists; otherwise the finished
        ''' request has no visible effect.
        ''' </summary>
        Private Sub OnwsdlGetCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetCategoriesCompleted(Me, New wsdlGetCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetLeaveReasons", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetLeaveReasons(ByVal apiKey As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> LeaveReason()
            ' Only two values are sent, the key and lastModified; element zero of the reply is
            ' cast to a LeaveReason array.
            Dim results() As Object = Me.Invoke("wsdlGetLeaveReasons", New Object() {apiKey, lastModified})
            Return CType(results(0),LeaveReason())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveReasonsAsync(ByVal apiKey As String, ByVal lastModified As String)
            ' Delegates to the three-argument overload with no user state.
            Me.wsdlGetLeaveReasonsAsync(apiKey, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveReasonsAsync(ByVal apiKey As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetLeaveReasonsOperationCompleted Is Nothing) Then
                Me.wsdlGetLeaveReasonsOperationCompleted = AddressOf Me.OnwsdlGetLeaveReasonsOperationCompleted
            End If
            ' Sends the request asynchronously; errors and cancellation appear later in the event
            ' args, not as exceptions thrown here.
            Me.InvokeAsync("wsdlGetLeaveReasons", New Object() {apiKey, lastModified}, Me.wsdlGetLeaveReasonsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the leave-reasons call; it only runs when InvokeAsync posts back.
        ''' </summary>
        Private Sub OnwsdlGetLeaveReasonsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetLeaveReasonsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetLeaveReasonsCompleted(Me, New wsdlGetLeaveReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetLeaveApplications", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetLeaveApplications(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> LeaveApplication()
            ' Five values are sent in order: key, sectionId, employeeId, badgeNo and lastModified.
            ' Integers are always sent, so a zero reaches the service as the value 0, while a
            ' Nothing string is serialized as a nil element.
            Dim results() As Object = Me.Invoke("wsdlGetLeaveApplications", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified})
            Return CType(results(0),LeaveApplication())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveApplicationsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String)
            ' Appends Nothing as user state and calls the full overload.
            Me.wsdlGetLeaveApplicationsAsync(apiKey, sectionId, employeeId, badgeNo, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveApplicationsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetLeaveApplicationsOperationCompleted Is Nothing) Then
                Me.wsdlGetLeaveApplicationsOperationCompleted = AddressOf Me.OnwsdlGetLeaveApplicationsOperationCompleted
            End If
            ' The argument array must stay identical in order to the one in the blocking function,
            ' because both go through the same method description.
            Me.InvokeAsync("wsdlGetLeaveApplications", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified}, Me.wsdlGetLeaveApplicationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished result for the leave-applications listeners; with no subscriber the
        ''' result is discarded.
        ''' </summary>
        Private Sub OnwsdlGetLeaveApplicationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetLeaveApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetLeaveApplicationsCompleted(Me, New wsdlGetLeaveApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetDeletedLeaveApplications", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetDeletedLeaveApplications(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String) As <System.Xml.Serialization.SoapElementAttribute("return")> LeaveApplication()
            ' Has the same parameters and return type as wsdlGetLeaveApplications but names a
            ' different method, so Invoke reads this function's own SoapRpcMethod attribute,
            ' including its action string.
            Dim results() As Object = Me.Invoke("wsdlGetDeletedLeaveApplications", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified})
            ' The reply is read as a LeaveApplication array, the same element type as the
            ' non-deleted query.
            Return CType(results(0),LeaveApplication())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetDeletedLeaveApplicationsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String)
            Me.wsdlGetDeletedLeaveApplicationsAsync(apiKey, sectionId, employeeId, badgeNo, lastModified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetDeletedLeaveApplicationsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal lastModified As String, ByVal userState As Object)
            If (Me.wsdlGetDeletedLeaveApplicationsOperationCompleted Is Nothing) Then
                Me.wsdlGetDeletedLeaveApplicationsOperationCompleted = AddressOf Me.OnwsdlGetDeletedLeaveApplicationsOperationCompleted
            End If
            ' Queues the deleted-applications request; results arrive through the handler below.
            Me.InvokeAsync("wsdlGetDeletedLeaveApplications", New Object() {apiKey, sectionId, employeeId, badgeNo, lastModified}, Me.wsdlGetDeletedLeaveApplicationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises wsdlGetDeletedLeaveApplicationsCompleted with the copied completion data when
        ''' someone is subscribed.
        ''' </summary>
        Private Sub OnwsdlGetDeletedLeaveApplicationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetDeletedLeaveApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetDeletedLeaveApplicationsCompleted(Me, New wsdlGetDeletedLeaveApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetLeaveApplicationsV2", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetLeaveApplicationsV2(ByVal apiKey As String, ByVal getLeaveApplicationsV2Request As getLeaveApplicationsV2Request) As <System.Xml.Serialization.SoapElementAttribute("return")> GetLeaveApplicationsV2Response
            ' Unlike the older leave-application call, the filters travel in one request object,
            ' which the serializer writes as a single encoded parameter, and a single response
            ' object comes back instead of an array.
            Dim results() As Object = Me.Invoke("wsdlGetLeaveApplicationsV2", New Object() {apiKey, getLeaveApplicationsV2Request})
            ' A response missing its return value casts to Nothing, so callers must test for it
            ' before reading its members.
            Return CType(results(0),GetLeaveApplicationsV2Response)
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveApplicationsV2Async(ByVal apiKey As String, ByVal getLeaveApplicationsV2Request As getLeaveApplicationsV2Request)
            ' Forwards to the overload that takes a user state.
            Me.wsdlGetLeaveApplicationsV2Async(apiKey, getLeaveApplicationsV2Request, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetLeaveApplicationsV2Async(ByVal apiKey As String, ByVal getLeaveApplicationsV2Request As getLeaveApplicationsV2Request, ByVal userState As Object)
            If (Me.wsdlGetLeaveApplicationsV2OperationCompleted Is Nothing) Then
                Me.wsdlGetLeaveApplicationsV2OperationCompleted = AddressOf Me.OnwsdlGetLeaveApplicationsV2OperationCompleted
            End If
            ' The request object is passed by reference into the argument array; changing it
            ' before serialization happens may change what is sent.
            Me.InvokeAsync("wsdlGetLeaveApplicationsV2", New Object() {apiKey, getLeaveApplicationsV2Request}, Me.wsdlGetLeaveApplicationsV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the V2 leave-applications call.
        ''' </summary>
        Private Sub OnwsdlGetLeaveApplicationsV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetLeaveApplicationsV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetLeaveApplicationsV2Completed(Me, New wsdlGetLeaveApplicationsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetSchedules", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSchedules(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer, ByVal getSubUnits As Integer, ByVal lastModifiedToTime As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Schedule()
            ' Thirteen values are sent, in the order of the parameter list: key, sectionId,
            ' employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave,
            ' lastModified, scheduleId, getSubUnits and lastModifiedToTime. Swapping two of the
            ' same type, such as fromTime and toDate, would compile and still send wrong data.
            Dim results() As Object = Me.Invoke("wsdlGetSchedules", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId, getSubUnits, lastModifiedToTime})
            Return CType(results(0),Schedule())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSchedulesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer, ByVal getSubUnits As Integer, ByVal lastModifiedToTime As String)
            ' Passes all thirteen values on unchanged, plus Nothing as the user state.
            Me.wsdlGetSchedulesAsync(apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId, getSubUnits, lastModifiedToTime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSchedulesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer, ByVal getSubUnits As Integer, ByVal lastModifiedToTime As String, ByVal userState As Object)
            If (Me.wsdlGetSchedulesOperationCompleted Is Nothing) Then
                Me.wsdlGetSchedulesOperationCompleted = AddressOf Me.OnwsdlGetSchedulesOperationCompleted
            End If
            ' Must list the same thirteen values in the same order as the blocking function.
            Me.InvokeAsync("wsdlGetSchedules", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId, getSubUnits, lastModifiedToTime}, Me.wsdlGetSchedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that feeds wsdlGetSchedulesCompleted.
        ''' </summary>
        Private Sub OnwsdlGetSchedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetSchedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetSchedulesCompleted(Me, New wsdlGetSchedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/GetSchedulesForAllUnits", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetSchedulesForAllUnits(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> Schedule()
            ' Eleven values: the same as wsdlGetSchedules up to scheduleId, without getSubUnits
            ' and lastModifiedToTime.
            Dim results() As Object = Me.Invoke("wsdlGetSchedulesForAllUnits", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId})
            Return CType(results(0),Schedule())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSchedulesForAllUnitsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer)
            Me.wsdlGetSchedulesForAllUnitsAsync(apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetSchedulesForAllUnitsAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal scheduleId As Integer, ByVal userState As Object)
            If (Me.wsdlGetSchedulesForAllUnitsOperationCompleted Is Nothing) Then
                Me.wsdlGetSchedulesForAllUnitsOperationCompleted = AddressOf Me.OnwsdlGetSchedulesForAllUnitsOperationCompleted
            End If
            ' The eleven-element array must line up with the eleven parameters of the blocking
            ' function.
            Me.InvokeAsync("wsdlGetSchedulesForAllUnits", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, scheduleId}, Me.wsdlGetSchedulesForAllUnitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the all-units schedules event when a handler is present.
        ''' </summary>
        Private Sub OnwsdlGetSchedulesForAllUnitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetSchedulesForAllUnitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetSchedulesForAllUnitsCompleted(Me, New wsdlGetSchedulesForAllUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("uri:FlexForce/wsdlGetDeletedSchedules", RequestNamespace:="uri:FlexForce", ResponseNamespace:="uri:FlexForce")>  _
        Public Function wsdlGetDeletedSchedules(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal lastModifiedToTime As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Schedule()
            ' Eleven values again, but the final slot holds lastModifiedToTime and there is no
            ' scheduleId, so this array is not interchangeable with the one in
            ' wsdlGetSchedulesForAllUnits although the counts match.
            Dim results() As Object = Me.Invoke("wsdlGetDeletedSchedules", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, lastModifiedToTime})
            Return CType(results(0),Schedule())
        End Function
        
        '''<remarks/>
        Public Overloads Sub wsdlGetDeletedSchedulesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal lastModifiedToTime As String)
            Me.wsdlGetDeletedSchedulesAsync(apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, lastModifiedToTime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub wsdlGetDeletedSchedulesAsync(ByVal apiKey As String, ByVal sectionId As Integer, ByVal employeeId As Integer, ByVal badgeNo As String, ByVal fromDate As String, ByVal fromTime As String, ByVal toDate As String, ByVal toTime As String, ByVal unassignedShiftsFromLeave As Integer, ByVal lastModified As String, ByVal lastModifiedToTime As String, ByVal userState As Object)
            If (Me.wsdlGetDeletedSchedulesOperationCompleted Is Nothing) Then
                Me.wsdlGetDeletedSchedulesOperationCompleted = AddressOf Me.OnwsdlGetDeletedSchedulesOperationCompleted
            End If
            ' Starts the deleted-schedules request with the shared lazily created callback.
            Me.InvokeAsync("wsdlGetDeletedSchedules", New Object() {apiKey, sectionId, employeeId, badgeNo, fromDate, fromTime, toDate, toTime, unassignedShiftsFromLeave, lastModified, lastModifiedToTime}, Me.wsdlGetDeletedSchedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler: it copies the outcome into
        ''' wsdlGetDeletedSchedulesCompletedEventArgs for any subscribers.
        ''' </summary>
        Private Sub OnwsdlGetDeletedSchedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.wsdlGetDeletedSchedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent wsdlGetDeletedSchedulesCompleted(Me, New wsdlGetDeletedSchedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
