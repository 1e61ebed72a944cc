' Wraps a remote SOAP service's point-of-sale back-office operations, such as stock-taking, clerk
' and time-and-attendance lookups, clock-off, data import and command-file upload, as typed client
' calls on a SoapHttpClientProtocol subclass. Every operation follows the same pattern. A
' synchronous Function packs its parameters into an Object array for Invoke and casts the first
' returned element. A pair of Async overloads sends the same array through InvokeAsync. A private
' completion callback turns the framework's InvokeCompletedEventArgs into an operation-specific
' Completed event. Each operation's callback delegate is created on first async use and cached in
' a per-operation field, and async results reach callers only through those events, posted via the
' synchronization context captured when InvokeAsync ran.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Receives the completion object for a StockTaker_GetData async call and re-raises it as
        ''' the typed StockTaker_GetDataCompleted event. The parameter is Object because InvokeAsync
        ''' calls it through a SendOrPostCallback.
        ''' </summary>
        Private Sub OnStockTaker_GetDataOperationCompleted(ByVal arg As Object)
            ' StockTaker_GetDataCompletedEvent is the backing delegate Visual Basic generates for
            ' the event. It is Nothing while no handler is attached, so the typed event args are
            ' built only when someone listens.
            If (Not (Me.StockTaker_GetDataCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands back an InvokeCompletedEventArgs carrying the result array,
                ' any exception, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, and the typed args class picks out its own
                ' element. A failed call is not thrown here; the exception travels in Error for
                ' the handler to inspect.
                RaiseEvent StockTaker_GetDataCompleted(Me, New StockTaker_GetDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction header to this URI. With Literal use and Wrapped
        ''' style, it serializes the parameters as child elements of a StockTaker_GetRecipes element
        ''' in the given namespace. This metadata also governs the async overloads, because
        ''' InvokeAsync finds the operation by this method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/StockTaker_GetRecipes", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetRecipes(ByVal szTokenID As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer) As cStockTaker_GetRecipesResult
            ' Invoke blocks until the response arrives and surfaces server faults as
            ' SoapException. The framework matches array elements to this method's declared
            ' parameters by position, so the array order must mirror the signature, or values go
            ' out under the wrong element names.
            Dim results() As Object = Me.Invoke("StockTaker_GetRecipes", New Object() {szTokenID, szCompanyCode, szLocation, lDeviceID})
            ' results(0) is the deserialized return value. Any ByRef parameters follow it at later
            ' indexes, as GetTAList below shows.
            Return CType(results(0),cStockTaker_GetRecipesResult)
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState, so handlers cannot tell apart several pending calls
        ''' made through this overload.
        ''' </summary>
        Public Overloads Sub StockTaker_GetRecipesAsync(ByVal szTokenID As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer)
            Me.StockTaker_GetRecipesAsync(szTokenID, szCompanyCode, szLocation, lDeviceID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back untouched in the completed event's UserState, which lets a caller
        ''' match responses to requests. InvokeAsync rejects a non-Nothing userState already used by
        ''' a pending call.
        ''' </summary>
        Public Overloads Sub StockTaker_GetRecipesAsync(ByVal szTokenID As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal userState As Object)
            ' The callback delegate is created only on the first async call and then reused, so
            ' later calls do not allocate a new one.
            If (Me.StockTaker_GetRecipesOperationCompleted Is Nothing) Then
                Me.StockTaker_GetRecipesOperationCompleted = AddressOf Me.OnStockTaker_GetRecipesOperationCompleted
            End If
            ' Returns at once; the response is delivered later to
            ' OnStockTaker_GetRecipesOperationCompleted below.
            Me.InvokeAsync("StockTaker_GetRecipes", New Object() {szTokenID, szCompanyCode, szLocation, lDeviceID}, Me.StockTaker_GetRecipesOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetRecipesOperationCompleted(ByVal arg As Object)
            ' No listener means no event args are built and the result is simply dropped.
            If (Not (Me.StockTaker_GetRecipesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState in the recipe-specific args, so
                ' handlers can read a typed result instead of the raw array.
                RaiseEvent StockTaker_GetRecipesCompleted(Me, New StockTaker_GetRecipesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the token, with no company or location. This suggests the token alone
        ''' identifies the session on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/StockTaker_Logoff", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_Logoff(ByVal szTokenID As String) As Boolean
            Dim results() As Object = Me.Invoke("StockTaker_Logoff", New Object() {szTokenID})
            ' A Nothing element converts to False under CType rather than throwing, so False
            ' cannot be told apart from an empty reply here.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub StockTaker_LogoffAsync(ByVal szTokenID As String)
            ' Forwards with a Nothing userState.
            Me.StockTaker_LogoffAsync(szTokenID, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_LogoffAsync(ByVal szTokenID As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as the other operations, in this
            ' operation's own field.
            If (Me.StockTaker_LogoffOperationCompleted Is Nothing) Then
                Me.StockTaker_LogoffOperationCompleted = AddressOf Me.OnStockTaker_LogoffOperationCompleted
            End If
            ' The token goes in a one-element array whose position matches the single declared
            ' parameter.
            Me.InvokeAsync("StockTaker_Logoff", New Object() {szTokenID}, Me.StockTaker_LogoffOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_LogoffOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is subscribed to
            ' StockTaker_LogoffCompleted.
            If (Not (Me.StockTaker_LogoffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply sits in invokeArgs.Results and is read by
                ' StockTaker_LogoffCompletedEventArgs.
                RaiseEvent StockTaker_LogoffCompleted(Me, New StockTaker_LogoffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The user name and password are sent as ordinary body elements next to the data, not
        ''' through the protocol's Credentials property.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/ImportRezData", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportRezData(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iyear As Integer, ByVal iDaysToProcess As Integer, ByVal szUserName As String, ByVal szPassword As String) As cRezDataImportResult
            ' The date is sent as three separate integers followed by iDaysToProcess. Swapping
            ' iday and iMonth in this array would send the day value under the month element. The
            ' client does no range checks.
            Dim results() As Object = Me.Invoke("ImportRezData", New Object() {szCompanyCode, szLocation, iday, iMonth, iyear, iDaysToProcess, szUserName, szPassword})
            Return CType(results(0),cRezDataImportResult)
        End Function
        
        Public Overloads Sub ImportRezDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iyear As Integer, ByVal iDaysToProcess As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Delegates to the userState overload with Nothing.
            Me.ImportRezDataAsync(szCompanyCode, szLocation, iday, iMonth, iyear, iDaysToProcess, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ImportRezDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iyear As Integer, ByVal iDaysToProcess As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Reuses the cached delegate after the first asynchronous import.
            If (Me.ImportRezDataOperationCompleted Is Nothing) Then
                Me.ImportRezDataOperationCompleted = AddressOf Me.OnImportRezDataOperationCompleted
            End If
            ' Argument order must match both ImportRezData's signature and the sync call above.
            Me.InvokeAsync("ImportRezData", New Object() {szCompanyCode, szLocation, iday, iMonth, iyear, iDaysToProcess, szUserName, szPassword}, Me.ImportRezDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportRezDataOperationCompleted(ByVal arg As Object)
            ' Event raising is skipped entirely when no handler is attached.
            If (Not (Me.ImportRezDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the remote import arrive in invokeArgs.Error rather than as an
                ' exception on this thread.
                RaiseEvent ImportRezDataCompleted(Me, New ImportRezDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a 64-bit Long taken straight from the first result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/ReCalcBusSheets", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReCalcBusSheets(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As Long
            Dim results() As Object = Me.Invoke("ReCalcBusSheets", New Object() {szCompanyCode, szUserName, szPassword})
            ' The cast expects the deserializer to have produced a Long for this element.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub ReCalcBusSheetsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards with a Nothing userState.
            Me.ReCalcBusSheetsAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ReCalcBusSheetsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once per proxy instance.
            If (Me.ReCalcBusSheetsOperationCompleted Is Nothing) Then
                Me.ReCalcBusSheetsOperationCompleted = AddressOf Me.OnReCalcBusSheetsOperationCompleted
            End If
            ' Credentials travel in the same positional array as the company code.
            Me.InvokeAsync("ReCalcBusSheets", New Object() {szCompanyCode, szUserName, szPassword}, Me.ReCalcBusSheetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReCalcBusSheetsOperationCompleted(ByVal arg As Object)
            ' Only builds the typed args if ReCalcBusSheetsCompleted has subscribers.
            If (Not (Me.ReCalcBusSheetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long result is reached through the event args built from Results.
                RaiseEvent ReCalcBusSheetsCompleted(Me, New ReCalcBusSheetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlSerializer writes eClerkDataType as the enum member's name, not its numeric value, so
        ''' the enum's member names must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/GetClerkDetails", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClerkDetails(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal eClerkDataType As enumClerkDataType, ByVal szVal As String) As cGetClerkDetailsResult
            ' Seven elements in signature order; szVal follows the enum that qualifies it.
            Dim results() As Object = Me.Invoke("GetClerkDetails", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, eClerkDataType, szVal})
            Return CType(results(0),cGetClerkDetailsResult)
        End Function
        
        Public Overloads Sub GetClerkDetailsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal eClerkDataType As enumClerkDataType, ByVal szVal As String)
            ' Forwards with a Nothing userState.
            Me.GetClerkDetailsAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, eClerkDataType, szVal, Nothing)
        End Sub
        
        Public Overloads Sub GetClerkDetailsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal eClerkDataType As enumClerkDataType, ByVal szVal As String, ByVal userState As Object)
            ' Cached callback shared by all async GetClerkDetails calls on this instance.
            If (Me.GetClerkDetailsOperationCompleted Is Nothing) Then
                Me.GetClerkDetailsOperationCompleted = AddressOf Me.OnGetClerkDetailsOperationCompleted
            End If
            ' The argument array here must stay identical in order to the sync call's array.
            Me.InvokeAsync("GetClerkDetails", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, eClerkDataType, szVal}, Me.GetClerkDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClerkDetailsOperationCompleted(ByVal arg As Object)
            ' No subscriber, no work.
            If (Not (Me.GetClerkDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is exposed through GetClerkDetailsCompletedEventArgs built from the
                ' raw results.
                RaiseEvent GetClerkDetailsCompleted(Me, New GetClerkDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Wrapped style, the request element names come from these parameter names. Renaming
        ''' CompanyCode, Day or Password here would change what is sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/GetTARecords", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTARecords(ByVal CompanyCode As String, ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer, ByVal UserName As String, ByVal Password As String) As cGetTARecordsResult
            ' Day, Month and Year are sent as separate integers in that order.
            Dim results() As Object = Me.Invoke("GetTARecords", New Object() {CompanyCode, Day, Month, Year, UserName, Password})
            Return CType(results(0),cGetTARecordsResult)
        End Function
        
        Public Overloads Sub GetTARecordsAsync(ByVal CompanyCode As String, ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer, ByVal UserName As String, ByVal Password As String)
            ' Forwards with a Nothing userState.
            Me.GetTARecordsAsync(CompanyCode, Day, Month, Year, UserName, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetTARecordsAsync(ByVal CompanyCode As String, ByVal Day As Integer, ByVal Month As Integer, ByVal Year As Integer, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            ' Same first-use delegate creation as every other operation.
            If (Me.GetTARecordsOperationCompleted Is Nothing) Then
                Me.GetTARecordsOperationCompleted = AddressOf Me.OnGetTARecordsOperationCompleted
            End If
            ' Positional array mirroring GetTARecords' signature.
            Me.InvokeAsync("GetTARecords", New Object() {CompanyCode, Day, Month, Year, UserName, Password}, Me.GetTARecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTARecordsOperationCompleted(ByVal arg As Object)
            ' Skips args construction when no handler listens.
            If (Not (Me.GetTARecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetTARecordsCompletedEventArgs wraps the same cGetTARecordsResult the sync call
                ' returns.
                RaiseEvent GetTARecordsCompleted(Me, New GetTARecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The clock-off moment goes as five integers, and the record is addressed by a 64-bit
        ''' database ID. No user name or password is passed for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/ClockOffByID", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockOffByID(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lDataBaseID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer) As cClockOffByIDResult
            ' Example: iHour = 17 and iMin = 30 are sent as two separate elements. Nothing here
            ' checks ranges, so a value such as iMin = 75 would be sent as is.
            Dim results() As Object = Me.Invoke("ClockOffByID", New Object() {szCompanyCode, szLocation, iTerminalNo, lDataBaseID, iDay, iMonth, iYear, iHour, iMin})
            Return CType(results(0),cClockOffByIDResult)
        End Function
        
        Public Overloads Sub ClockOffByIDAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lDataBaseID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer)
            ' Forwards with a Nothing userState.
            Me.ClockOffByIDAsync(szCompanyCode, szLocation, iTerminalNo, lDataBaseID, iDay, iMonth, iYear, iHour, iMin, Nothing)
        End Sub
        
        Public Overloads Sub ClockOffByIDAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lDataBaseID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal userState As Object)
            ' Creates the completion delegate only once per proxy.
            If (Me.ClockOffByIDOperationCompleted Is Nothing) Then
                Me.ClockOffByIDOperationCompleted = AddressOf Me.OnClockOffByIDOperationCompleted
            End If
            ' Nine positional arguments in signature order.
            Me.InvokeAsync("ClockOffByID", New Object() {szCompanyCode, szLocation, iTerminalNo, lDataBaseID, iDay, iMonth, iYear, iHour, iMin}, Me.ClockOffByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnClockOffByIDOperationCompleted(ByVal arg As Object)
            ' Raises ClockOffByIDCompleted only if it has handlers.
            If (Not (Me.ClockOffByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args take the result array as is.
                RaiseEvent ClockOffByIDCompleted(Me, New ClockOffByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' szError is ByRef, so it is both sent as input and overwritten with the service's reply.
        ''' The returned records array may be Nothing if the response carries none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/GetTAList", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTAList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByRef szError As String) As cTimeAttendanceRec()
            ' szError's current value is included in the request, making it an in/out element.
            Dim results() As Object = Me.Invoke("GetTAList", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szError})
            ' ByRef values follow the return value in the results array. Example: with results =
            ' {records, message}, szError becomes message and records is returned.
            szError = CType(results(1),String)
            Return CType(results(0),cTimeAttendanceRec())
        End Function
        
        ''' <summary>
        ''' This overload takes szError ByVal, so the caller's variable is never updated. The reply
        ''' string stays in the Results array handed to GetTAListCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetTAListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szError As String)
            Me.GetTAListAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szError, Nothing)
        End Sub
        
        Public Overloads Sub GetTAListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szError As String, ByVal userState As Object)
            ' Lazily assigned, cached completion delegate.
            If (Me.GetTAListOperationCompleted Is Nothing) Then
                Me.GetTAListOperationCompleted = AddressOf Me.OnGetTAListOperationCompleted
            End If
            ' szError is sent as input here too, matching the sync request.
            Me.InvokeAsync("GetTAList", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szError}, Me.GetTAListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTAListOperationCompleted(ByVal arg As Object)
            ' No listener, no args.
            If (Not (Me.GetTAListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds both the records array and the out string, in that order.
                RaiseEvent GetTAListCompleted(Me, New GetTAListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same cGetTARecordsResult type as GetTARecords and has no ByRef parameter.
        ''' bOnlyReturnNotClockedOff is sent as a plain Boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/GetTAListV2", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTAListV2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bOnlyReturnNotClockedOff As Boolean) As cGetTARecordsResult
            ' Seven arguments, with the Boolean flag last as in the signature.
            Dim results() As Object = Me.Invoke("GetTAListV2", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bOnlyReturnNotClockedOff})
            Return CType(results(0),cGetTARecordsResult)
        End Function
        
        Public Overloads Sub GetTAListV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bOnlyReturnNotClockedOff As Boolean)
            ' Forwards with a Nothing userState.
            Me.GetTAListV2Async(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bOnlyReturnNotClockedOff, Nothing)
        End Sub
        
        Public Overloads Sub GetTAListV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bOnlyReturnNotClockedOff As Boolean, ByVal userState As Object)
            ' Delegate cached after the first asynchronous V2 call.
            If (Me.GetTAListV2OperationCompleted Is Nothing) Then
                Me.GetTAListV2OperationCompleted = AddressOf Me.OnGetTAListV2OperationCompleted
            End If
            ' Mirrors the sync array exactly.
            Me.InvokeAsync("GetTAListV2", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bOnlyReturnNotClockedOff}, Me.GetTAListV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTAListV2OperationCompleted(ByVal arg As Object)
            ' Skips work when GetTAListV2Completed has no handlers.
            If (Not (Me.GetTAListV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args read the cGetTARecordsResult from Results.
                RaiseEvent GetTAListV2Completed(Me, New GetTAListV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dtEntryDate is serialized as an XML dateTime, so its time-of-day part goes with it, not
        ''' only the calendar date. Note the order: location comes before the company code here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/GetTransID", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransID(ByVal dtEntryDate As Date, ByVal szLocation As String, ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As Long
            Dim results() As Object = Me.Invoke("GetTransID", New Object() {dtEntryDate, szLocation, sCompanyCode, szUserName, szPassword})
            ' The identifier is returned as a 64-bit Long.
            Return CType(results(0),Long)
        End Function
        
        Public Overloads Sub GetTransIDAsync(ByVal dtEntryDate As Date, ByVal szLocation As String, ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards with a Nothing userState.
            Me.GetTransIDAsync(dtEntryDate, szLocation, sCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub GetTransIDAsync(ByVal dtEntryDate As Date, ByVal szLocation As String, ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' First-use delegate creation, as elsewhere.
            If (Me.GetTransIDOperationCompleted Is Nothing) Then
                Me.GetTransIDOperationCompleted = AddressOf Me.OnGetTransIDOperationCompleted
            End If
            ' Same positional order as the sync call, with location ahead of company code.
            Me.InvokeAsync("GetTransID", New Object() {dtEntryDate, szLocation, sCompanyCode, szUserName, szPassword}, Me.GetTransIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransIDOperationCompleted(ByVal arg As Object)
            ' Raises only if GetTransIDCompleted has subscribers.
            If (Not (Me.GetTransIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long result is in Results for the typed args to read.
                RaiseEvent GetTransIDCompleted(Me, New GetTransIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' iType is typed as eNumPosLinkCommands and serialized by member name. lTransID is the
        ''' 64-bit transaction identifier, the same width GetTransID returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/RemovePaidInPaidOut", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemovePaidInPaidOut(ByVal szcompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iType As eNumPosLinkCommands) As cRemovePaidInPaidOutResult
            ' Seven arguments, with the command enum last.
            Dim results() As Object = Me.Invoke("RemovePaidInPaidOut", New Object() {szcompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword, iType})
            Return CType(results(0),cRemovePaidInPaidOutResult)
        End Function
        
        Public Overloads Sub RemovePaidInPaidOutAsync(ByVal szcompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iType As eNumPosLinkCommands)
            ' Forwards with a Nothing userState.
            Me.RemovePaidInPaidOutAsync(szcompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword, iType, Nothing)
        End Sub
        
        Public Overloads Sub RemovePaidInPaidOutAsync(ByVal szcompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iType As eNumPosLinkCommands, ByVal userState As Object)
            ' Completion delegate cached per instance.
            If (Me.RemovePaidInPaidOutOperationCompleted Is Nothing) Then
                Me.RemovePaidInPaidOutOperationCompleted = AddressOf Me.OnRemovePaidInPaidOutOperationCompleted
            End If
            ' Keep this array aligned with the sync call when changing parameters.
            Me.InvokeAsync("RemovePaidInPaidOut", New Object() {szcompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword, iType}, Me.RemovePaidInPaidOutOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemovePaidInPaidOutOperationCompleted(ByVal arg As Object)
            ' No handler means no event args.
            If (Not (Me.RemovePaidInPaidOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args built from the raw result array.
                RaiseEvent RemovePaidInPaidOutCompleted(Me, New RemovePaidInPaidOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with no return value, so the reply body carries no result the client reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/CreateMissingEOS", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateMissingEOS(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' The Invoke result array is discarded; only a thrown SoapException signals failure.
            Me.Invoke("CreateMissingEOS", New Object() {szCompanyCode, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub CreateMissingEOSAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards with a Nothing userState.
            Me.CreateMissingEOSAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub CreateMissingEOSAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Delegate created once, then reused.
            If (Me.CreateMissingEOSOperationCompleted Is Nothing) Then
                Me.CreateMissingEOSOperationCompleted = AddressOf Me.OnCreateMissingEOSOperationCompleted
            End If
            ' Three positional arguments as in the sync call.
            Me.InvokeAsync("CreateMissingEOS", New Object() {szCompanyCode, szUserName, szPassword}, Me.CreateMissingEOSOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateMissingEOSOperationCompleted(ByVal arg As Object)
            ' Skips raising when CreateMissingEOSCompleted has no handlers.
            If (Not (Me.CreateMissingEOSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to expose, so the plain AsyncCompletedEventArgs is used,
                ' carrying only error, cancellation and userState.
                RaiseEvent CreateMissingEOSCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute makes arrBuff travel as base64 text inside the SOAP body.
        ''' Because InvokeAsync finds this sync method by name, the async overloads get the same
        ''' encoding even though their parameter lacks the attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-backend.example/ReceivePosLinkCommandFile", RequestNamespace:="http://pos-backend.example/", ResponseNamespace:="http://pos-backend.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkCommandFile(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iSessionNo As Integer) As eNumReturnStatus
            ' lDataLength is sent alongside arrBuff, and nothing here compares it to
            ' arrBuff.Length. iTerminalNo and iRealTerminalNo are sent as two separate values.
            Dim results() As Object = Me.Invoke("ReceivePosLinkCommandFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iSessionNo})
            ' The service's status comes back as an eNumReturnStatus member, deserialized from its
            ' name.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceivePosLinkCommandFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iSessionNo As Integer)
            ' Forwards with a Nothing userState.
            Me.ReceivePosLinkCommandFileAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iSessionNo, Nothing)
        End Sub
        
        Public Overloads Sub ReceivePosLinkCommandFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iSessionNo As Integer, ByVal userState As Object)
            ' Completion delegate created on first use and cached.
            If (Me.ReceivePosLinkCommandFileOperationCompleted Is Nothing) Then
                Me.ReceivePosLinkCommandFileOperationCompleted = AddressOf Me.OnReceivePosLinkCommandFileOperationCompleted
            End If
            ' The buffer is passed by reference into the argument array. Changing it before
            ' serialization runs would alter what is sent.
            Me.InvokeAsync("ReceivePosLinkCommandFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iSessionNo}, Me.ReceivePosLinkCommandFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkCommandFileOperationCompleted(ByVal arg As Object)
            ' No subscriber means nothing is built.
            If (Not (Me.ReceivePosLinkCommandFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The status value is in Results and read through
                ' ReceivePosLinkCommandFileCompletedEventArgs.
                RaiseEvent ReceivePosLinkCommandFileCompleted(Me, New ReceivePosLinkCommandFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
