' Client proxy for a SOAP web service over HTTP, with one remote operation per public method. Each
' operation has three parts. A blocking method packs its arguments into an object array, calls the
' base-class Invoke and casts element 0 of the reply. A pair of Async overloads lets the shorter
' one forward with a Nothing user state. A private completion handler finishes the asynchronous
' path. On that path each operation lazily stores one callback delegate on the instance and hands
' it to InvokeAsync; when the reply, a fault or a cancellation arrives, the handler wraps the
' outcome in an event-args object and raises the matching Completed event. The name string and the
' array order must match the method's own name and parameter list, because the base class matches
' array values to parameters by position to build the request body.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when a GetJobCodeRecords call started through InvokeAsync finishes, whether it
        ''' succeeded, failed with a fault or was cancelled. It does no work of its own beyond
        ''' passing the outcome on to subscribers of GetJobCodeRecordsCompleted.
        ''' </summary>
        Private Sub OnGetJobCodeRecordsOperationCompleted(ByVal arg As Object)
            ' The implicit backing field of a VB event is Nothing while no handler is attached.
            ' The event-args object is therefore built only when someone will receive it, and a
            ' completion with no subscribers is silently dropped.
            If (Not (Me.GetJobCodeRecordsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for every call started through the InvokeAsync calls in this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. When Error
                ' is set or Cancelled is True, the reply values in Results are not meaningful, so
                ' handlers must check those two first.
                RaiseEvent GetJobCodeRecordsCompleted(Me, New GetJobCodeRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is a single element named after the
        ''' operation, in the request namespace, with one child element per parameter, and the reply
        ''' is unwrapped the same way. The first attribute argument is sent as the SOAPAction
        ''' header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/GetSessionSales", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetSessionSales(ByVal sCompanyCode As String, ByVal szLocation As String) As cSessionSalesRec()
            ' Blocks the calling thread until the reply arrives. A SOAP fault surfaces here as a
            ' SoapException and transport failures as a WebException, so nothing is returned in
            ' those cases.
            Dim results() As Object = Me.Invoke("GetSessionSales", New Object() {sCompanyCode, szLocation})
            ' Element 0 of the results array is the unwrapped return value. CType passes Nothing
            ' through as Nothing and throws InvalidCastException only if the element holds some
            ' other type.
            Return CType(results(0),cSessionSalesRec())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state. Callers that need to tell overlapping
        ''' GetSessionSales calls apart, or to target one with CancelAsync, should use the overload
        ''' that takes userState.
        ''' </summary>
        Public Overloads Sub GetSessionSalesAsync(ByVal sCompanyCode As String, ByVal szLocation As String)
            Me.GetSessionSalesAsync(sCompanyCode, szLocation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without waiting for the service. The outcome arrives later through
        ''' GetSessionSalesCompleted, carrying the same userState object that was passed in here.
        ''' </summary>
        Public Overloads Sub GetSessionSalesAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance, on the first asynchronous
            ' call, and reused for every later call of this operation instead of being allocated
            ' each time.
            If (Me.GetSessionSalesOperationCompleted Is Nothing) Then
                Me.GetSessionSalesOperationCompleted = AddressOf Me.OnGetSessionSalesOperationCompleted
            End If
            ' The argument array must stay in the order sCompanyCode then szLocation, the same as
            ' in the synchronous method. InvokeAsync serializes it against GetSessionSales's
            ' parameter list, not against this overload's.
            Me.InvokeAsync("GetSessionSales", New Object() {sCompanyCode, szLocation}, Me.GetSessionSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetSessionSalesAsync. It passes the whole results array, not just
        ''' element 0, into GetSessionSalesCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetSessionSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSessionSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync captures the caller's synchronization context. Handlers therefore
                ' run on that context, which for a call made on a UI thread means they can update
                ' controls directly.
                RaiseEvent GetSessionSalesCompleted(Me, New GetSessionSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CheckCompany mixes string and integer parameters. XML serialization writes iTillNo as an
        ''' int element and the others as string elements, each named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/CheckCompany", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckCompany(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTillNo As Integer, ByVal szComputerID As String) As cCheckCompanyResult
            ' Array positions: 0 company code, 1 location, 2 till number, 3 computer ID.
            ' Reordering them sends values under the wrong element names, or fails during
            ' serialization where the types no longer line up.
            Dim results() As Object = Me.Invoke("CheckCompany", New Object() {sCompanyCode, sLocation, iTillNo, szComputerID})
            ' Returns the single cCheckCompanyResult object deserialized from the reply. No check
            ' beyond the cast is made here, so a Nothing reply reaches the caller as Nothing.
            Return CType(results(0),cCheckCompanyResult)
        End Function
        
        ''' <summary>
        ''' Same as the five-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub CheckCompanyAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTillNo As Integer, ByVal szComputerID As String)
            Me.CheckCompanyAsync(sCompanyCode, sLocation, iTillNo, szComputerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts CheckCompany without blocking; the result is delivered through
        ''' CheckCompanyCompleted.
        ''' </summary>
        Public Overloads Sub CheckCompanyAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTillNo As Integer, ByVal szComputerID As String, ByVal userState As Object)
            ' The delegate is shared across all pending CheckCompany calls on this instance. Each
            ' completion is told apart only by the userState carried through InvokeAsync.
            If (Me.CheckCompanyOperationCompleted Is Nothing) Then
                Me.CheckCompanyOperationCompleted = AddressOf Me.OnCheckCompanyOperationCompleted
            End If
            ' The array must mirror the order used by the synchronous CheckCompany, because the
            ' same parameter metadata is used to build the request.
            Me.InvokeAsync("CheckCompany", New Object() {sCompanyCode, sLocation, iTillNo, szComputerID}, Me.CheckCompanyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CheckCompanyAsync. It wraps the base-class outcome in
        ''' CheckCompanyCompletedEventArgs and raises CheckCompanyCompleted, but only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnCheckCompanyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCompanyCompleted(Me, New CheckCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ClearCache takes no arguments and returns nothing, so only an empty request element and
        ''' an empty response element are exchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ClearCache", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ClearCache()
            ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
            ' elements. The returned array is ignored since there is no result, but a fault still
            ' throws from Invoke.
            Me.Invoke("ClearCache", New Object(-1) {})
        End Sub
        
        Public Overloads Sub ClearCacheAsync()
            ' Forwards with a Nothing user state to the overload below.
            Me.ClearCacheAsync(Nothing)
        End Sub
        
        Public Overloads Sub ClearCacheAsync(ByVal userState As Object)
            ' The delegate is stored lazily on the first asynchronous ClearCache and reused
            ' afterwards.
            If (Me.ClearCacheOperationCompleted Is Nothing) Then
                Me.ClearCacheOperationCompleted = AddressOf Me.OnClearCacheOperationCompleted
            End If
            ' Passes the same empty parameter array as the synchronous ClearCache, since the
            ' operation has no parameters to serialize.
            Me.InvokeAsync("ClearCache", New Object(-1) {}, Me.ClearCacheOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ClearCacheAsync.
        ''' </summary>
        Private Sub OnClearCacheOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearCacheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation has no result, so the plain AsyncCompletedEventArgs is used. Only
                ' Error, Cancelled and UserState reach handlers; the base-class Results are
                ' dropped.
                RaiseEvent ClearCacheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TriggerOptimaImport returns a 64-bit Long read from the reply, after sending a company
        ''' code and a pair of credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/TriggerOptimaImport", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TriggerOptimaImport(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As Long
            ' Positions: 0 company code, 1 user name, 2 password. All three are strings, so a swap
            ' compiles and serializes but puts each value under the wrong element.
            Dim results() As Object = Me.Invoke("TriggerOptimaImport", New Object() {szCompanyCode, szUserName, szPassword})
            ' CType unboxes the Long in element 0. A Nothing element converts to 0 rather than
            ' throwing, so an empty result reaches the caller as 0.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub TriggerOptimaImportAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Same as the four-argument overload with Nothing as the user state.
            Me.TriggerOptimaImportAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub TriggerOptimaImportAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The callback is created once and kept for every later TriggerOptimaImportAsync on
            ' this instance.
            If (Me.TriggerOptimaImportOperationCompleted Is Nothing) Then
                Me.TriggerOptimaImportOperationCompleted = AddressOf Me.OnTriggerOptimaImportOperationCompleted
            End If
            ' Uses the same three-element array and order as the blocking TriggerOptimaImport.
            Me.InvokeAsync("TriggerOptimaImport", New Object() {szCompanyCode, szUserName, szPassword}, Me.TriggerOptimaImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnTriggerOptimaImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.TriggerOptimaImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' TriggerOptimaImportCompletedEventArgs receives the whole results array, and the
                ' Long sits at element 0 of it when the call succeeded.
                RaiseEvent TriggerOptimaImportCompleted(Me, New TriggerOptimaImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The date range travels as six separate integers: day, month and year for the start, then
        ''' the same three for the end. This method does not check them, so any numbers given are
        ''' sent as they are.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ReCreateBAAFile", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ReCreateBAAFile(ByVal szCompany As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer) As cReCreateBAAFileResult
            ' Positions: szCompany is element 0, iFromDay 1, iFromMonth 2, iFromYear 3, iToDay 4,
            ' iToMonth 5, iToYear 6. Swapping two integers here changes the range silently,
            ' because they all share one type.
            Dim results() As Object = Me.Invoke("ReCreateBAAFile", New Object() {szCompany, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear})
            ' Returns the cReCreateBAAFileResult object deserialized from the reply.
            Return CType(results(0),cReCreateBAAFileResult)
        End Function
        
        Public Overloads Sub ReCreateBAAFileAsync(ByVal szCompany As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer)
            ' Same as the eight-argument overload with a Nothing user state.
            Me.ReCreateBAAFileAsync(szCompany, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, Nothing)
        End Sub
        
        Public Overloads Sub ReCreateBAAFileAsync(ByVal szCompany As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal userState As Object)
            ' The delegate is lazily stored on first use and shared by all later
            ' ReCreateBAAFileAsync calls.
            If (Me.ReCreateBAAFileOperationCompleted Is Nothing) Then
                Me.ReCreateBAAFileOperationCompleted = AddressOf Me.OnReCreateBAAFileOperationCompleted
            End If
            ' Keeps the day-month-year order of the synchronous method for both ends of the range.
            Me.InvokeAsync("ReCreateBAAFile", New Object() {szCompany, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear}, Me.ReCreateBAAFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnReCreateBAAFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReCreateBAAFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler runs only when ReCreateBAAFileCompleted has subscribers; otherwise
                ' the outcome is discarded.
                RaiseEvent ReCreateBAAFileCompleted(Me, New ReCreateBAAFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateTransPostSettings sends six string values and returns a
        ''' cUpdateTransPostSettingsResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/UpdateTransPostSettings", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateTransPostSettings(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String) As cUpdateTransPostSettingsResult
            ' All six values are strings, so the compiler cannot catch a swap. The order must stay
            ' szCompanyCode, szUserName, szPassword, szURL, szAuthHeader, szAuthValue, or the
            ' service receives each value under another element name.
            Dim results() As Object = Me.Invoke("UpdateTransPostSettings", New Object() {szCompanyCode, szUserName, szPassword, szURL, szAuthHeader, szAuthValue})
            Return CType(results(0),cUpdateTransPostSettingsResult)
        End Function
        
        Public Overloads Sub UpdateTransPostSettingsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String)
            ' Same as the seven-argument overload with a Nothing user state.
            Me.UpdateTransPostSettingsAsync(szCompanyCode, szUserName, szPassword, szURL, szAuthHeader, szAuthValue, Nothing)
        End Sub
        
        Public Overloads Sub UpdateTransPostSettingsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused afterwards.
            If (Me.UpdateTransPostSettingsOperationCompleted Is Nothing) Then
                Me.UpdateTransPostSettingsOperationCompleted = AddressOf Me.OnUpdateTransPostSettingsOperationCompleted
            End If
            ' Uses the same six-string order as the blocking UpdateTransPostSettings.
            Me.InvokeAsync("UpdateTransPostSettings", New Object() {szCompanyCode, szUserName, szPassword, szURL, szAuthHeader, szAuthValue}, Me.UpdateTransPostSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTransPostSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTransPostSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in UpdateTransPostSettingsCompletedEventArgs for
                ' UpdateTransPostSettingsCompleted handlers.
                RaiseEvent UpdateTransPostSettingsCompleted(Me, New UpdateTransPostSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Each parameter name becomes its element name in the wrapped request. Renaming a
        ''' parameter, including szPasswrod as it stands, therefore changes the wire format and
        ''' breaks the match with the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ImportFourthLocation", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ImportFourthLocation(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPasswrod As String) As cFourthImportResult
            ' Positions: 0 company code, 1 location, 2 terminal number, 3 user name, 4 szPasswrod.
            Dim results() As Object = Me.Invoke("ImportFourthLocation", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPasswrod})
            ' Returns the cFourthImportResult object deserialized from element 0 of the reply.
            Return CType(results(0),cFourthImportResult)
        End Function
        
        Public Overloads Sub ImportFourthLocationAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPasswrod As String)
            ' Same as the six-argument overload with a Nothing user state.
            Me.ImportFourthLocationAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPasswrod, Nothing)
        End Sub
        
        Public Overloads Sub ImportFourthLocationAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPasswrod As String, ByVal userState As Object)
            ' The callback is stored once per instance and reused.
            If (Me.ImportFourthLocationOperationCompleted Is Nothing) Then
                Me.ImportFourthLocationOperationCompleted = AddressOf Me.OnImportFourthLocationOperationCompleted
            End If
            ' Must keep the same five-value order as the synchronous ImportFourthLocation, because
            ' the request is built from that method's parameter list.
            Me.InvokeAsync("ImportFourthLocation", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPasswrod}, Me.ImportFourthLocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFourthLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFourthLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ImportFourthLocationCompletedEventArgs receives Results, Error, Cancelled and
                ' UserState unchanged from InvokeAsync.
                RaiseEvent ImportFourthLocationCompleted(Me, New ImportFourthLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ExportFourthTA sends a location, a date range as six integers and a pair of credentials,
        ''' for ten values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ExportFourthTA", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ExportFourthTA(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cExportFourthTAResult
            ' Positions: 0 company, 1 location, 2 to 4 start day, month and year, 5 to 7 end day,
            ' month and year, 8 user name, 9 password.
            Dim results() As Object = Me.Invoke("ExportFourthTA", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' Returns the cExportFourthTAResult object from the reply.
            Return CType(results(0),cExportFourthTAResult)
        End Function
        
        Public Overloads Sub ExportFourthTAAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Same as the eleven-argument overload with a Nothing user state.
            Me.ExportFourthTAAsync(szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ExportFourthTAAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The delegate is created lazily once per proxy instance.
            If (Me.ExportFourthTAOperationCompleted Is Nothing) Then
                Me.ExportFourthTAOperationCompleted = AddressOf Me.OnExportFourthTAOperationCompleted
            End If
            ' The array here must stay identical in order to the one in the blocking
            ' ExportFourthTA.
            Me.InvokeAsync("ExportFourthTA", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ExportFourthTAOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportFourthTAOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportFourthTACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when ExportFourthTAAsync was called.
                RaiseEvent ExportFourthTACompleted(Me, New ExportFourthTACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same date-range layout as ExportFourthTA, but without credentials: eight values, ending
        ''' with the end year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ReProcessFourthTeamHours", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ReProcessFourthTeamHours(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer) As cFourthTeamHoursExportResult
            ' Positions: 0 company, 1 location, 2 to 4 start day, month and year, 5 to 7 end day,
            ' month and year.
            Dim results() As Object = Me.Invoke("ReProcessFourthTeamHours", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear})
            ' Returns a cFourthTeamHoursExportResult taken from element 0 of the reply.
            Return CType(results(0),cFourthTeamHoursExportResult)
        End Function
        
        Public Overloads Sub ReProcessFourthTeamHoursAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer)
            ' Same as the nine-argument overload with a Nothing user state.
            Me.ReProcessFourthTeamHoursAsync(szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, Nothing)
        End Sub
        
        Public Overloads Sub ReProcessFourthTeamHoursAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal userState As Object)
            ' The callback is stored on first use and reused for every later
            ' ReProcessFourthTeamHoursAsync.
            If (Me.ReProcessFourthTeamHoursOperationCompleted Is Nothing) Then
                Me.ReProcessFourthTeamHoursOperationCompleted = AddressOf Me.OnReProcessFourthTeamHoursOperationCompleted
            End If
            ' Keeps the eight-value order of the synchronous method.
            Me.InvokeAsync("ReProcessFourthTeamHours", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear}, Me.ReProcessFourthTeamHoursOperationCompleted, userState)
        End Sub
        
        Private Sub OnReProcessFourthTeamHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReProcessFourthTeamHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ReProcessFourthTeamHoursCompletedEventArgs receives the raw results array.
                RaiseEvent ReProcessFourthTeamHoursCompleted(Me, New ReProcessFourthTeamHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other date-taking operations, the single date here is ordered year, month,
        ''' day.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/ExportFourthLocation", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ExportFourthLocation(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szUserName As String, ByVal szPasswrod As String, ByVal bForceTrigger As Boolean) As cFourthExportResult
            ' Positions: 0 company, 1 location, 2 terminal, 3 iYear, 4 iMonth, 5 iDay, 6 user
            ' name, 7 szPasswrod, 8 bForceTrigger. The Boolean is serialized as an XML boolean,
            ' true or false.
            Dim results() As Object = Me.Invoke("ExportFourthLocation", New Object() {szCompanyCode, szLocation, iTerminalNo, iYear, iMonth, iDay, szUserName, szPasswrod, bForceTrigger})
            ' Returns the cFourthExportResult object from the reply.
            Return CType(results(0),cFourthExportResult)
        End Function
        
        Public Overloads Sub ExportFourthLocationAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szUserName As String, ByVal szPasswrod As String, ByVal bForceTrigger As Boolean)
            ' Same as the ten-argument overload with a Nothing user state.
            Me.ExportFourthLocationAsync(szCompanyCode, szLocation, iTerminalNo, iYear, iMonth, iDay, szUserName, szPasswrod, bForceTrigger, Nothing)
        End Sub
        
        Public Overloads Sub ExportFourthLocationAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szUserName As String, ByVal szPasswrod As String, ByVal bForceTrigger As Boolean, ByVal userState As Object)
            ' The delegate is created on the first asynchronous export and then kept.
            If (Me.ExportFourthLocationOperationCompleted Is Nothing) Then
                Me.ExportFourthLocationOperationCompleted = AddressOf Me.OnExportFourthLocationOperationCompleted
            End If
            ' Follows the year-month-day order of the blocking ExportFourthLocation, not the
            ' day-month-year order used by BaaSales.
            Me.InvokeAsync("ExportFourthLocation", New Object() {szCompanyCode, szLocation, iTerminalNo, iYear, iMonth, iDay, szUserName, szPasswrod, bForceTrigger}, Me.ExportFourthLocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportFourthLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportFourthLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive ExportFourthLocationCompletedEventArgs built from the unchanged
                ' base-class outcome.
                RaiseEvent ExportFourthLocationCompleted(Me, New ExportFourthLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BaaSales sends a single date as day, month and year integers, followed by credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/BaaSales", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function BaaSales(ByVal szCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cBAASalesExportResult
            ' Positions: 0 company, 1 iDay, 2 iMonth, 3 iYear, 4 user name, 5 password.
            Dim results() As Object = Me.Invoke("BaaSales", New Object() {szCompanyCode, iDay, iMonth, iYear, szUserName, szPassword})
            ' Returns the cBAASalesExportResult object from the reply.
            Return CType(results(0),cBAASalesExportResult)
        End Function
        
        Public Overloads Sub BaaSalesAsync(ByVal szCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Same as the seven-argument overload with a Nothing user state.
            Me.BaaSalesAsync(szCompanyCode, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub BaaSalesAsync(ByVal szCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The delegate is created lazily and shared by all BaaSalesAsync calls on this
            ' instance.
            If (Me.BaaSalesOperationCompleted Is Nothing) Then
                Me.BaaSalesOperationCompleted = AddressOf Me.OnBaaSalesOperationCompleted
            End If
            ' Uses the same day-month-year order as the synchronous BaaSales.
            Me.InvokeAsync("BaaSales", New Object() {szCompanyCode, iDay, iMonth, iYear, szUserName, szPassword}, Me.BaaSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBaaSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BaaSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' BaaSalesCompletedEventArgs is built only when BaaSalesCompleted has subscribers.
                RaiseEvent BaaSalesCompleted(Me, New BaaSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FindBAADups returns nothing to the caller; it only sends a company code and credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/FindBAADups", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FindBAADups(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' The returned array is discarded. The call still blocks until the empty response
            ' arrives, and a fault still throws.
            Me.Invoke("FindBAADups", New Object() {szCompanyCode, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub FindBAADupsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Same as the four-argument overload with a Nothing user state.
            Me.FindBAADupsAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub FindBAADupsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The callback is stored once per instance and reused.
            If (Me.FindBAADupsOperationCompleted Is Nothing) Then
                Me.FindBAADupsOperationCompleted = AddressOf Me.OnFindBAADupsOperationCompleted
            End If
            ' Uses the same three-string order as the blocking FindBAADups.
            Me.InvokeAsync("FindBAADups", New Object() {szCompanyCode, szUserName, szPassword}, Me.FindBAADupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindBAADupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindBAADupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, the plain AsyncCompletedEventArgs is used, as in
                ' ClearCache.
                RaiseEvent FindBAADupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetCurrencyRates takes the most parameters of any operation here, eleven, mixing
        ''' strings, integers and a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/GetCurrencyRates", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCurrencyRates(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szSourceCurrency As String, ByVal szCurrencyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bForceUpdate As Boolean) As cGetCurrencyRatesResult
            ' Positions: 0 company, 1 location, 2 terminal, 3 user name, 4 password, 5 source
            ' currency, 6 currency code, 7 iDay, 8 iMonth, 9 iYear, 10 bForceUpdate. Elements 5
            ' and 6 are both strings, so swapping them would go unnoticed at compile time.
            Dim results() As Object = Me.Invoke("GetCurrencyRates", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szSourceCurrency, szCurrencyCode, iDay, iMonth, iYear, bForceUpdate})
            ' Returns the cGetCurrencyRatesResult object deserialized from element 0.
            Return CType(results(0),cGetCurrencyRatesResult)
        End Function
        
        Public Overloads Sub GetCurrencyRatesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szSourceCurrency As String, ByVal szCurrencyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bForceUpdate As Boolean)
            ' Same as the twelve-argument overload with a Nothing user state.
            Me.GetCurrencyRatesAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szSourceCurrency, szCurrencyCode, iDay, iMonth, iYear, bForceUpdate, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrencyRatesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szSourceCurrency As String, ByVal szCurrencyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bForceUpdate As Boolean, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused afterwards.
            If (Me.GetCurrencyRatesOperationCompleted Is Nothing) Then
                Me.GetCurrencyRatesOperationCompleted = AddressOf Me.OnGetCurrencyRatesOperationCompleted
            End If
            ' The eleven values must keep the order used by the synchronous GetCurrencyRates.
            Me.InvokeAsync("GetCurrencyRates", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szSourceCurrency, szCurrencyCode, iDay, iMonth, iYear, bForceUpdate}, Me.GetCurrencyRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrencyRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrencyRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCurrencyRatesCompletedEventArgs receives the full base-class outcome for
                ' GetCurrencyRatesCompleted handlers.
                RaiseEvent GetCurrencyRatesCompleted(Me, New GetCurrencyRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetResAnalysisCodes sends four strings and returns nothing to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.example/GetResAnalysisCodes", RequestNamespace:="http://server1.jalnodex.example/", ResponseNamespace:="http://server1.jalnodex.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub GetResAnalysisCodes(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Positions: 0 company, 1 location, 2 user name, 3 password. The returned array is
            ' ignored, but a fault still throws here.
            Me.Invoke("GetResAnalysisCodes", New Object() {szCompanyCode, szLocation, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub GetResAnalysisCodesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards with a Nothing user state to the overload that takes userState.
            Me.GetResAnalysisCodesAsync(szCompanyCode, szLocation, szUserName, szPassword, Nothing)
        End Sub
        
    End Class
    
End Namespace
