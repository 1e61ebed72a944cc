' Client-side proxy methods that send SOAP calls to a remote EPOS data import service, covering
' sales validation, pre-sales bookings, PLU stock levels, and location, clerk, employee and
' job-code records. Each operation has a blocking form that passes its arguments in declaration
' order to Invoke and casts the first returned element. Each also has asynchronous forms that pass
' the same array to InvokeAsync with a per-operation completion callback. That callback delegate
' is created lazily on first use and then reused. On completion it repackages the
' InvokeCompletedEventArgs into an operation-specific event, but only when handlers are attached.
' Company code, user name and password travel as ordinary parameters on every call rather than
' through instance state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts a ValidateSales call without blocking: the call returns at once and the outcome
        ''' arrives later through the ValidateSalesCompleted event. userState is passed through
        ''' unchanged to the completed event, so a caller with several overlapping calls can tell
        ''' their results apart. The same value is also the key that CancelAsync uses to cancel a
        ''' pending call.
        ''' </summary>
        Public Overloads Sub ValidateSalesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The completion delegate is built only once per instance and cached in this field, so
            ' later async calls reuse the same SendOrPostCallback instead of allocating a new one
            ' each time.
            If (Me.ValidateSalesOperationCompleted Is Nothing) Then
                Me.ValidateSalesOperationCompleted = AddressOf Me.OnValidateSalesOperationCompleted
            End If
            ' The array must list values in the same order as the parameters of the SOAP method
            ' named by the first argument, because InvokeAsync serializes them by position against
            ' that method's metadata. A reordered array sends values under the wrong XML elements.
            Me.InvokeAsync("ValidateSales", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword}, Me.ValidateSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, faulted or was cancelled. It
        ''' runs on the synchronization context that was current when the call started, and arg is
        ''' the InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnValidateSalesOperationCompleted(ByVal arg As Object)
            ' ValidateSalesCompletedEvent is the hidden backing delegate of the
            ' ValidateSalesCompleted event. When no handler is attached, the outcome is dropped
            ' without building event arguments, so an error from a call nobody listens to is not
            ' surfaced anywhere.
            If (Not (Me.ValidateSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args, so handlers must check Error and Cancelled to learn whether the call
                ' actually produced a result.
                RaiseEvent ValidateSalesCompleted(Me, New ValidateSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction header value. Literal use with Wrapped
        ''' style makes the request body a single element named after the operation in the given
        ''' namespace, with one child element per parameter, named after the parameter. Renaming a
        ''' parameter or changing these strings changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetPreSalesHeader", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreSalesHeader(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iEcrNo As Integer, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String) As cGetPreSalesHeaderResult
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' failure instead of returning. results holds the return value at index 0, followed by
            ' any ByRef parameters.
            Dim results() As Object = Me.Invoke("GetPreSalesHeader", New Object() {szCompanyCode, szLocation, iEcrNo, szBookingRef, szUserName, szPassword})
            ' CType is a plain cast of the deserialized object, so a missing result element gives
            ' Nothing rather than an error, and callers must check before reading fields.
            Return CType(results(0),cGetPreSalesHeaderResult)
        End Function
        
        ''' <summary>
        ''' This convenience overload starts the call with a Nothing userState, so a completed event
        ''' from it cannot be matched to a particular call when several run at once.
        ''' </summary>
        Public Overloads Sub GetPreSalesHeaderAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iEcrNo As Integer, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetPreSalesHeaderAsync(szCompanyCode, szLocation, iEcrNo, szBookingRef, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub GetPreSalesHeaderAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iEcrNo As Integer, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetPreSalesHeaderOperationCompleted Is Nothing) Then
                Me.GetPreSalesHeaderOperationCompleted = AddressOf Me.OnGetPreSalesHeaderOperationCompleted
            End If
            ' Uses the same argument array and order as the synchronous GetPreSalesHeader above,
            ' so a change to one must be mirrored in the other.
            Me.InvokeAsync("GetPreSalesHeader", New Object() {szCompanyCode, szLocation, iEcrNo, szBookingRef, szUserName, szPassword}, Me.GetPreSalesHeaderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to GetPreSalesHeaderCompleted only when a handler is attached, in
        ''' the same way as the ValidateSales completion handler.
        ''' </summary>
        Private Sub OnGetPreSalesHeaderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreSalesHeaderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreSalesHeaderCompleted(Me, New GetPreSalesHeaderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the company code and booking reference identify the booking here; unlike
        ''' GetPreSalesHeader, no location, terminal number or clerk is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/DeletePreSales", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePreSales(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesBookingResult
            Dim results() As Object = Me.Invoke("DeletePreSales", New Object() {szCompanyCode, szBookingRef, szUserName, szPassword})
            Return CType(results(0),cPreSalesBookingResult)
        End Function
        
        Public Overloads Sub DeletePreSalesAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.DeletePreSalesAsync(szCompanyCode, szBookingRef, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub DeletePreSalesAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.DeletePreSalesOperationCompleted Is Nothing) Then
                Me.DeletePreSalesOperationCompleted = AddressOf Me.OnDeletePreSalesOperationCompleted
            End If
            ' The four-element array matches the synchronous DeletePreSales parameters one for
            ' one; adding a parameter to that method without updating this array shifts every
            ' later value.
            Me.InvokeAsync("DeletePreSales", New Object() {szCompanyCode, szBookingRef, szUserName, szPassword}, Me.DeletePreSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePreSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePreSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePreSalesCompleted(Me, New DeletePreSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four arguments as DeletePreSales but returns a cPreSalesBooking object
        ''' rather than a cPreSalesBookingResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetPreSalesBookingTransaction", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreSalesBookingTransaction(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesBooking
            Dim results() As Object = Me.Invoke("GetPreSalesBookingTransaction", New Object() {szCompanyCode, szBookingRef, szUserName, szPassword})
            Return CType(results(0),cPreSalesBooking)
        End Function
        
        Public Overloads Sub GetPreSalesBookingTransactionAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetPreSalesBookingTransactionAsync(szCompanyCode, szBookingRef, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub GetPreSalesBookingTransactionAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetPreSalesBookingTransactionOperationCompleted Is Nothing) Then
                Me.GetPreSalesBookingTransactionOperationCompleted = AddressOf Me.OnGetPreSalesBookingTransactionOperationCompleted
            End If
            ' InvokeAsync queues the request and returns immediately. Any server fault or network
            ' failure surfaces only as Error on the completed event args, never as an exception
            ' from this call.
            Me.InvokeAsync("GetPreSalesBookingTransaction", New Object() {szCompanyCode, szBookingRef, szUserName, szPassword}, Me.GetPreSalesBookingTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreSalesBookingTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreSalesBookingTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreSalesBookingTransactionCompleted(Me, New GetPreSalesBookingTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header object and detail array are serialized as nested XML elements, and
        ''' dTotalUseValue as a double. A Nothing detail array and a zero-length array do not
        ''' serialize the same way, so the server can see them differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/UpdatePreSalesBooking", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePreSalesBooking(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal dTotalUseValue As Double, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesBookingResult
            ' Header, details and total all go in one request body, so the detail array size
            ' directly drives message size.
            Dim results() As Object = Me.Invoke("UpdatePreSalesBooking", New Object() {szCompanyCode, objPreSalesHeader, arrPreSalesDetails, dTotalUseValue, szUserName, szPassword})
            Return CType(results(0),cPreSalesBookingResult)
        End Function
        
        Public Overloads Sub UpdatePreSalesBookingAsync(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal dTotalUseValue As Double, ByVal szUserName As String, ByVal szPassword As String)
            ' Delegates with a Nothing userState; the header and detail objects are handed on as
            ' they are, not copied here.
            Me.UpdatePreSalesBookingAsync(szCompanyCode, objPreSalesHeader, arrPreSalesDetails, dTotalUseValue, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub UpdatePreSalesBookingAsync(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal dTotalUseValue As Double, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.UpdatePreSalesBookingOperationCompleted Is Nothing) Then
                Me.UpdatePreSalesBookingOperationCompleted = AddressOf Me.OnUpdatePreSalesBookingOperationCompleted
            End If
            Me.InvokeAsync("UpdatePreSalesBooking", New Object() {szCompanyCode, objPreSalesHeader, arrPreSalesDetails, dTotalUseValue, szUserName, szPassword}, Me.UpdatePreSalesBookingOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePreSalesBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePreSalesBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePreSalesBookingCompleted(Me, New UpdatePreSalesBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' objResult is ByRef, so it is both sent as an input element and read back from the
        ''' response. bFinalize, location, till number and clerk ID travel alongside the booking
        ''' reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetPreSalesBooking", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreSalesBooking(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal bFinalize As Boolean, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByRef objResult As cPreSalesBookingResult, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesDetail()
            ' objResult is included in the request array because a ByRef parameter is an in/out
            ' SOAP element; its current value, even Nothing, is serialized as input.
            Dim results() As Object = Me.Invoke("GetPreSalesBooking", New Object() {szCompanyCode, szBookingRef, bFinalize, szLocation, iTillNo, lClerkID, objResult, szUserName, szPassword})
            ' Response elements follow the method signature: index 0 is the return value and index
            ' 1 is the out value for objResult, which replaces whatever the caller passed in. For
            ' example, a response with three detail lines gives results(0) as a three-element
            ' cPreSalesDetail array and results(1) as the result record.
            objResult = CType(results(1),cPreSalesBookingResult)
            Return CType(results(0),cPreSalesDetail())
        End Function
        
        ''' <summary>
        ''' The async overloads take objResult ByVal, so the server's returned result record is
        ''' never written back to the caller's variable. It is only reachable through the results
        ''' carried by GetPreSalesBookingCompleted.
        ''' </summary>
        Public Overloads Sub GetPreSalesBookingAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal bFinalize As Boolean, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByVal objResult As cPreSalesBookingResult, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetPreSalesBookingAsync(szCompanyCode, szBookingRef, bFinalize, szLocation, iTillNo, lClerkID, objResult, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub GetPreSalesBookingAsync(ByVal szCompanyCode As String, ByVal szBookingRef As String, ByVal bFinalize As Boolean, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByVal objResult As cPreSalesBookingResult, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetPreSalesBookingOperationCompleted Is Nothing) Then
                Me.GetPreSalesBookingOperationCompleted = AddressOf Me.OnGetPreSalesBookingOperationCompleted
            End If
            ' The position of objResult in this array must match its position in the synchronous
            ' signature, because the response's out value is matched back by that layout.
            Me.InvokeAsync("GetPreSalesBooking", New Object() {szCompanyCode, szBookingRef, bFinalize, szLocation, iTillNo, lClerkID, objResult, szUserName, szPassword}, Me.GetPreSalesBookingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreSalesBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreSalesBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreSalesBookingCompleted(Me, New GetPreSalesBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same in/out pattern as GetPreSalesBooking: objResult is sent and comes back
        ''' at index 1, while the header array comes back at index 0. The till number is a Long
        ''' here, whereas GetPreSalesBooking takes it as Integer, and dtBusDate is serialized as an
        ''' XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/ListPreSales", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListPreSales(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal dtBusDate As Date, ByRef objResult As cPreSalesBookingResult, ByVal bNonCompleteOnly As Boolean, ByVal szFilterRef As String, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesHeader()
            Dim results() As Object = Me.Invoke("ListPreSales", New Object() {szCompanyCode, szLocation, lTillNo, dtBusDate, objResult, bNonCompleteOnly, szFilterRef, szUserName, szPassword})
            ' The caller's objResult is overwritten unconditionally, even when the returned header
            ' array is empty or Nothing.
            objResult = CType(results(1),cPreSalesBookingResult)
            Return CType(results(0),cPreSalesHeader())
        End Function
        
        ''' <summary>
        ''' objResult is ByVal in the async forms: the bNonCompleteOnly and szFilterRef filters are
        ''' sent the same way, but the result record comes back only through ListPreSalesCompleted.
        ''' </summary>
        Public Overloads Sub ListPreSalesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal dtBusDate As Date, ByVal objResult As cPreSalesBookingResult, ByVal bNonCompleteOnly As Boolean, ByVal szFilterRef As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.ListPreSalesAsync(szCompanyCode, szLocation, lTillNo, dtBusDate, objResult, bNonCompleteOnly, szFilterRef, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ListPreSalesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal dtBusDate As Date, ByVal objResult As cPreSalesBookingResult, ByVal bNonCompleteOnly As Boolean, ByVal szFilterRef As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ListPreSalesOperationCompleted Is Nothing) Then
                Me.ListPreSalesOperationCompleted = AddressOf Me.OnListPreSalesOperationCompleted
            End If
            Me.InvokeAsync("ListPreSales", New Object() {szCompanyCode, szLocation, lTillNo, dtBusDate, objResult, bNonCompleteOnly, szFilterRef, szUserName, szPassword}, Me.ListPreSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnListPreSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListPreSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListPreSalesCompleted(Me, New ListPreSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same header and detail types as UpdatePreSalesBooking but has no
        ''' dTotalUseValue argument, and returns only the result record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/AddPreSales", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPreSales(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal szUserName As String, ByVal szPassword As String) As cPreSalesBookingResult
            Dim results() As Object = Me.Invoke("AddPreSales", New Object() {szCompanyCode, objPreSalesHeader, arrPreSalesDetails, szUserName, szPassword})
            ' A response with no result element yields Nothing here, so callers cannot assume an
            ' object is always returned.
            Return CType(results(0),cPreSalesBookingResult)
        End Function
        
        Public Overloads Sub AddPreSalesAsync(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal szUserName As String, ByVal szPassword As String)
            Me.AddPreSalesAsync(szCompanyCode, objPreSalesHeader, arrPreSalesDetails, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub AddPreSalesAsync(ByVal szCompanyCode As String, ByVal objPreSalesHeader As cPreSalesHeader, ByVal arrPreSalesDetails() As cPreSalesDetail, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.AddPreSalesOperationCompleted Is Nothing) Then
                Me.AddPreSalesOperationCompleted = AddressOf Me.OnAddPreSalesOperationCompleted
            End If
            ' The header and detail array are placed in the request array as references; the
            ' serializer reads them when the request is built.
            Me.InvokeAsync("AddPreSales", New Object() {szCompanyCode, objPreSalesHeader, arrPreSalesDetails, szUserName, szPassword}, Me.AddPreSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPreSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPreSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPreSalesCompleted(Me, New AddPreSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The company argument is named szCompany here, not szCompanyCode. Under Wrapped style
        ''' that name becomes the request element name, so it must match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/ResetCompanyAlertsCache", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetCompanyAlertsCache(ByVal szCompany As String, ByVal szUserName As String, ByVal szPassword As String) As Boolean
            Dim results() As Object = Me.Invoke("ResetCompanyAlertsCache", New Object() {szCompany, szUserName, szPassword})
            ' CType unboxes the deserialized Boolean. If results(0) were Nothing, CType would
            ' yield False rather than throwing, so a missing value looks the same as a reported
            ' failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ResetCompanyAlertsCacheAsync(ByVal szCompany As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Starts the reset with a Nothing userState; the Boolean outcome reaches callers only
            ' through ResetCompanyAlertsCacheCompleted.
            Me.ResetCompanyAlertsCacheAsync(szCompany, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ResetCompanyAlertsCacheAsync(ByVal szCompany As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ResetCompanyAlertsCacheOperationCompleted Is Nothing) Then
                Me.ResetCompanyAlertsCacheOperationCompleted = AddressOf Me.OnResetCompanyAlertsCacheOperationCompleted
            End If
            Me.InvokeAsync("ResetCompanyAlertsCache", New Object() {szCompany, szUserName, szPassword}, Me.ResetCompanyAlertsCacheOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetCompanyAlertsCacheOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetCompanyAlertsCacheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetCompanyAlertsCacheCompleted(Me, New ResetCompanyAlertsCacheCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Credentials sit in the middle of the argument list, before lPluNo, and use the element
        ''' names szWebUserName and szWebPassword rather than szUserName and szPassword. Both this
        ''' order in the arrays below and these names must stay as the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetPluStockLevels", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPluStockLevels(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUserName As String, ByVal szWebPassword As String, ByVal lPluNo As Long) As cGetPluStockLevelsResult
            Dim results() As Object = Me.Invoke("GetPluStockLevels", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUserName, szWebPassword, lPluNo})
            Return CType(results(0),cGetPluStockLevelsResult)
        End Function
        
        Public Overloads Sub GetPluStockLevelsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUserName As String, ByVal szWebPassword As String, ByVal lPluNo As Long)
            Me.GetPluStockLevelsAsync(szCompanyCode, szLocation, iTerminalNo, szWebUserName, szWebPassword, lPluNo, Nothing)
        End Sub
        
        Public Overloads Sub GetPluStockLevelsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUserName As String, ByVal szWebPassword As String, ByVal lPluNo As Long, ByVal userState As Object)
            If (Me.GetPluStockLevelsOperationCompleted Is Nothing) Then
                Me.GetPluStockLevelsOperationCompleted = AddressOf Me.OnGetPluStockLevelsOperationCompleted
            End If
            ' lPluNo is last in this array, after the credentials, matching the synchronous
            ' signature; moving it would send the PLU number under a credential element.
            Me.InvokeAsync("GetPluStockLevels", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUserName, szWebPassword, lPluNo}, Me.GetPluStockLevelsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPluStockLevelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPluStockLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPluStockLevelsCompleted(Me, New GetPluStockLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Company code and credentials are named sCompanyCode, UserName and Password here, and
        ''' these names become the request element names under Wrapped style, unlike the sz-prefixed
        ''' names used by the pre-sales operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetLocationRecords", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationRecords(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String) As cGetLocationRecordsResult
            Dim results() As Object = Me.Invoke("GetLocationRecords", New Object() {sCompanyCode, szLocation, UserName, Password})
            Return CType(results(0),cGetLocationRecordsResult)
        End Function
        
        Public Overloads Sub GetLocationRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String)
            Me.GetLocationRecordsAsync(sCompanyCode, szLocation, UserName, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetLocationRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetLocationRecordsOperationCompleted Is Nothing) Then
                Me.GetLocationRecordsOperationCompleted = AddressOf Me.OnGetLocationRecordsOperationCompleted
            End If
            ' Uses the same four-value array as the synchronous GetLocationRecords; userState
            ' travels separately and is not part of the SOAP request.
            Me.InvokeAsync("GetLocationRecords", New Object() {sCompanyCode, szLocation, UserName, Password}, Me.GetLocationRecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLocationRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLocationRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLocationRecordsCompleted(Me, New GetLocationRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds lClerkNo as a 64-bit value between the location and the credentials; both the sync
        ''' and async arrays keep it in that position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetClerkRecords", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClerkRecords(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lClerkNo As Long, ByVal UserName As String, ByVal Password As String) As cGetClerkRecordsResult
            Dim results() As Object = Me.Invoke("GetClerkRecords", New Object() {sCompanyCode, szLocation, lClerkNo, UserName, Password})
            Return CType(results(0),cGetClerkRecordsResult)
        End Function
        
        Public Overloads Sub GetClerkRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lClerkNo As Long, ByVal UserName As String, ByVal Password As String)
            Me.GetClerkRecordsAsync(sCompanyCode, szLocation, lClerkNo, UserName, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetClerkRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lClerkNo As Long, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetClerkRecordsOperationCompleted Is Nothing) Then
                Me.GetClerkRecordsOperationCompleted = AddressOf Me.OnGetClerkRecordsOperationCompleted
            End If
            ' The completion callback registered here is shared by every GetClerkRecords async
            ' call on this instance; calls are told apart only by userState.
            Me.InvokeAsync("GetClerkRecords", New Object() {sCompanyCode, szLocation, lClerkNo, UserName, Password}, Me.GetClerkRecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClerkRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetClerkRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClerkRecordsCompleted(Me, New GetClerkRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an employee ID string in place of a location, so the request is keyed by company
        ''' code and employee ID alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetEmployeeRecords", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployeeRecords(ByVal sCompanyCode As String, ByVal szEmployeeID As String, ByVal UserName As String, ByVal Password As String) As cGetEmployeeRecordsResult
            Dim results() As Object = Me.Invoke("GetEmployeeRecords", New Object() {sCompanyCode, szEmployeeID, UserName, Password})
            Return CType(results(0),cGetEmployeeRecordsResult)
        End Function
        
        Public Overloads Sub GetEmployeeRecordsAsync(ByVal sCompanyCode As String, ByVal szEmployeeID As String, ByVal UserName As String, ByVal Password As String)
            Me.GetEmployeeRecordsAsync(sCompanyCode, szEmployeeID, UserName, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetEmployeeRecordsAsync(ByVal sCompanyCode As String, ByVal szEmployeeID As String, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetEmployeeRecordsOperationCompleted Is Nothing) Then
                Me.GetEmployeeRecordsOperationCompleted = AddressOf Me.OnGetEmployeeRecordsOperationCompleted
            End If
            Me.InvokeAsync("GetEmployeeRecords", New Object() {sCompanyCode, szEmployeeID, UserName, Password}, Me.GetEmployeeRecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmployeeRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmployeeRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmployeeRecordsCompleted(Me, New GetEmployeeRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same argument shape and names as GetLocationRecords, differing only in the
        ''' operation name, SOAPAction and result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetJobCodeRecords", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobCodeRecords(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String) As cGetJobCodeRecordsResult
            Dim results() As Object = Me.Invoke("GetJobCodeRecords", New Object() {sCompanyCode, szLocation, UserName, Password})
            Return CType(results(0),cGetJobCodeRecordsResult)
        End Function
        
        Public Overloads Sub GetJobCodeRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String)
            Me.GetJobCodeRecordsAsync(sCompanyCode, szLocation, UserName, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback and positional-array pattern as the other async starters,
        ''' and the userState passed here is returned with the completion.
        ''' </summary>
        Public Overloads Sub GetJobCodeRecordsAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetJobCodeRecordsOperationCompleted Is Nothing) Then
                Me.GetJobCodeRecordsOperationCompleted = AddressOf Me.OnGetJobCodeRecordsOperationCompleted
            End If
            Me.InvokeAsync("GetJobCodeRecords", New Object() {sCompanyCode, szLocation, UserName, Password}, Me.GetJobCodeRecordsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
