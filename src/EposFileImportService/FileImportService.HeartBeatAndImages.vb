' Exposes operations of a remote SOAP file import service as client calls, built on the base
' class's synchronous Invoke and event-based InvokeAsync. Each operation follows one pattern. A
' blocking function packs its arguments into an object array in signature order, passes it to
' Invoke under the operation name, and casts the first result. An Async pair sends the same array
' through InvokeAsync. A private On…OperationCompleted callback turns the base class's
' InvokeCompletedEventArgs into a typed Completed event. Each operation's callback delegate field
' is filled on its first async call and reused after that. The operation name string, the
' attribute values and the argument order must stay in step with the synchronous method's
' signature.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the CheckDefrag operation. InvokeAsync posts it through the
        ''' AsyncOperation it created, so in a UI application it runs on the context that started
        ''' the call.
        ''' </summary>
        Private Sub OnCheckDefragOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field that VB creates for the CheckDefragCompleted event.
            ' With no subscribers, the cast and the event-args allocation are skipped entirely.
            If (Not (Me.CheckDefragCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands the callback an InvokeCompletedEventArgs, so this
                ' narrowing cast matches what the base class posts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. Subscribers
                ' should check Error and Cancelled before using the results, because a failed or
                ' cancelled call carries no usable return value.
                RaiseEvent CheckDefragCompleted(Me, New CheckDefragCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Literal use with Wrapped style means
        ''' the arguments are written as schema-typed child elements of one element named after the
        ''' operation, in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/HeartBeatv3", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function HeartBeatv3(ByVal objBeatRec As cEcrInfo, ByVal eNumAppType As eApplicationType) As HeartBearResult_Result2
            ' Invoke blocks the calling thread until the response arrives or the base class
            ' Timeout elapses. A SOAP fault or transport failure surfaces as an exception here
            ' rather than as a return value. The string must equal this method's name, because the
            ' base class finds the attribute and parameter metadata by that name.
            Dim results() As Object = Me.Invoke("HeartBeatv3", New Object() {objBeatRec, eNumAppType})
            ' Element 0 of the results array is the deserialized return value; any out parameters
            ' would follow it. This operation and HeartBeatv2 share the same result type.
            Return CType(results(0),HeartBearResult_Result2)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state. Handlers then cannot tell this
        ''' call apart from other pending HeartBeatv3 calls by UserState.
        ''' </summary>
        Public Overloads Sub HeartBeatv3Async(ByVal objBeatRec As cEcrInfo, ByVal eNumAppType As eApplicationType)
            Me.HeartBeatv3Async(objBeatRec, eNumAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome arrives later through HeartBeatv3Completed, carrying
        ''' userState back so the caller can match the response to this request.
        ''' </summary>
        Public Overloads Sub HeartBeatv3Async(ByVal objBeatRec As cEcrInfo, ByVal eNumAppType As eApplicationType, ByVal userState As Object)
            ' The delegate is created only on the first async call and then reused. It must be set
            ' before InvokeAsync, otherwise the base class would have no callback to post the
            ' result to.
            If (Me.HeartBeatv3OperationCompleted Is Nothing) Then
                Me.HeartBeatv3OperationCompleted = AddressOf Me.OnHeartBeatv3OperationCompleted
            End If
            ' Serialization metadata comes from the synchronous HeartBeatv3 method named here, so
            ' the array order must match that method's parameter list.
            Me.InvokeAsync("HeartBeatv3", New Object() {objBeatRec, eNumAppType}, Me.HeartBeatv3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data into HeartBeatv3CompletedEventArgs, whose typed result the
        ''' subscriber reads after checking Error and Cancelled.
        ''' </summary>
        Private Sub OnHeartBeatv3OperationCompleted(ByVal arg As Object)
            If (Not (Me.HeartBeatv3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HeartBeatv3Completed(Me, New HeartBeatv3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The six arguments, including the credentials, become child elements of the wrapper
        ''' element in exactly the order of the array built below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/PollReceiptVouchers", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function PollReceiptVouchers(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szComputerID As String) As cPollReceiptVouchersResult
            ' The integer terminal number is boxed into the array and written with the XML type of
            ' the Integer parameter declared on this method.
            Dim results() As Object = Me.Invoke("PollReceiptVouchers", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szComputerID})
            Return CType(results(0),cPollReceiptVouchersResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so overlapping calls cannot be told apart in the
        ''' completion handler.
        ''' </summary>
        Public Overloads Sub PollReceiptVouchersAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szComputerID As String)
            Me.PollReceiptVouchersAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szComputerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy-delegate and InvokeAsync sequence as the other operations. The argument
        ''' array must list the values in the same order as the synchronous PollReceiptVouchers
        ''' signature.
        ''' </summary>
        Public Overloads Sub PollReceiptVouchersAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szComputerID As String, ByVal userState As Object)
            If (Me.PollReceiptVouchersOperationCompleted Is Nothing) Then
                Me.PollReceiptVouchersOperationCompleted = AddressOf Me.OnPollReceiptVouchersOperationCompleted
            End If
            Me.InvokeAsync("PollReceiptVouchers", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szComputerID}, Me.PollReceiptVouchersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PollReceiptVouchersCompleted only when a handler is attached. Error and Cancelled
        ''' are copied across so that failures reach the subscriber instead of being lost on the
        ''' callback thread.
        ''' </summary>
        Private Sub OnPollReceiptVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.PollReceiptVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PollReceiptVouchersCompleted(Me, New PollReceiptVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with a SOAP action: the call still waits for the service's reply envelope, but no
        ''' return value is read from it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/RemoteAssistanceLoaded", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RemoteAssistanceLoaded(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eNumAppType As eApplicationType, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrFileBytes() As Byte, ByVal szCode As String, ByVal bError As Boolean, ByVal szError As String)
            ' The results array is discarded because the operation declares no return value. Any
            ' fault still raises an exception from Invoke. The byte array is written as base64
            ' text because of the XmlElementAttribute DataType on its parameter.
            Me.Invoke("RemoteAssistanceLoaded", New Object() {szKey, szCompanyCode, szLocation, iTerminalNo, eNumAppType, arrFileBytes, szCode, bError, szError})
        End Sub
        
        ''' <summary>
        ''' This overload's byte array parameter carries no XmlElementAttribute. That is harmless,
        ''' because serialization follows the synchronous method looked up by the operation name.
        ''' </summary>
        Public Overloads Sub RemoteAssistanceLoadedAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eNumAppType As eApplicationType, ByVal arrFileBytes() As Byte, ByVal szCode As String, ByVal bError As Boolean, ByVal szError As String)
            Me.RemoteAssistanceLoadedAsync(szKey, szCompanyCode, szLocation, iTerminalNo, eNumAppType, arrFileBytes, szCode, bError, szError, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the same nine-value array as the synchronous call. userState comes back unchanged
        ''' in the AsyncCompletedEventArgs of RemoteAssistanceLoadedCompleted.
        ''' </summary>
        Public Overloads Sub RemoteAssistanceLoadedAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eNumAppType As eApplicationType, ByVal arrFileBytes() As Byte, ByVal szCode As String, ByVal bError As Boolean, ByVal szError As String, ByVal userState As Object)
            If (Me.RemoteAssistanceLoadedOperationCompleted Is Nothing) Then
                Me.RemoteAssistanceLoadedOperationCompleted = AddressOf Me.OnRemoteAssistanceLoadedOperationCompleted
            End If
            ' The order here must stay identical to the synchronous signature. For example,
            ' swapping bError and szError would put a String where the serializer expects a
            ' Boolean.
            Me.InvokeAsync("RemoteAssistanceLoaded", New Object() {szKey, szCompanyCode, szLocation, iTerminalNo, eNumAppType, arrFileBytes, szCode, bError, szError}, Me.RemoteAssistanceLoadedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for a call with no result.
        ''' </summary>
        Private Sub OnRemoteAssistanceLoadedOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoteAssistanceLoadedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds a plain AsyncCompletedEventArgs, since there is no Results array to
                ' expose. Only Error, Cancelled and UserState reach the handler.
                RaiseEvent RemoteAssistanceLoadedCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike PollReceiptVouchers, this operation takes the application type first and the
        ''' credentials before the company code, so arguments cannot be copied positionally between
        ''' the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/CheckSuspendedStatus", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CheckSuspendedStatus(ByVal eNumAppType As eApplicationType, ByVal szUserName As String, ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cCheckSuspendedStatusResult
            ' The array order follows this method's own parameter list: eNumAppType, user name,
            ' password, company code, location, terminal number.
            Dim results() As Object = Me.Invoke("CheckSuspendedStatus", New Object() {eNumAppType, szUserName, szPassword, szCompanyCode, szLocation, iTerminalNo})
            Return CType(results(0),cCheckSuspendedStatusResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub CheckSuspendedStatusAsync(ByVal eNumAppType As eApplicationType, ByVal szUserName As String, ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer)
            Me.CheckSuspendedStatusAsync(eNumAppType, szUserName, szPassword, szCompanyCode, szLocation, iTerminalNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate once and then reuses it for every later
        ''' CheckSuspendedStatus call on this instance.
        ''' </summary>
        Public Overloads Sub CheckSuspendedStatusAsync(ByVal eNumAppType As eApplicationType, ByVal szUserName As String, ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            If (Me.CheckSuspendedStatusOperationCompleted Is Nothing) Then
                Me.CheckSuspendedStatusOperationCompleted = AddressOf Me.OnCheckSuspendedStatusOperationCompleted
            End If
            Me.InvokeAsync("CheckSuspendedStatus", New Object() {eNumAppType, szUserName, szPassword, szCompanyCode, szLocation, iTerminalNo}, Me.CheckSuspendedStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the posted completion into CheckSuspendedStatusCompletedEventArgs, skipping all
        ''' work when nobody subscribes.
        ''' </summary>
        Private Sub OnCheckSuspendedStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckSuspendedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckSuspendedStatusCompleted(Me, New CheckSuspendedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest heartbeat: eight arguments, of which the last five describe the calling
        ''' machine. Each one becomes its own element in the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/HeartBeatv4", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function HeartBeatv4(ByVal objBeatRec As cEcrInfo4, ByVal eNumAppType As eApplicationType, ByVal szComputerID As String, ByVal szLatestFramework As String, ByVal szOSVersion As String, ByVal eWindowsUpdStatus As enumWindowsUpdateStatus, ByVal bDotNet4Compatable As Boolean, ByVal iTLS12Status As Integer) As cHeartBeatv4Result
            ' The enum argument is serialized by its member name under XML enum rules.
            ' iTLS12Status is passed as a raw Integer, so the callee gives the number its meaning.
            Dim results() As Object = Me.Invoke("HeartBeatv4", New Object() {objBeatRec, eNumAppType, szComputerID, szLatestFramework, szOSVersion, eWindowsUpdStatus, bDotNet4Compatable, iTLS12Status})
            Return CType(results(0),cHeartBeatv4Result)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload, adding Nothing as the ninth, user-state argument.
        ''' </summary>
        Public Overloads Sub HeartBeatv4Async(ByVal objBeatRec As cEcrInfo4, ByVal eNumAppType As eApplicationType, ByVal szComputerID As String, ByVal szLatestFramework As String, ByVal szOSVersion As String, ByVal eWindowsUpdStatus As enumWindowsUpdateStatus, ByVal bDotNet4Compatable As Boolean, ByVal iTLS12Status As Integer)
            Me.HeartBeatv4Async(objBeatRec, eNumAppType, szComputerID, szLatestFramework, szOSVersion, eWindowsUpdStatus, bDotNet4Compatable, iTLS12Status, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy-delegate pattern as the other operations. The eight-value array must
        ''' mirror the synchronous HeartBeatv4 parameter order exactly.
        ''' </summary>
        Public Overloads Sub HeartBeatv4Async(ByVal objBeatRec As cEcrInfo4, ByVal eNumAppType As eApplicationType, ByVal szComputerID As String, ByVal szLatestFramework As String, ByVal szOSVersion As String, ByVal eWindowsUpdStatus As enumWindowsUpdateStatus, ByVal bDotNet4Compatable As Boolean, ByVal iTLS12Status As Integer, ByVal userState As Object)
            If (Me.HeartBeatv4OperationCompleted Is Nothing) Then
                Me.HeartBeatv4OperationCompleted = AddressOf Me.OnHeartBeatv4OperationCompleted
            End If
            Me.InvokeAsync("HeartBeatv4", New Object() {objBeatRec, eNumAppType, szComputerID, szLatestFramework, szOSVersion, eWindowsUpdStatus, bDotNet4Compatable, iTLS12Status}, Me.HeartBeatv4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HeartBeatv4Completed with the typed args class for cHeartBeatv4Result.
        ''' </summary>
        Private Sub OnHeartBeatv4OperationCompleted(ByVal arg As Object)
            If (Not (Me.HeartBeatv4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HeartBeatv4Completed(Me, New HeartBeatv4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as HeartBeat, with the same parameter names and count, but a different
        ''' SOAP action and a different result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/HeartBeatv2", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function HeartBeatv2(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean) As HeartBearResult_Result2
            ' Sends objBeatRec and bKVMonitor as two wrapped elements and blocks until the
            ' response or a fault.
            Dim results() As Object = Me.Invoke("HeartBeatv2", New Object() {objBeatRec, bKVMonitor})
            Return CType(results(0),HeartBearResult_Result2)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state to the three-argument overload.
        ''' </summary>
        Public Overloads Sub HeartBeatv2Async(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean)
            Me.HeartBeatv2Async(objBeatRec, bKVMonitor, Nothing)
        End Sub
        
        ''' <summary>
        ''' HeartBeatv2 keeps its own delegate field and completion event, separate from HeartBeat,
        ''' so handlers for one never fire for the other.
        ''' </summary>
        Public Overloads Sub HeartBeatv2Async(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean, ByVal userState As Object)
            If (Me.HeartBeatv2OperationCompleted Is Nothing) Then
                Me.HeartBeatv2OperationCompleted = AddressOf Me.OnHeartBeatv2OperationCompleted
            End If
            Me.InvokeAsync("HeartBeatv2", New Object() {objBeatRec, bKVMonitor}, Me.HeartBeatv2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HeartBeatv2Completed only when it has subscribers.
        ''' </summary>
        Private Sub OnHeartBeatv2OperationCompleted(ByVal arg As Object)
            If (Not (Me.HeartBeatv2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HeartBeatv2Completed(Me, New HeartBeatv2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Oldest heartbeat signature. It returns HeartBearResult_Result, unlike the v2 and v3
        ''' calls, which share HeartBearResult_Result2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/HeartBeat", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function HeartBeat(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean) As HeartBearResult_Result
            Dim results() As Object = Me.Invoke("HeartBeat", New Object() {objBeatRec, bKVMonitor})
            ' The cast targets HeartBearResult_Result, so code that moves between heartbeat
            ' versions must also change the result type it expects.
            Return CType(results(0),HeartBearResult_Result)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub HeartBeatAsync(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean)
            Me.HeartBeatAsync(objBeatRec, bKVMonitor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the HeartBeat completion delegate and queues the two-value request.
        ''' </summary>
        Public Overloads Sub HeartBeatAsync(ByVal objBeatRec As cEcrInfo, ByVal bKVMonitor As Boolean, ByVal userState As Object)
            If (Me.HeartBeatOperationCompleted Is Nothing) Then
                Me.HeartBeatOperationCompleted = AddressOf Me.OnHeartBeatOperationCompleted
            End If
            Me.InvokeAsync("HeartBeat", New Object() {objBeatRec, bKVMonitor}, Me.HeartBeatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the posted completion into HeartBeatCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnHeartBeatOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeartBeatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HeartBeatCompleted(Me, New HeartBeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declares the terminal number as Long, unlike the Integer used by several operations
        ''' above, so it is written with the long XML type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/CheckForImageUpdates", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CheckForImageUpdates(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType) As cCheckForImagesUpdatesResult
            ' The array order is company code, user name, password, location, terminal number,
            ' application type, matching this signature rather than the GetPosLinkImageFile order.
            Dim results() As Object = Me.Invoke("CheckForImageUpdates", New Object() {sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType})
            Return CType(results(0),cCheckForImagesUpdatesResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload passing Nothing as user state.
        ''' </summary>
        Public Overloads Sub CheckForImageUpdatesAsync(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType)
            Me.CheckForImageUpdatesAsync(sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy-delegate and InvokeAsync sequence. The Long terminal number is boxed into
        ''' the array as Long.
        ''' </summary>
        Public Overloads Sub CheckForImageUpdatesAsync(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.CheckForImageUpdatesOperationCompleted Is Nothing) Then
                Me.CheckForImageUpdatesOperationCompleted = AddressOf Me.OnCheckForImageUpdatesOperationCompleted
            End If
            Me.InvokeAsync("CheckForImageUpdates", New Object() {sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType}, Me.CheckForImageUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CheckForImageUpdatesCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnCheckForImageUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckForImageUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckForImageUpdatesCompleted(Me, New CheckForImageUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a cImageFileList object alongside location and credentials. The object is
        ''' serialized as a nested element, using XML serialization rules for its type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetPosLinkImageFile", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetPosLinkImageFile(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType) As cGetUpdateFileResult
            ' Blocks until the file result arrives. The response body may be large, and the base
            ' class Timeout applies to the whole exchange.
            Dim results() As Object = Me.Invoke("GetPosLinkImageFile", New Object() {sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType})
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetPosLinkImageFileAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType)
            Me.GetPosLinkImageFileAsync(sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use and queues the seven-value request.
        ''' </summary>
        Public Overloads Sub GetPosLinkImageFileAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.GetPosLinkImageFileOperationCompleted Is Nothing) Then
                Me.GetPosLinkImageFileOperationCompleted = AddressOf Me.OnGetPosLinkImageFileOperationCompleted
            End If
            Me.InvokeAsync("GetPosLinkImageFile", New Object() {sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType}, Me.GetPosLinkImageFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion into GetPosLinkImageFileCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetPosLinkImageFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPosLinkImageFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPosLinkImageFileCompleted(Me, New GetPosLinkImageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same seven arguments in the same order as GetPosLinkImageFile, but returns a
        ''' Boolean instead of a file result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/SetPosLinkImageFileUpdated", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SetPosLinkImageFileUpdated(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType) As Boolean
            Dim results() As Object = Me.Invoke("SetPosLinkImageFileUpdated", New Object() {sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType})
            ' In VB, CType of Nothing to Boolean yields False, so an absent return value would
            ' read as False rather than throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub SetPosLinkImageFileUpdatedAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType)
            Me.SetPosLinkImageFileUpdatedAsync(sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same argument array as the synchronous call, queued with the lazily created
        ''' completion delegate.
        ''' </summary>
        Public Overloads Sub SetPosLinkImageFileUpdatedAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal objFileInfo As cImageFileList, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.SetPosLinkImageFileUpdatedOperationCompleted Is Nothing) Then
                Me.SetPosLinkImageFileUpdatedOperationCompleted = AddressOf Me.OnSetPosLinkImageFileUpdatedOperationCompleted
            End If
            Me.InvokeAsync("SetPosLinkImageFileUpdated", New Object() {sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType}, Me.SetPosLinkImageFileUpdatedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetPosLinkImageFileUpdatedCompleted, whose args carry the Boolean result.
        ''' </summary>
        Private Sub OnSetPosLinkImageFileUpdatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetPosLinkImageFileUpdatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPosLinkImageFileUpdatedCompleted(Me, New SetPosLinkImageFileUpdatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no credentials, location or terminal number, only a company code, file name and
        ''' path, and shares cGetUpdateFileResult with GetPosLinkImageFile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetImageFile", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetImageFile(ByVal sCompanyCode As String, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType) As cGetUpdateFileResult
            ' The four values are sent in signature order and the first result is cast to
            ' cGetUpdateFileResult.
            Dim results() As Object = Me.Invoke("GetImageFile", New Object() {sCompanyCode, szFileName, szPathFromCompanyPosLink, eAppType})
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetImageFileAsync(ByVal sCompanyCode As String, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType)
            Me.GetImageFileAsync(sCompanyCode, szFileName, szPathFromCompanyPosLink, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the GetImageFile completion delegate, then queues the request.
        ''' </summary>
        Public Overloads Sub GetImageFileAsync(ByVal sCompanyCode As String, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.GetImageFileOperationCompleted Is Nothing) Then
                Me.GetImageFileOperationCompleted = AddressOf Me.OnGetImageFileOperationCompleted
            End If
            Me.InvokeAsync("GetImageFile", New Object() {sCompanyCode, szFileName, szPathFromCompanyPosLink, eAppType}, Me.GetImageFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetImageFileCompleted with the typed args when subscribed.
        ''' </summary>
        Private Sub OnGetImageFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetImageFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetImageFileCompleted(Me, New GetImageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds location, terminal number, a Boolean flag and a hash string to GetImageFile's
        ''' arguments, and returns cGetImageFileResult instead of cGetUpdateFileResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetImageFileV2", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetImageFileV2(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType, ByVal bCompress As Boolean, ByVal szExistingHash As String) As cGetImageFileResult
            ' bCompress and szExistingHash are forwarded unchanged. Their interpretation, and the
            ' shape of the result, are decided by the service.
            Dim results() As Object = Me.Invoke("GetImageFileV2", New Object() {sCompanyCode, szLocation, iTerminalNo, szFileName, szPathFromCompanyPosLink, eAppType, bCompress, szExistingHash})
            Return CType(results(0),cGetImageFileResult)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetImageFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType, ByVal bCompress As Boolean, ByVal szExistingHash As String)
            Me.GetImageFileV2Async(sCompanyCode, szLocation, iTerminalNo, szFileName, szPathFromCompanyPosLink, eAppType, bCompress, szExistingHash, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the eight-value array. Its order must match the synchronous GetImageFileV2
        ''' parameters exactly.
        ''' </summary>
        Public Overloads Sub GetImageFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFileName As String, ByVal szPathFromCompanyPosLink As String, ByVal eAppType As eApplicationType, ByVal bCompress As Boolean, ByVal szExistingHash As String, ByVal userState As Object)
            If (Me.GetImageFileV2OperationCompleted Is Nothing) Then
                Me.GetImageFileV2OperationCompleted = AddressOf Me.OnGetImageFileV2OperationCompleted
            End If
            Me.InvokeAsync("GetImageFileV2", New Object() {sCompanyCode, szLocation, iTerminalNo, szFileName, szPathFromCompanyPosLink, eAppType, bCompress, szExistingHash}, Me.GetImageFileV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetImageFileV2Completed only when handlers exist.
        ''' </summary>
        Private Sub OnGetImageFileV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetImageFileV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetImageFileV2Completed(Me, New GetImageFileV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an array of BioTemplateFile objects, serialized as repeated elements, together
        ''' with location and credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/RequestBioTemplates", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function RequestBioTemplates(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal arrTemplateFiles() As BioTemplateFile) As RequestBioTemplatesResult
            ' Blocks until the service replies, then casts the first result to
            ' RequestBioTemplatesResult.
            Dim results() As Object = Me.Invoke("RequestBioTemplates", New Object() {sCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, arrTemplateFiles})
            Return CType(results(0),RequestBioTemplatesResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub RequestBioTemplatesAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal arrTemplateFiles() As BioTemplateFile)
            ' Delegates to the user-state overload, which follows the same lazy-delegate and
            ' InvokeAsync pattern as the other operations.
            Me.RequestBioTemplatesAsync(sCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, arrTemplateFiles, Nothing)
        End Sub
        
    End Class
    
End Namespace
