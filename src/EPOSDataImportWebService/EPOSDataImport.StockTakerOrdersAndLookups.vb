Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Wraps a stock-taking SOAP service's operations as client calls: two downloads sent with
        ''' a user name and password, and token-based calls for next numbers, sending and fetching
        ''' orders, lookup lists and numbered data blocks. Each operation has a blocking function
        ''' that hands its arguments to Invoke and casts the one returned element, an Async pair
        ''' whose short form passes Nothing as userState, and a private callback that turns the
        ''' protocol's completion arguments into a typed event. InvokeAsync reads the blocking
        ''' function's SOAP metadata by name, so that function defines the request for both paths.
        ''' Each operation's completion delegate is created once and shared by all its calls.
        ''' </summary>
        Private Sub OnStockTaker_GetSuppliers2OperationCompleted(ByVal arg As Object)
            ' Testing the backing field first skips building the event-args object when no handler
            ' is attached. RaiseEvent would already do nothing in that case, so the test only
            ' saves that allocation.
            If (Not (Me.StockTaker_GetSuppliers2CompletedEvent) Is Nothing) Then
                ' This runs through the synchronization context captured when InvokeAsync was
                ' called, so in a Windows Forms app the event is raised on the UI thread. The
                ' protocol always passes InvokeCompletedEventArgs to this callback, which is why
                ' the cast is unchecked.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the full array the call produced, not the unwrapped return value.
                ' Error, Cancelled and UserState are handed on unchanged, so a handler can check
                ' for failure or cancellation and match the completion to the call that started
                ' it.
                RaiseEvent StockTaker_GetSuppliers2Completed(Me, New StockTaker_GetSuppliers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header, and the namespaces have to match
        ''' the service's. With Literal use and Wrapped style, all arguments go inside one element
        ''' named after the operation, and each parameter name becomes a wire element name. Renaming
        ''' a parameter here changes the request the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetProducts2", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetProducts2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' equal the .NET method name. Renaming one without the other breaks the call before
            ' anything is sent. The array is matched to the parameters by position, so its order
            ' must follow the signature exactly; otherwise values go out under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("StockTaker_GetProducts2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass})
            ' results(0) holds the deserialized return element. A SOAP fault from the service is
            ' raised as a SoapException inside Invoke, so a fault never reaches this cast.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        ''' <summary>
        ''' Returns once the call has been started, not when it finishes. The downloaded data is
        ''' available only through the StockTaker_GetProducts2Completed event.
        ''' </summary>
        Public Overloads Sub StockTaker_GetProducts2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String)
            ' This overload passes Nothing as userState. Calls started through it cannot be told
            ' apart in the completed event, and they cannot be cancelled one by one with
            ' CancelAsync.
            Me.StockTaker_GetProducts2Async(szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking StockTaker_GetProducts2, a transport failure or SOAP fault here is
        ''' not thrown to the caller. It reaches the completed event through the error value of the
        ''' completion arguments.
        ''' </summary>
        Public Overloads Sub StockTaker_GetProducts2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused after
            ' that. Every asynchronous GetProducts2 call on this instance ends in the same
            ' handler, and callers can tell the calls apart only by userState.
            If (Me.StockTaker_GetProducts2OperationCompleted Is Nothing) Then
                ' The Is Nothing test is not locked, so two threads starting their first call
                ' together may each assign a delegate. Both point to the same handler, so
                ' whichever assignment wins routes completions the same way.
                Me.StockTaker_GetProducts2OperationCompleted = AddressOf Me.OnStockTaker_GetProducts2OperationCompleted
            End If
            ' This array is serialized against the blocking StockTaker_GetProducts2, because
            ' InvokeAsync looks that method up by the same name string. Its order and count must
            ' therefore match that method's signature, not this overload's. Adding a parameter
            ' means changing both methods.
            Me.InvokeAsync("StockTaker_GetProducts2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass}, Me.StockTaker_GetProducts2OperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetProducts2OperationCompleted(ByVal arg As Object)
            ' This reads the delegate field VB generates behind the event. If no handler is
            ' attached when the call finishes, the result, including any error from the call, is
            ' dropped without trace.
            If (Not (Me.StockTaker_GetProducts2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetProducts2Completed(Me, New StockTaker_GetProducts2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same eleven parameters as StockTaker_GetProducts2 and returns the same
        ''' cStockTaker_GetStockDataResult type, so code that reads one result can read the other.
        ''' Only the operation name and the SOAPAction header differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetRecipies2", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetRecipies2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' The six iLast values go out as separate Integer elements in day, month, year, hour,
            ' minute, second order, and nothing here checks their ranges. For a time of 14:05:09
            ' the last three carry 14, 5 and 9, and a swapped day and month would be sent exactly
            ' as given.
            Dim results() As Object = Me.Invoke("StockTaker_GetRecipies2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass})
            ' The serializer builds results(0) from the return type declared on this function.
            ' Changing that type changes what the response is read into, and the cast then only
            ' confirms it.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        Public Overloads Sub StockTaker_GetRecipies2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String)
            Me.StockTaker_GetRecipies2Async(szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several GetRecipies2 calls may run at once on this instance. Each request travels
        ''' independently, so their completions can arrive in any order.
        ''' </summary>
        Public Overloads Sub StockTaker_GetRecipies2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            If (Me.StockTaker_GetRecipies2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetRecipies2OperationCompleted = AddressOf Me.OnStockTaker_GetRecipies2OperationCompleted
            End If
            ' szUser and szPass are serialized as ordinary elements of the request body on every
            ' call, in the same way as the location and time values.
            Me.InvokeAsync("StockTaker_GetRecipies2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass}, Me.StockTaker_GetRecipies2OperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetRecipies2OperationCompleted(ByVal arg As Object)
            ' The handler runs on whatever thread the captured context chose. An exception thrown
            ' by a handler surfaces on that thread, not in the code that called
            ' StockTaker_GetRecipies2Async.
            If (Not (Me.StockTaker_GetRecipies2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array goes to the args object. Its first slot holds the
                ' deserialized cStockTaker_GetStockDataResult, which is the type the blocking
                ' StockTaker_GetRecipies2 returns.
                RaiseEvent StockTaker_GetRecipies2Completed(Me, New StockTaker_GetRecipies2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a token, a location and an eStockTakerFileType value, with no time or paging
        ''' arguments, and returns cStockTakerNextNoResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetNextNo", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetNextNo(ByVal szTokenID As String, ByVal szLocation As String, ByVal eType As eStockTakerFileType) As cStockTakerNextNoResult
            ' XmlSerializer writes eType as the enum member's name rather than its number, unless
            ' that member carries an XmlEnum override. Renaming a member of eStockTakerFileType
            ' therefore changes the text the service receives. For an enum without the Flags
            ' attribute, a value that matches no member cannot be serialized, so the call fails
            ' before anything is sent.
            Dim results() As Object = Me.Invoke("StockTaker_GetNextNo", New Object() {szTokenID, szLocation, eType})
            Return CType(results(0),cStockTakerNextNoResult)
        End Function
        
        Public Overloads Sub StockTaker_GetNextNoAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal eType As eStockTakerFileType)
            Me.StockTaker_GetNextNoAsync(szTokenID, szLocation, eType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Two calls started back to back are in flight together, so two next-number replies can
        ''' arrive in either order. Pass a distinct userState to each if the order matters.
        ''' </summary>
        Public Overloads Sub StockTaker_GetNextNoAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal eType As eStockTakerFileType, ByVal userState As Object)
            If (Me.StockTaker_GetNextNoOperationCompleted Is Nothing) Then
                Me.StockTaker_GetNextNoOperationCompleted = AddressOf Me.OnStockTaker_GetNextNoOperationCompleted
            End If
            ' This array has to match StockTaker_GetNextNo's signature: token, location, then the
            ' file type.
            Me.InvokeAsync("StockTaker_GetNextNo", New Object() {szTokenID, szLocation, eType}, Me.StockTaker_GetNextNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetNextNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetNextNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The same handler receives every GetNextNo completion, whatever eType the request
                ' carried. The arguments raised here hold only the results, error, cancel flag and
                ' userState, so a handler that needs the requested eType can carry it in
                ' userState.
                RaiseEvent StockTaker_GetNextNoCompleted(Me, New StockTaker_GetNextNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one order in a single request. objHeader becomes one element, and each
        ''' cOrderDetRec in arrDetails becomes a child of the arrDetails element, so header and
        ''' details reach the service in the same SOAP message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_SendOrder", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_SendOrder(ByVal szTokenID As String, ByVal objHeader As cOrderHeaderRec, ByVal arrDetails() As cOrderDetRec) As cStockTaker_SendOrderResult
            ' objHeader and arrDetails are serialized inside Invoke, which returns only after the
            ' reply has been read. Changing those objects after this call cannot affect what was
            ' sent.
            Dim results() As Object = Me.Invoke("StockTaker_SendOrder", New Object() {szTokenID, objHeader, arrDetails})
            ' On a fault, or on a network error raised as a WebException, Invoke throws before
            ' this line. The exception alone does not show the caller whether the service received
            ' the order.
            Return CType(results(0),cStockTaker_SendOrderResult)
        End Function
        
        Public Overloads Sub StockTaker_SendOrderAsync(ByVal szTokenID As String, ByVal objHeader As cOrderHeaderRec, ByVal arrDetails() As cOrderDetRec)
            Me.StockTaker_SendOrderAsync(szTokenID, objHeader, arrDetails, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_SendOrderAsync(ByVal szTokenID As String, ByVal objHeader As cOrderHeaderRec, ByVal arrDetails() As cOrderDetRec, ByVal userState As Object)
            If (Me.StockTaker_SendOrderOperationCompleted Is Nothing) Then
                Me.StockTaker_SendOrderOperationCompleted = AddressOf Me.OnStockTaker_SendOrderOperationCompleted
            End If
            ' When several orders may be in flight at once, give each call its own userState so
            ' that each completion can be matched to its order.
            Me.InvokeAsync("StockTaker_SendOrder", New Object() {szTokenID, objHeader, arrDetails}, Me.StockTaker_SendOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_SendOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_SendOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancel flag and results are passed side by side, without choosing between
                ' them. A handler should test Error and Cancelled before using the order result.
                RaiseEvent StockTaker_SendOrderCompleted(Me, New StockTaker_SendOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four strings, two Long values and six Integer time parts. lLastID and lRecords go
        ''' out as xs:long and the time parts as xs:int, so changing the width of any of them here
        ''' changes the schema type the service sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetOrders", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetOrders(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer) As cStockTaker_GetOrdersResult
            ' Every slot of this array is typed Object, so swapping two elements of the same type,
            ' such as szLocation and szSupplier, compiles and serializes without complaint. Only
            ' the service's reply would show the mistake.
            Dim results() As Object = Me.Invoke("StockTaker_GetOrders", New Object() {szTokenID, szType, szLocation, szSupplier, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec})
            Return CType(results(0),cStockTaker_GetOrdersResult)
        End Function
        
        Public Overloads Sub StockTaker_GetOrdersAsync(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer)
            Me.StockTaker_GetOrdersAsync(szTokenID, szType, szLocation, szSupplier, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetOrdersAsync(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal userState As Object)
            If (Me.StockTaker_GetOrdersOperationCompleted Is Nothing) Then
                Me.StockTaker_GetOrdersOperationCompleted = AddressOf Me.OnStockTaker_GetOrdersOperationCompleted
            End If
            ' The twelve values here must stay in the same order as in StockTaker_GetOrders.
            Me.InvokeAsync("StockTaker_GetOrders", New Object() {szTokenID, szType, szLocation, szSupplier, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec}, Me.StockTaker_GetOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slot zero of this results array is the cStockTaker_GetOrdersResult that the
                ' blocking StockTaker_GetOrders would have returned.
                RaiseEvent StockTaker_GetOrdersCompleted(Me, New StockTaker_GetOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the first four arguments of StockTaker_GetOrders in the same order, then
        ''' szNoteNumber in place of the ID, count and time values. It returns a
        ''' cStockTaker_GetOrderResult rather than the type StockTaker_GetOrders returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetOrder", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetOrder(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal szNoteNumber As String) As cStockTaker_GetOrderResult
            Dim results() As Object = Me.Invoke("StockTaker_GetOrder", New Object() {szTokenID, szType, szLocation, szSupplier, szNoteNumber})
            Return CType(results(0),cStockTaker_GetOrderResult)
        End Function
        
        Public Overloads Sub StockTaker_GetOrderAsync(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal szNoteNumber As String)
            Me.StockTaker_GetOrderAsync(szTokenID, szType, szLocation, szSupplier, szNoteNumber, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetOrderAsync(ByVal szTokenID As String, ByVal szType As String, ByVal szLocation As String, ByVal szSupplier As String, ByVal szNoteNumber As String, ByVal userState As Object)
            If (Me.StockTaker_GetOrderOperationCompleted Is Nothing) Then
                Me.StockTaker_GetOrderOperationCompleted = AddressOf Me.OnStockTaker_GetOrderOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetOrder", New Object() {szTokenID, szType, szLocation, szSupplier, szNoteNumber}, Me.StockTaker_GetOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetOrderCompleted(Me, New StockTaker_GetOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same argument sequence as StockTaker_GetOrders with szType and szSupplier
        ''' removed: token, location, the two Long values, then the six time parts in day-to-second
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetSuppliers", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetSuppliers(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer) As cStockTaker_GetSuppliersResult
            Dim results() As Object = Me.Invoke("StockTaker_GetSuppliers", New Object() {szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec})
            Return CType(results(0),cStockTaker_GetSuppliersResult)
        End Function
        
        Public Overloads Sub StockTaker_GetSuppliersAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer)
            Me.StockTaker_GetSuppliersAsync(szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetSuppliersAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal userState As Object)
            If (Me.StockTaker_GetSuppliersOperationCompleted Is Nothing) Then
                Me.StockTaker_GetSuppliersOperationCompleted = AddressOf Me.OnStockTaker_GetSuppliersOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetSuppliers", New Object() {szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec}, Me.StockTaker_GetSuppliersOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetSuppliersOperationCompleted(ByVal arg As Object)
            ' This check runs when the call completes, not when it starts. A handler attached
            ' after StockTaker_GetSuppliersAsync but before the reply still receives it, and one
            ' removed in between does not.
            If (Not (Me.StockTaker_GetSuppliersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetSuppliersCompleted(Me, New StockTaker_GetSuppliersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This lookup and the next four share one request shape: a token, lLastID and lRecords,
        ''' each returning its own result type. Only the operation name and the return type tell
        ''' them apart. A new lookup copied from one of them needs its name changed in the
        ''' attribute, the Invoke string and the InvokeAsync string together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetCategories", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetCategories(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long) As cStockTaker_GetCategoriesResult
            ' If this string read "StockTaker_GetUnits", the request would go out as the units
            ' operation with the same three values. The CType below would then fail with an
            ' InvalidCastException, unless cStockTaker_GetUnitsResult converts to
            ' cStockTaker_GetCategoriesResult.
            Dim results() As Object = Me.Invoke("StockTaker_GetCategories", New Object() {szTokenID, lLastID, lRecords})
            Return CType(results(0),cStockTaker_GetCategoriesResult)
        End Function
        
        Public Overloads Sub StockTaker_GetCategoriesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long)
            Me.StockTaker_GetCategoriesAsync(szTokenID, lLastID, lRecords, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetCategoriesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal userState As Object)
            If (Me.StockTaker_GetCategoriesOperationCompleted Is Nothing) Then
                Me.StockTaker_GetCategoriesOperationCompleted = AddressOf Me.OnStockTaker_GetCategoriesOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetCategories", New Object() {szTokenID, lLastID, lRecords}, Me.StockTaker_GetCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetCategoriesCompleted(Me, New StockTaker_GetCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from StockTaker_GetCategories only in its operation name and its result type,
        ''' cStockTaker_GetSubCategoriesResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetSubCategories", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetSubCategories(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long) As cStockTaker_GetSubCategoriesResult
            Dim results() As Object = Me.Invoke("StockTaker_GetSubCategories", New Object() {szTokenID, lLastID, lRecords})
            Return CType(results(0),cStockTaker_GetSubCategoriesResult)
        End Function
        
        Public Overloads Sub StockTaker_GetSubCategoriesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long)
            Me.StockTaker_GetSubCategoriesAsync(szTokenID, lLastID, lRecords, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetSubCategoriesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal userState As Object)
            If (Me.StockTaker_GetSubCategoriesOperationCompleted Is Nothing) Then
                Me.StockTaker_GetSubCategoriesOperationCompleted = AddressOf Me.OnStockTaker_GetSubCategoriesOperationCompleted
            End If
            ' Each operation has its own delegate field, so this completion cannot be routed to
            ' the categories handler, even though both requests carry identical argument lists.
            Me.InvokeAsync("StockTaker_GetSubCategories", New Object() {szTokenID, lLastID, lRecords}, Me.StockTaker_GetSubCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetSubCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetSubCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetSubCategoriesCompleted(Me, New StockTaker_GetSubCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetUnits", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetUnits(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long) As cStockTaker_GetUnitsResult
            ' lLastID and lRecords are Long on the .NET side and go out as xs:long. Integer values
            ' passed at the call site are widened to Long before they are boxed into this array.
            Dim results() As Object = Me.Invoke("StockTaker_GetUnits", New Object() {szTokenID, lLastID, lRecords})
            Return CType(results(0),cStockTaker_GetUnitsResult)
        End Function
        
        Public Overloads Sub StockTaker_GetUnitsAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long)
            Me.StockTaker_GetUnitsAsync(szTokenID, lLastID, lRecords, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetUnitsAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal userState As Object)
            If (Me.StockTaker_GetUnitsOperationCompleted Is Nothing) Then
                Me.StockTaker_GetUnitsOperationCompleted = AddressOf Me.OnStockTaker_GetUnitsOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetUnits", New Object() {szTokenID, lLastID, lRecords}, Me.StockTaker_GetUnitsOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetUnitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetUnitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetUnitsCompleted(Me, New StockTaker_GetUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetLocations", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetLocations(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long) As cStockTaker_GetLocationsResult
            ' A zero or negative lRecords, or any lLastID, is sent unchanged; this client
            ' validates neither number.
            Dim results() As Object = Me.Invoke("StockTaker_GetLocations", New Object() {szTokenID, lLastID, lRecords})
            Return CType(results(0),cStockTaker_GetLocationsResult)
        End Function
        
        Public Overloads Sub StockTaker_GetLocationsAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long)
            Me.StockTaker_GetLocationsAsync(szTokenID, lLastID, lRecords, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetLocationsAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal userState As Object)
            If (Me.StockTaker_GetLocationsOperationCompleted Is Nothing) Then
                Me.StockTaker_GetLocationsOperationCompleted = AddressOf Me.OnStockTaker_GetLocationsOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetLocations", New Object() {szTokenID, lLastID, lRecords}, Me.StockTaker_GetLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetLocationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetLocationsCompleted(Me, New StockTaker_GetLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetTaxRates", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetTaxRates(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long) As cStockTaker_GetTaxRatesResult
            Dim results() As Object = Me.Invoke("StockTaker_GetTaxRates", New Object() {szTokenID, lLastID, lRecords})
            Return CType(results(0),cStockTaker_GetTaxRatesResult)
        End Function
        
        Public Overloads Sub StockTaker_GetTaxRatesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long)
            Me.StockTaker_GetTaxRatesAsync(szTokenID, lLastID, lRecords, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetTaxRatesAsync(ByVal szTokenID As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal userState As Object)
            If (Me.StockTaker_GetTaxRatesOperationCompleted Is Nothing) Then
                Me.StockTaker_GetTaxRatesOperationCompleted = AddressOf Me.OnStockTaker_GetTaxRatesOperationCompleted
            End If
            Me.InvokeAsync("StockTaker_GetTaxRates", New Object() {szTokenID, lLastID, lRecords}, Me.StockTaker_GetTaxRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTaker_GetTaxRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTaker_GetTaxRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTaker_GetTaxRatesCompleted(Me, New StockTaker_GetTaxRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a block number and a Boolean in place of the lookups' lLastID and lRecords, and
        ''' returns cGetStockTakerDataResult. bGetAll goes out as the xs:boolean text true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.stocktake-service.example/StockTaker_GetData", RequestNamespace:="http://server1.stocktake-service.example/", ResponseNamespace:="http://server1.stocktake-service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetData(ByVal szTokenID As String, ByVal lBlockNo As Long, ByVal bGetAll As Boolean) As cGetStockTakerDataResult
            ' Each call asks for a single lBlockNo. Reading several blocks therefore takes one
            ' Invoke per block, and each waits for its reply before this method returns.
            Dim results() As Object = Me.Invoke("StockTaker_GetData", New Object() {szTokenID, lBlockNo, bGetAll})
            Return CType(results(0),cGetStockTakerDataResult)
        End Function
        
        Public Overloads Sub StockTaker_GetDataAsync(ByVal szTokenID As String, ByVal lBlockNo As Long, ByVal bGetAll As Boolean)
            Me.StockTaker_GetDataAsync(szTokenID, lBlockNo, bGetAll, Nothing)
        End Sub
        
        Public Overloads Sub StockTaker_GetDataAsync(ByVal szTokenID As String, ByVal lBlockNo As Long, ByVal bGetAll As Boolean, ByVal userState As Object)
            ' As in the other operations, the delegate is created once and shared by every
            ' asynchronous GetData call on this instance.
            If (Me.StockTaker_GetDataOperationCompleted Is Nothing) Then
                Me.StockTaker_GetDataOperationCompleted = AddressOf Me.OnStockTaker_GetDataOperationCompleted
            End If
            ' Calls for different blocks can be started together. Their completions share one
            ' handler, so passing the block number as userState lets the handler tell which block
            ' each reply answers.
            Me.InvokeAsync("StockTaker_GetData", New Object() {szTokenID, lBlockNo, bGetAll}, Me.StockTaker_GetDataOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
