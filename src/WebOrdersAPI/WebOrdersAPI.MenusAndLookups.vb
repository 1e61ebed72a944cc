' Part of a SOAP client proxy covering menu, price-level, location, media, adjustment, company,
' gift-card, stock and keyboard operations, plus a keep-alive probe. Each operation gets up to
' four members: a blocking call, two Async overloads and a private completion handler. A blocking
' call packs its arguments into an object array in the remote parameter order, passes it to the
' inherited Invoke, and casts element zero of the reply to the result type. The Async path creates
' one callback delegate per operation on first use and keeps it in a field. It starts InvokeAsync
' with that delegate, and when the reply arrives the handler wraps it in typed event args and
' raises the operation's Completed event, but only if something has subscribed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience overload: forwards every argument unchanged and passes Nothing as userState,
        ''' so a Completed handler sees UserState as Nothing and cannot tell apart several keyboard
        ''' updates started this way and still in flight.
        ''' </summary>
        Public Overloads Sub UpdatePluKeyboardAllocationAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lKeyboardNo As Long, ByVal iPageNo As Integer, ByVal iRow As Integer, ByVal iCol As Integer, ByVal szKeyText As String, ByVal lPluNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lOldPLU As Long)
            ' Delegates to the full overload so the callback setup and the argument packing live
            ' in one place; a change to the parameter list has to be made in both signatures and
            ' in the array below.
            Me.UpdatePluKeyboardAllocationAsync(szToken, sLocation, iTerminalNo, lKeyboardNo, iPageNo, iRow, iCol, szKeyText, lPluNo, iDay, iMonth, iYear, lOldPLU, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePluKeyboardAllocationAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lKeyboardNo As Long, ByVal iPageNo As Integer, ByVal iRow As Integer, ByVal iCol As Integer, ByVal szKeyText As String, ByVal lPluNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lOldPLU As Long, ByVal userState As Object)
            ' The callback field starts out empty and is filled on the first async call, then
            ' reused by every later call for this operation. The check is not locked, so two
            ' threads racing here may each assign it, but both build the same delegate to the same
            ' handler.
            If (Me.UpdatePluKeyboardAllocationOperationCompleted Is Nothing) Then
                ' AddressOf builds the SendOrPostCallback the base class will run once the reply,
                ' fault or cancellation is known.
                Me.UpdatePluKeyboardAllocationOperationCompleted = AddressOf Me.OnUpdatePluKeyboardAllocationOperationCompleted
            End If
            ' The base class serializes this array by position against the parameters of the
            ' SOAP-bound method whose name is given as the first argument. Reordering elements,
            ' for example swapping lPluNo and lOldPLU, would silently send values under the wrong
            ' element names. The date travels as three separate integers and nothing here checks
            ' that they form a real date.
            Me.InvokeAsync("UpdatePluKeyboardAllocation", New Object() {szToken, sLocation, iTerminalNo, lKeyboardNo, iPageNo, iRow, iCol, szKeyText, lPluNo, iDay, iMonth, iYear, lOldPLU}, Me.UpdatePluKeyboardAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync runs this through the AsyncOperation it captured when the call started, so
        ''' with a UI synchronization context the event fires on the thread that started the call
        ''' rather than on a network thread.
        ''' </summary>
        Private Sub OnUpdatePluKeyboardAllocationOperationCompleted(ByVal arg As Object)
            ' UpdatePluKeyboardAllocationCompletedEvent is the backing delegate VB generates for
            ' the event. When no handler is attached it is Nothing and the reply is dropped,
            ' including any error it carried.
            If (Not (Me.UpdatePluKeyboardAllocationCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always hands this callback an
                ' InvokeCompletedEventArgs, whether the call succeeded, failed or was cancelled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values pass straight through. Results holds the return value followed
                ' by any out values, Error is set when the call failed, Cancelled is True after
                ' CancelAsync with the matching userState, and UserState is whatever the caller
                ' supplied.
                RaiseEvent UpdatePluKeyboardAllocationCompleted(Me, New UpdatePluKeyboardAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/UpdateMultiPluStockLevel", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMultiPluStockLevel(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szPLUS As String, ByVal eNumInuse As eInuse, ByVal bFromEOD As Boolean) As cUpdateTotalsResult
            ' Invoke blocks the calling thread until the server replies or the proxy timeout
            ' elapses. A SOAP fault comes back as a SoapException and a transport failure as a
            ' WebException, both thrown from here rather than returned.
            Dim results() As Object = Me.Invoke("UpdateMultiPluStockLevel", New Object() {szToken, sLocation, iTerminalNo, szPLUS, eNumInuse, bFromEOD})
            ' Element zero is always the return value, and out parameters would follow it. With
            ' none declared here the array has one entry, and the cast fails only if the
            ' deserialized reply is of another type.
            Return CType(results(0),cUpdateTotalsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMultiPluStockLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szPLUS As String, ByVal eNumInuse As eInuse, ByVal bFromEOD As Boolean)
            ' Same forwarding pattern as the other short overloads: userState is Nothing, which is
            ' fine when only one stock update runs at a time.
            Me.UpdateMultiPluStockLevelAsync(szToken, sLocation, iTerminalNo, szPLUS, eNumInuse, bFromEOD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMultiPluStockLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szPLUS As String, ByVal eNumInuse As eInuse, ByVal bFromEOD As Boolean, ByVal userState As Object)
            ' This operation keeps its own callback field, so the handler raising
            ' UpdateMultiPluStockLevelCompleted is never mixed up with another operation's.
            If (Me.UpdateMultiPluStockLevelOperationCompleted Is Nothing) Then
                ' Points the shared field at the handler below; from this point each async call
                ' for this operation reuses this one delegate.
                Me.UpdateMultiPluStockLevelOperationCompleted = AddressOf Me.OnUpdateMultiPluStockLevelOperationCompleted
            End If
            ' eNumInuse is an enum, so the XML serializer writes it by member name rather than by
            ' number, and the server must recognise the same names. bFromEOD goes out as an XML
            ' boolean. szPLUS is a single string sent as is, with no splitting or checking here.
            Me.InvokeAsync("UpdateMultiPluStockLevel", New Object() {szToken, sLocation, iTerminalNo, szPLUS, eNumInuse, bFromEOD}, Me.UpdateMultiPluStockLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per async call, whatever the outcome, including calls started with Nothing as
        ''' userState.
        ''' </summary>
        Private Sub OnUpdateMultiPluStockLevelOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the finished result is discarded and nothing else records
            ' whether the update succeeded.
            If (Not (Me.UpdateMultiPluStockLevelCompletedEvent) Is Nothing) Then
                ' Narrowed from Object because SendOrPostCallback only carries an untyped
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raising the event with Me as sender lets one handler serve several proxy
                ' instances and still know which one replied.
                RaiseEvent UpdateMultiPluStockLevelCompleted(Me, New UpdateMultiPluStockLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetLocations", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocations(ByVal szToken As String, ByVal sLocation As String) As cGetLocationsResult
            ' Two arguments in the order token then location; an empty or Nothing location is sent
            ' as given and its meaning is left to the server.
            Dim results() As Object = Me.Invoke("GetLocations", New Object() {szToken, sLocation})
            ' The typed result is whatever the serializer built from the response body, so a
            ' server that sends fewer fields leaves the missing members at their defaults.
            Return CType(results(0),cGetLocationsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLocationsAsync(ByVal szToken As String, ByVal sLocation As String)
            ' A Nothing userState means GetLocationsCompleted handlers must not rely on UserState
            ' to route the reply.
            Me.GetLocationsAsync(szToken, sLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLocationsAsync(ByVal szToken As String, ByVal sLocation As String, ByVal userState As Object)
            ' The same lazy setup as every other operation; the field is never reset, so once set
            ' it stays for the life of the proxy.
            If (Me.GetLocationsOperationCompleted Is Nothing) Then
                ' Wires the location lookup to its own completion handler.
                Me.GetLocationsOperationCompleted = AddressOf Me.OnGetLocationsOperationCompleted
            End If
            ' Only two values are sent, matching the blocking GetLocations above, so both paths
            ' produce the same request body.
            Me.InvokeAsync("GetLocations", New Object() {szToken, sLocation}, Me.GetLocationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion into GetLocationsCompleted, the only notice an async caller
        ''' receives.
        ''' </summary>
        Private Sub OnGetLocationsOperationCompleted(ByVal arg As Object)
            ' Checked before any work, so nothing is allocated when nobody is listening.
            If (Not (Me.GetLocationsCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always passing InvokeCompletedEventArgs to
                ' operation callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is not unpacked here; the typed event args are left to read the
                ' location result out of Results.
                RaiseEvent GetLocationsCompleted(Me, New GetLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetAdjustments", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAdjustments(ByVal szToken As String, ByVal sLocation As String, ByVal lAdjustmentNo As Long) As cGetAdjustmentsResult
            ' lAdjustmentNo is a Long and goes out as a 64-bit integer element; any value,
            ' including zero or a negative one, is sent unchanged.
            Dim results() As Object = Me.Invoke("GetAdjustments", New Object() {szToken, sLocation, lAdjustmentNo})
            ' Returns the adjustments result for the requested number; filtering and the empty
            ' case are decided by the server, not here.
            Return CType(results(0),cGetAdjustmentsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentsAsync(ByVal szToken As String, ByVal sLocation As String, ByVal lAdjustmentNo As Long)
            ' Forwards with Nothing as state, so callers needing to match replies should use the
            ' overload that takes userState.
            Me.GetAdjustmentsAsync(szToken, sLocation, lAdjustmentNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAdjustmentsAsync(ByVal szToken As String, ByVal sLocation As String, ByVal lAdjustmentNo As Long, ByVal userState As Object)
            ' Lazy creation keeps this operation's callback separate from the media and
            ' price-level callbacks that follow.
            If (Me.GetAdjustmentsOperationCompleted Is Nothing) Then
                ' The delegate targets this instance, so handlers receive replies only for calls
                ' started on this proxy.
                Me.GetAdjustmentsOperationCompleted = AddressOf Me.OnGetAdjustmentsOperationCompleted
            End If
            ' Argument order token, location, number must match the blocking GetAdjustments, or
            ' the async request would differ from the blocking one.
            Me.InvokeAsync("GetAdjustments", New Object() {szToken, sLocation, lAdjustmentNo}, Me.GetAdjustmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked once per GetAdjustmentsAsync call, after success, a fault or a cancellation.
        ''' </summary>
        Private Sub OnGetAdjustmentsOperationCompleted(ByVal arg As Object)
            ' With no subscriber an error in the reply goes unseen, because async failures are
            ' reported only through the event args.
            If (Not (Me.GetAdjustmentsCompletedEvent) Is Nothing) Then
                ' Unlike the blocking path, a fault is not thrown here; it stays in
                ' invokeArgs.Error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to the typed args, which cast its first element to
                ' the adjustments result.
                RaiseEvent GetAdjustmentsCompleted(Me, New GetAdjustmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetMedias", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMedias(ByVal szToken As String, ByVal sLocation As String, ByVal lMediaNo As Long) As cGetMediasResult
            ' lMediaNo is passed as a 64-bit value like the adjustment number; the server decides
            ' whether a particular value selects one media or several.
            Dim results() As Object = Me.Invoke("GetMedias", New Object() {szToken, sLocation, lMediaNo})
            ' A serializer mismatch on the reply shows up as an exception from Invoke, before this
            ' cast runs.
            Return CType(results(0),cGetMediasResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMediasAsync(ByVal szToken As String, ByVal sLocation As String, ByVal lMediaNo As Long)
            ' Same Nothing userState forwarding as the other convenience overloads.
            Me.GetMediasAsync(szToken, sLocation, lMediaNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMediasAsync(ByVal szToken As String, ByVal sLocation As String, ByVal lMediaNo As Long, ByVal userState As Object)
            ' Filled in on the first GetMediasAsync call and kept for later calls.
            If (Me.GetMediasOperationCompleted Is Nothing) Then
                ' Links the media lookup to its own handler so its reply raises only
                ' GetMediasCompleted.
                Me.GetMediasOperationCompleted = AddressOf Me.OnGetMediasOperationCompleted
            End If
            ' Packs the same three values as the blocking GetMedias, in the same order.
            Me.InvokeAsync("GetMedias", New Object() {szToken, sLocation, lMediaNo}, Me.GetMediasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured at call time, so a UI handler can touch controls without
        ''' marshalling.
        ''' </summary>
        Private Sub OnGetMediasOperationCompleted(ByVal arg As Object)
            ' Skips the whole step when GetMediasCompleted has no handlers.
            If (Not (Me.GetMediasCompletedEvent) Is Nothing) Then
                ' The completion argument is typed Object only because of the SendOrPostCallback
                ' signature.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the result, so a handler should check them
                ' before reading the media data.
                RaiseEvent GetMediasCompleted(Me, New GetMediasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetPriceLevels", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriceLevels(ByVal szToken As String, ByVal sLocation As String) As cGetPriceLevelsResult
            ' Takes only the token and location; the price levels returned depend on the server's
            ' data for that location.
            Dim results() As Object = Me.Invoke("GetPriceLevels", New Object() {szToken, sLocation})
            ' The cast to the price-level result type matches the reply element the serializer
            ' maps for this method.
            Return CType(results(0),cGetPriceLevelsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPriceLevelsAsync(ByVal szToken As String, ByVal sLocation As String)
            ' Nothing userState: replies can only be told apart by their contents.
            Me.GetPriceLevelsAsync(szToken, sLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPriceLevelsAsync(ByVal szToken As String, ByVal sLocation As String, ByVal userState As Object)
            ' Per-operation lazy delegate, the same as above.
            If (Me.GetPriceLevelsOperationCompleted Is Nothing) Then
                ' Assigns the handler that raises GetPriceLevelsCompleted.
                Me.GetPriceLevelsOperationCompleted = AddressOf Me.OnGetPriceLevelsOperationCompleted
            End If
            ' Two-element array, kept in line with the blocking GetPriceLevels.
            Me.InvokeAsync("GetPriceLevels", New Object() {szToken, sLocation}, Me.GetPriceLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completes the async price-level lookup by raising its event.
        ''' </summary>
        Private Sub OnGetPriceLevelsOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no record of the reply.
            If (Not (Me.GetPriceLevelsCompletedEvent) Is Nothing) Then
                ' Reads the outcome the base class assembled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result, error, cancel flag and caller state through unchanged.
                RaiseEvent GetPriceLevelsCompleted(Me, New GetPriceLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetCompanyDetails", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyDetails(ByVal szToken As String) As cGetCompanyDetailsResult
            ' The only call here that sends just the token, so company details do not depend on a
            ' location argument.
            Dim results() As Object = Me.Invoke("GetCompanyDetails", New Object() {szToken})
            ' Element zero is the company details result.
            Return CType(results(0),cGetCompanyDetailsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCompanyDetailsAsync(ByVal szToken As String)
            ' Forwards with Nothing as userState.
            Me.GetCompanyDetailsAsync(szToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCompanyDetailsAsync(ByVal szToken As String, ByVal userState As Object)
            ' Created once, then reused for every GetCompanyDetailsAsync call.
            If (Me.GetCompanyDetailsOperationCompleted Is Nothing) Then
                ' Binds the company details reply to its handler.
                Me.GetCompanyDetailsOperationCompleted = AddressOf Me.OnGetCompanyDetailsOperationCompleted
            End If
            ' A single-element array; adding a parameter later means changing this array, the
            ' blocking call and both overloads together.
            Me.InvokeAsync("GetCompanyDetails", New Object() {szToken}, Me.GetCompanyDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCompanyDetailsCompleted for each finished async call.
        ''' </summary>
        Private Sub OnGetCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' Silently drops the reply when nothing listens.
            If (Not (Me.GetCompanyDetailsCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the typed args for handlers.
                RaiseEvent GetCompanyDetailsCompleted(Me, New GetCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetOrderDates", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrderDates(ByVal szToken As String, ByVal sLocation As String, ByVal iYear As Integer) As cGetOrderDatesResult
            ' iYear is sent as a plain integer; any value is passed through without a range check.
            Dim results() As Object = Me.Invoke("GetOrderDates", New Object() {szToken, sLocation, iYear})
            ' Returns the order dates result for that year and location.
            Return CType(results(0),cGetOrderDatesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrderDatesAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iYear As Integer)
            ' Nothing as userState, as in the other short forms.
            Me.GetOrderDatesAsync(szToken, sLocation, iYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrderDatesAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iYear As Integer, ByVal userState As Object)
            ' Lazy delegate setup for the order-dates operation.
            If (Me.GetOrderDatesOperationCompleted Is Nothing) Then
                ' Points the field at the order-dates handler.
                Me.GetOrderDatesOperationCompleted = AddressOf Me.OnGetOrderDatesOperationCompleted
            End If
            ' Token, location, year: the same order as the blocking GetOrderDates.
            Me.InvokeAsync("GetOrderDates", New Object() {szToken, sLocation, iYear}, Me.GetOrderDatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns completion into GetOrderDatesCompleted.
        ''' </summary>
        Private Sub OnGetOrderDatesOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.GetOrderDatesCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always passes InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards every outcome field to the typed args.
                RaiseEvent GetOrderDatesCompleted(Me, New GetOrderDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetMenuByPriceLevel", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuByPriceLevel(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer) As cGetGetMenuResult
            ' GetMenu and both V2 variants reply with the same menu result type and differ only in
            ' the filters sent. This one adds a price level to the web-order-items flag.
            Dim results() As Object = Me.Invoke("GetMenuByPriceLevel", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel})
            ' Casts the reply to the shared menu result type.
            Return CType(results(0),cGetGetMenuResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMenuByPriceLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer)
            ' Forwards with Nothing as userState.
            Me.GetMenuByPriceLevelAsync(szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMenuByPriceLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal userState As Object)
            ' Has its own callback field, separate from GetMenu and GetMenuV2 even though they
            ' share a result type.
            If (Me.GetMenuByPriceLevelOperationCompleted Is Nothing) Then
                ' Binds the handler that raises GetMenuByPriceLevelCompleted.
                Me.GetMenuByPriceLevelOperationCompleted = AddressOf Me.OnGetMenuByPriceLevelOperationCompleted
            End If
            ' The four values must keep the order of the blocking GetMenuByPriceLevel, with the
            ' flag before the price level.
            Me.InvokeAsync("GetMenuByPriceLevel", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel}, Me.GetMenuByPriceLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the price-level menu event on completion.
        ''' </summary>
        Private Sub OnGetMenuByPriceLevelOperationCompleted(ByVal arg As Object)
            ' Returns without effect when nobody has subscribed.
            If (Not (Me.GetMenuByPriceLevelCompletedEvent) Is Nothing) Then
                ' Narrows the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Its own event-args type, so handlers for this event and the other menu events
                ' cannot be swapped by mistake.
                RaiseEvent GetMenuByPriceLevelCompleted(Me, New GetMenuByPriceLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetMenuByPriceLevelV2", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuByPriceLevelV2(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal iCondListOption As Integer) As cGetGetMenuResult
            ' Adds iCondListOption to the price-level menu request; the value is an integer whose
            ' meaning is decided by the server.
            Dim results() As Object = Me.Invoke("GetMenuByPriceLevelV2", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, iCondListOption})
            ' The same menu result type as the other menu calls.
            Return CType(results(0),cGetGetMenuResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMenuByPriceLevelV2Async(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal iCondListOption As Integer)
            ' Passes Nothing as userState.
            Me.GetMenuByPriceLevelV2Async(szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, iCondListOption, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMenuByPriceLevelV2Async(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal iCondListOption As Integer, ByVal userState As Object)
            ' Lazy setup for the V2 price-level menu callback.
            If (Me.GetMenuByPriceLevelV2OperationCompleted Is Nothing) Then
                ' Links the V2 variant to its own handler.
                Me.GetMenuByPriceLevelV2OperationCompleted = AddressOf Me.OnGetMenuByPriceLevelV2OperationCompleted
            End If
            ' Five values; iCondListOption is last, matching the blocking V2 call.
            Me.InvokeAsync("GetMenuByPriceLevelV2", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, iCondListOption}, Me.GetMenuByPriceLevelV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMenuByPriceLevelV2Completed once the call finishes.
        ''' </summary>
        Private Sub OnGetMenuByPriceLevelV2OperationCompleted(ByVal arg As Object)
            ' Skipped when there are no handlers.
            If (Not (Me.GetMenuByPriceLevelV2CompletedEvent) Is Nothing) Then
                ' Reads the outcome the base class assembled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome fields pass through untouched.
                RaiseEvent GetMenuByPriceLevelV2Completed(Me, New GetMenuByPriceLevelV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetMenuV2", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenuV2(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal bPublishedItemsOnly As Boolean) As cGetGetMenuResult
            ' Like GetMenuByPriceLevel, but with a published-items flag as the fifth value instead
            ' of an integer option.
            Dim results() As Object = Me.Invoke("GetMenuV2", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, bPublishedItemsOnly})
            ' Returns the menu result.
            Return CType(results(0),cGetGetMenuResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMenuV2Async(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal bPublishedItemsOnly As Boolean)
            ' Nothing userState, as before.
            Me.GetMenuV2Async(szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, bPublishedItemsOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMenuV2Async(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal iPriceLevel As Integer, ByVal bPublishedItemsOnly As Boolean, ByVal userState As Object)
            ' Lazy delegate for GetMenuV2.
            If (Me.GetMenuV2OperationCompleted Is Nothing) Then
                ' Binds the GetMenuV2 handler.
                Me.GetMenuV2OperationCompleted = AddressOf Me.OnGetMenuV2OperationCompleted
            End If
            ' Keeps the two booleans apart by position: bWebOrderItemsOnly third and
            ' bPublishedItemsOnly fifth. Swapping them would compile but send the wrong filters.
            Me.InvokeAsync("GetMenuV2", New Object() {szToken, sLocation, bWebOrderItemsOnly, iPriceLevel, bPublishedItemsOnly}, Me.GetMenuV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of each GetMenuV2Async call.
        ''' </summary>
        Private Sub OnGetMenuV2OperationCompleted(ByVal arg As Object)
            ' Does nothing when nobody listens.
            If (Not (Me.GetMenuV2CompletedEvent) Is Nothing) Then
                ' Casts the generic completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetMenuV2Completed with the wrapped outcome.
                RaiseEvent GetMenuV2Completed(Me, New GetMenuV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetMenu", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenu(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean) As cGetGetMenuResult
            ' The simplest menu request: token, location and the web-order-items flag, with no
            ' price level sent.
            Dim results() As Object = Me.Invoke("GetMenu", New Object() {szToken, sLocation, bWebOrderItemsOnly})
            ' The same result type as the other menu calls.
            Return CType(results(0),cGetGetMenuResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMenuAsync(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean)
            ' Passes Nothing as userState.
            Me.GetMenuAsync(szToken, sLocation, bWebOrderItemsOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMenuAsync(ByVal szToken As String, ByVal sLocation As String, ByVal bWebOrderItemsOnly As Boolean, ByVal userState As Object)
            ' Lazy delegate for the base menu operation.
            If (Me.GetMenuOperationCompleted Is Nothing) Then
                ' Binds the GetMenu handler.
                Me.GetMenuOperationCompleted = AddressOf Me.OnGetMenuOperationCompleted
            End If
            ' Three values, the same order as the blocking GetMenu.
            Me.InvokeAsync("GetMenu", New Object() {szToken, sLocation, bWebOrderItemsOnly}, Me.GetMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMenuCompleted on completion.
        ''' </summary>
        Private Sub OnGetMenuOperationCompleted(ByVal arg As Object)
            ' No subscribers means the reply is dropped.
            If (Not (Me.GetMenuCompletedEvent) Is Nothing) Then
                ' Narrows the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the result for handlers.
                RaiseEvent GetMenuCompleted(Me, New GetMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/KeepAlive", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer) As Boolean
            ' Unlike the other calls here, this sends a company code, location and terminal number
            ' instead of a token, so it can be called without a token.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo})
            ' Converting to Boolean with CType would turn a Nothing element into False, so a
            ' missing value reads the same as a negative reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer)
            ' Forwards with Nothing as userState; repeated keep-alives can overlap without any way
            ' of being told apart.
            Me.KeepAliveAsync(sCompanyCode, sLocation, iTerminalNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' Lazy setup for the keep-alive callback.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                ' Binds the keep-alive handler.
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Same three values as the blocking KeepAlive.
            Me.InvokeAsync("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises KeepAliveCompleted when the probe finishes.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' With no subscriber a failed probe goes unnoticed.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                ' Casts the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error tells a failed probe from a False reply, since both reach handlers through
                ' the event args.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetGiftCardDetails", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGiftCardDetails(ByVal szToken As String, ByVal szCardNo As String) As cGetGiftCardDetailsResult
            ' szCardNo is sent as a string, so leading zeros or letters in the card number are
            ' kept as typed.
            Dim results() As Object = Me.Invoke("GetGiftCardDetails", New Object() {szToken, szCardNo})
            ' Returns the gift-card result built from the reply.
            Return CType(results(0),cGetGiftCardDetailsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGiftCardDetailsAsync(ByVal szToken As String, ByVal szCardNo As String)
            ' Forwards with Nothing as userState.
            Me.GetGiftCardDetailsAsync(szToken, szCardNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGiftCardDetailsAsync(ByVal szToken As String, ByVal szCardNo As String, ByVal userState As Object)
            ' Lazy delegate for the gift-card lookup.
            If (Me.GetGiftCardDetailsOperationCompleted Is Nothing) Then
                ' Binds the gift-card handler.
                Me.GetGiftCardDetailsOperationCompleted = AddressOf Me.OnGetGiftCardDetailsOperationCompleted
            End If
            ' Token then card number, as in the blocking call.
            Me.InvokeAsync("GetGiftCardDetails", New Object() {szToken, szCardNo}, Me.GetGiftCardDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetGiftCardDetailsCompleted on completion.
        ''' </summary>
        Private Sub OnGetGiftCardDetailsOperationCompleted(ByVal arg As Object)
            ' Returns early without subscribers.
            If (Not (Me.GetGiftCardDetailsCompletedEvent) Is Nothing) Then
                ' Narrows the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the result for handlers.
                RaiseEvent GetGiftCardDetailsCompleted(Me, New GetGiftCardDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ibs-systems.co.uk/WebOrdersAPI/GetCompanyAccountDetails", RequestNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://ibs-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyAccountDetails(ByVal szToken As String, ByVal szAccountID As String) As cGetCompanyAccountDetailsResult
            ' szAccountID is sent as a string, so an empty or Nothing value reaches the server as
            ' is.
            Dim results() As Object = Me.Invoke("GetCompanyAccountDetails", New Object() {szToken, szAccountID})
            ' Returns the company account result.
            Return CType(results(0),cGetCompanyAccountDetailsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCompanyAccountDetailsAsync(ByVal szToken As String, ByVal szAccountID As String)
            ' Forwards with Nothing as userState.
            Me.GetCompanyAccountDetailsAsync(szToken, szAccountID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCompanyAccountDetailsAsync(ByVal szToken As String, ByVal szAccountID As String, ByVal userState As Object)
            ' Lazy delegate setup for the company account lookup, following the same pattern as
            ' the other operations.
            If (Me.GetCompanyAccountDetailsOperationCompleted Is Nothing) Then
                ' Binds OnGetCompanyAccountDetailsOperationCompleted as this operation's
                ' completion callback.
                Me.GetCompanyAccountDetailsOperationCompleted = AddressOf Me.OnGetCompanyAccountDetailsOperationCompleted
            End If
            ' The two values keep the order of the blocking GetCompanyAccountDetails, so both
            ' paths send the same request body.
            Me.InvokeAsync("GetCompanyAccountDetails", New Object() {szToken, szAccountID}, Me.GetCompanyAccountDetailsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
