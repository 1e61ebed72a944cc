' Sends named SOAP operations to a remote service and hands back their typed results, either by
' blocking or through events. Each remote operation gets four members: a blocking function that
' calls Invoke and casts element 0 of the reply, a short async overload that forwards with a
' Nothing userState, a full async overload that lazily caches a completion delegate and calls
' InvokeAsync, and a private callback. When an async request finishes, the library calls that
' private On...OperationCompleted callback, which repackages the InvokeCompletedEventArgs into an
' operation-specific event args object and raises the matching Completed event. The cached
' delegate fields and the attached event handlers are state shared by every call made on one proxy
' instance. Option Strict Off permits implicit narrowing and late-bound conversions throughout the
' file.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/RollBackMediaVoucher", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RollBackMediaVoucher(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal lID As Long) As cAddMediaVoucherResult
            ' Invoke finds the proxy method whose name matches the string and serializes the array
            ' entries by position against that method's parameters into a wrapped literal request
            ' body. It then blocks until the reply arrives, and a SOAP fault surfaces here as an
            ' exception. The array order must match the parameter list exactly: iTerminalNo and
            ' lID are both Long, so swapping them would silently send each value under the other's
            ' element.
            Dim results() As Object = Me.Invoke("RollBackMediaVoucher", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lID})
            ' Element 0 of the reply array holds the deserialized return value. This operation
            ' yields the same result type as AddMediaVoucher. CType lets Nothing through for a
            ' reference type, so a caller can receive Nothing without an exception.
            Return CType(results(0),cAddMediaVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RollBackMediaVoucherAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal lID As Long)
            ' Convenience form that passes Nothing as userState, so a completion handler cannot
            ' use the state to tell overlapping calls apart.
            Me.RollBackMediaVoucherAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RollBackMediaVoucherAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal lID As Long, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later async
            ' calls reuse the same SendOrPostCallback instead of allocating a new one.
            If (Me.RollBackMediaVoucherOperationCompleted Is Nothing) Then
                Me.RollBackMediaVoucherOperationCompleted = AddressOf Me.OnRollBackMediaVoucherOperationCompleted
            End If
            ' InvokeAsync returns at once, and the library later calls the cached callback with
            ' the results, any error, the cancellation flag and this userState. The array must
            ' mirror the one in the blocking call, because both are bound through the same
            ' operation name to the same parameter list.
            Me.InvokeAsync("RollBackMediaVoucher", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lID}, Me.RollBackMediaVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request ends, on the synchronization context the library
        ''' captured when the call started. This routes the outcome into the public event.
        ''' </summary>
        Private Sub OnRollBackMediaVoucherOperationCompleted(ByVal arg As Object)
            ' RollBackMediaVoucherCompletedEvent is the backing field Visual Basic generates for
            ' the RollBackMediaVoucherCompleted event. Testing it for Nothing skips building event
            ' args when no handler is attached.
            If (Not (Me.RollBackMediaVoucherCompletedEvent) Is Nothing) Then
                ' The library passes an InvokeCompletedEventArgs as the callback state, so this
                ' cast is expected to succeed; any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A handler
                ' should check Error and Cancelled before trusting the result, because a failed or
                ' cancelled request carries no valid return value.
                RaiseEvent RollBackMediaVoucherCompleted(Me, New RollBackMediaVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/AddMediaVoucher", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMediaVoucher(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lMediaNo As Long, ByVal szVocuherCode As String, ByVal dMediaVal As Double, ByVal bOnceOnly As Boolean) As cAddMediaVoucherResult
            ' Twelve values go out in declaration order, so dMediaVal sits at index 10 and
            ' bOnceOnly at index 11. The date is sent as three separate integers with no range
            ' check here, so a day of 31 with a month of 2 is transmitted exactly as given.
            Dim results() As Object = Me.Invoke("AddMediaVoucher", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, iDay, iMonth, iYear, lMediaNo, szVocuherCode, dMediaVal, bOnceOnly})
            ' Shares its result type with RollBackMediaVoucher, so one routine can examine the
            ' outcome of both operations.
            Return CType(results(0),cAddMediaVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddMediaVoucherAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lMediaNo As Long, ByVal szVocuherCode As String, ByVal dMediaVal As Double, ByVal bOnceOnly As Boolean)
            ' Forwards all twelve arguments unchanged and adds a Nothing userState as the
            ' thirteenth.
            Me.AddMediaVoucherAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, iDay, iMonth, iYear, lMediaNo, szVocuherCode, dMediaVal, bOnceOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddMediaVoucherAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lMediaNo As Long, ByVal szVocuherCode As String, ByVal dMediaVal As Double, ByVal bOnceOnly As Boolean, ByVal userState As Object)
            ' This field is assigned only the matching handler, so the Is Nothing test matters on
            ' the first async call and is a cheap no-op afterwards.
            If (Me.AddMediaVoucherOperationCompleted Is Nothing) Then
                Me.AddMediaVoucherOperationCompleted = AddressOf Me.OnAddMediaVoucherOperationCompleted
            End If
            ' dMediaVal is a Double and the proxy applies no rounding to it; szVocuherCode and
            ' bOnceOnly follow it in the same order as the blocking call.
            Me.InvokeAsync("AddMediaVoucher", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, iDay, iMonth, iYear, lMediaNo, szVocuherCode, dMediaVal, bOnceOnly}, Me.AddMediaVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library's completion notice into the AddMediaVoucherCompleted event, or
        ''' does nothing if no handler is attached.
        ''' </summary>
        Private Sub OnAddMediaVoucherOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that event args are built only when there is a
            ' listener.
            If (Not (Me.AddMediaVoucherCompletedEvent) Is Nothing) Then
                ' The cast relies on the library handing an InvokeCompletedEventArgs to the
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through so a handler can match this completion to the call
                ' that started it when a non-Nothing state was supplied.
                RaiseEvent AddMediaVoucherCompleted(Me, New AddMediaVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/GetNutritionForPLUS", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNutritionForPLUS(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szPLUS As String) As cGetNutritionForPLUSResult
            ' Here iTerminalNo is Integer, while the voucher operations declare it Long. The
            ' declared type decides the XML schema type the serializer emits (int rather than
            ' long), so parameter types have to stay as the service contract defines them. szPLUS
            ' is passed as a single string with no parsing or splitting in the proxy.
            Dim results() As Object = Me.Invoke("GetNutritionForPLUS", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szPLUS})
            ' The cast targets this operation's own result type, which differs from the one
            ' returned by GetNutrition.
            Return CType(results(0),cGetNutritionForPLUSResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNutritionForPLUSAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szPLUS As String)
            ' Supplies Nothing as userState and delegates to the full overload.
            Me.GetNutritionForPLUSAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szPLUS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNutritionForPLUSAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szPLUS As String, ByVal userState As Object)
            ' Caches the completion callback on first use so repeated lookups share one delegate.
            If (Me.GetNutritionForPLUSOperationCompleted Is Nothing) Then
                Me.GetNutritionForPLUSOperationCompleted = AddressOf Me.OnGetNutritionForPLUSOperationCompleted
            End If
            ' The six values must keep the blocking call's order, with szPLUS last at index 5.
            Me.InvokeAsync("GetNutritionForPLUS", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szPLUS}, Me.GetNutritionForPLUSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetNutritionForPLUSCompleted after the request ends, and only if a handler
        ''' exists.
        ''' </summary>
        Private Sub OnGetNutritionForPLUSOperationCompleted(ByVal arg As Object)
            ' GetNutritionForPLUSCompletedEvent is the generated backing field of the event, and
            ' Nothing means no subscribers.
            If (Not (Me.GetNutritionForPLUSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array; the typed result is read from it by
                ' the args class.
                RaiseEvent GetNutritionForPLUSCompleted(Me, New GetNutritionForPLUSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/GetNutrition", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNutrition(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal lPluNo As Long) As cGetNutritionResult
            ' Takes a numeric lPluNo (Long) where GetNutritionForPLUS takes a string. The two are
            ' separate remote operations with different result types, so neither can stand in for
            ' the other.
            Dim results() As Object = Me.Invoke("GetNutrition", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lPluNo})
            ' Element 0 is cast to this operation's own result type.
            Return CType(results(0),cGetNutritionResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNutritionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal lPluNo As Long)
            ' Short overload that passes a Nothing userState.
            Me.GetNutritionAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lPluNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNutritionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal lPluNo As Long, ByVal userState As Object)
            ' Creates the completion delegate only when the field is still Nothing.
            If (Me.GetNutritionOperationCompleted Is Nothing) Then
                Me.GetNutritionOperationCompleted = AddressOf Me.OnGetNutritionOperationCompleted
            End If
            ' lPluNo is the last of six values, matching the blocking call's layout.
            Me.InvokeAsync("GetNutrition", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, lPluNo}, Me.GetNutritionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion of the request to GetNutritionCompleted listeners.
        ''' </summary>
        Private Sub OnGetNutritionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNutritionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the results, so a handler sees failures here
                ' rather than as a thrown exception.
                RaiseEvent GetNutritionCompleted(Me, New GetNutritionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReprocessJournalTransactionToBillData", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReprocessJournalTransactionToBillData(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' The date range is two day/month/year triples, From then To, placed before the
            ' credentials at indexes 2 through 7. Keeping this order matters: moving iFromMonth
            ' ahead of iFromDay would send the month in the day slot, and both are Integer so
            ' nothing would complain. The proxy does not check that From precedes To.
            Dim results() As Object = Me.Invoke("ReprocessJournalTransactionToBillData", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' The same result type is returned by the validation, search, sales and reprocessing
            ' operations below, so shared handling code can cover all of them.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReprocessJournalTransactionToBillDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards the ten arguments and adds a Nothing userState.
            Me.ReprocessJournalTransactionToBillDataAsync(szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReprocessJournalTransactionToBillDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The delegate is cached per proxy instance, so every async reprocess call on it
            ' shares one callback.
            If (Me.ReprocessJournalTransactionToBillDataOperationCompleted Is Nothing) Then
                Me.ReprocessJournalTransactionToBillDataOperationCompleted = AddressOf Me.OnReprocessJournalTransactionToBillDataOperationCompleted
            End If
            ' The ten values must match the blocking call's order: company, location, From triple,
            ' To triple, user name, password.
            Me.InvokeAsync("ReprocessJournalTransactionToBillData", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ReprocessJournalTransactionToBillDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the library's completion to the ReprocessJournalTransactionToBillDataCompleted
        ''' event.
        ''' </summary>
        Private Sub OnReprocessJournalTransactionToBillDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReprocessJournalTransactionToBillDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the operation-specific args type differs from the other callbacks in this
                ' class; the four forwarded values are the same.
                RaiseEvent ReprocessJournalTransactionToBillDataCompleted(Me, New ReprocessJournalTransactionToBillDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ValidateTXNData", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateTXNData(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' Uses the same parameter list, order and result type as
            ' ReprocessJournalTransactionToBillData. Only the operation name in the string and the
            ' attribute differs, so a change to one signature does not carry over to the other.
            Dim results() As Object = Me.Invoke("ValidateTXNData", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' The cast shares its target type with the reprocess operations.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidateTXNDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Passes Nothing as userState.
            Me.ValidateTXNDataAsync(szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidateTXNDataAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Lazily assigns the completion handler, which then stays in place for later calls.
            If (Me.ValidateTXNDataOperationCompleted Is Nothing) Then
                Me.ValidateTXNDataOperationCompleted = AddressOf Me.OnValidateTXNDataOperationCompleted
            End If
            ' The date triples sit at indexes 2 to 7, as in the blocking call.
            Me.InvokeAsync("ValidateTXNData", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.ValidateTXNDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ValidateTXNDataCompleted once the request ends, if anything is listening.
        ''' </summary>
        Private Sub OnValidateTXNDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateTXNDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results and Error come straight from the library's completion args.
                RaiseEvent ValidateTXNDataCompleted(Me, New ValidateTXNDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/FindTransactionGUID", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindTransactionGUID(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szGUID As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' szGUID is a plain string placed at index 2, ahead of the date range, and the proxy
            ' does not check its format. This shifts every date value one place to the right
            ' compared with ReprocessJournalTransactionToBillData: iFromDay is at index 3 and
            ' iToYear at index 8.
            Dim results() As Object = Me.Invoke("FindTransactionGUID", New Object() {szCompanyCode, szLocation, szGUID, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword})
            ' Returns the same result type as the other journal and transaction operations.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGUIDAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szGUID As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards eleven arguments plus a Nothing userState.
            Me.FindTransactionGUIDAsync(szCompanyCode, szLocation, szGUID, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindTransactionGUIDAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szGUID As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Creates the completion delegate once per proxy instance.
            If (Me.FindTransactionGUIDOperationCompleted Is Nothing) Then
                Me.FindTransactionGUIDOperationCompleted = AddressOf Me.OnFindTransactionGUIDOperationCompleted
            End If
            ' The eleven values repeat the blocking call's order, with szGUID third.
            Me.InvokeAsync("FindTransactionGUID", New Object() {szCompanyCode, szLocation, szGUID, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szUserName, szPassword}, Me.FindTransactionGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into the FindTransactionGUIDCompleted event.
        ''' </summary>
        Private Sub OnFindTransactionGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindTransactionGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed search still raises the event, with Cancelled or Error
                ' set.
                RaiseEvent FindTransactionGUIDCompleted(Me, New FindTransactionGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/AddSalesFromTXNDatabase", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSalesFromTXNDatabase(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' Takes one day rather than a range, plus iTerminal, for eight values in total; the
            ' credentials come last at indexes 6 and 7.
            Dim results() As Object = Me.Invoke("AddSalesFromTXNDatabase", New Object() {szCompanyCode, szLocation, iTerminal, iDay, iMonth, iYear, szUserName, szPassword})
            ' Element 0 is cast to the shared journal result type.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddSalesFromTXNDatabaseAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Adds Nothing as userState to the eight forwarded values.
            Me.AddSalesFromTXNDatabaseAsync(szCompanyCode, szLocation, iTerminal, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddSalesFromTXNDatabaseAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The cached delegate avoids rebuilding the callback for each call.
            If (Me.AddSalesFromTXNDatabaseOperationCompleted Is Nothing) Then
                Me.AddSalesFromTXNDatabaseOperationCompleted = AddressOf Me.OnAddSalesFromTXNDatabaseOperationCompleted
            End If
            ' The order is company, location, terminal, day, month, year, user name, password.
            Me.InvokeAsync("AddSalesFromTXNDatabase", New Object() {szCompanyCode, szLocation, iTerminal, iDay, iMonth, iYear, szUserName, szPassword}, Me.AddSalesFromTXNDatabaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to AddSalesFromTXNDatabaseCompleted handlers when any are attached.
        ''' </summary>
        Private Sub OnAddSalesFromTXNDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddSalesFromTXNDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific event args carry the untouched Results array.
                RaiseEvent AddSalesFromTXNDatabaseCompleted(Me, New AddSalesFromTXNDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReprocessMISFiles", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReprocessMISFiles(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szMISFilesCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' szMISFilesCompanyCode is a second company code sent at index 8, after the date range
            ' and before the credentials, and kept separate from szCompanyCode at index 0. Both
            ' are strings, so swapping them would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("ReprocessMISFiles", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szMISFilesCompanyCode, szUserName, szPassword})
            ' Shares the journal result type with the other reprocessing operations.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReprocessMISFilesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szMISFilesCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards eleven arguments with a Nothing userState.
            Me.ReprocessMISFilesAsync(szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szMISFilesCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReprocessMISFilesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal szMISFilesCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The first async call installs the handler, and later calls reuse it.
            If (Me.ReprocessMISFilesOperationCompleted Is Nothing) Then
                Me.ReprocessMISFilesOperationCompleted = AddressOf Me.OnReprocessMISFilesOperationCompleted
            End If
            ' Eleven values in the same order as the blocking call, with szMISFilesCompanyCode at
            ' index 8.
            Me.InvokeAsync("ReprocessMISFiles", New Object() {szCompanyCode, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, szMISFilesCompanyCode, szUserName, szPassword}, Me.ReprocessMISFilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReprocessMISFilesCompleted after the request finishes, if subscribed.
        ''' </summary>
        Private Sub OnReprocessMISFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReprocessMISFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState given to InvokeAsync comes back here in UserState.
                RaiseEvent ReprocessMISFilesCompleted(Me, New ReprocessMISFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReprocessFailedJournalFile", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReprocessFailedJournalFile(ByVal szCompanyCode As String, ByVal szFileName As String, ByVal szUserName As String, ByVal szPassword As String) As cPopulateJournalTransactionTableResult
            ' The shortest credentialed request: company code, file name and the two credentials,
            ' four values in all, with no location or dates.
            Dim results() As Object = Me.Invoke("ReprocessFailedJournalFile", New Object() {szCompanyCode, szFileName, szUserName, szPassword})
            ' Returns the same journal result type as the date-range operations.
            Return CType(results(0),cPopulateJournalTransactionTableResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReprocessFailedJournalFileAsync(ByVal szCompanyCode As String, ByVal szFileName As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Passes a Nothing userState to the full overload.
            Me.ReprocessFailedJournalFileAsync(szCompanyCode, szFileName, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReprocessFailedJournalFileAsync(ByVal szCompanyCode As String, ByVal szFileName As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Sets the completion callback the first time an async call is made.
            If (Me.ReprocessFailedJournalFileOperationCompleted Is Nothing) Then
                Me.ReprocessFailedJournalFileOperationCompleted = AddressOf Me.OnReprocessFailedJournalFileOperationCompleted
            End If
            ' The file name travels as a plain string at index 1, unchanged by the proxy.
            Me.InvokeAsync("ReprocessFailedJournalFile", New Object() {szCompanyCode, szFileName, szUserName, szPassword}, Me.ReprocessFailedJournalFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes completion to ReprocessFailedJournalFileCompleted listeners.
        ''' </summary>
        Private Sub OnReprocessFailedJournalFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReprocessFailedJournalFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any fault raised while the request ran.
                RaiseEvent ReprocessFailedJournalFileCompleted(Me, New ReprocessFailedJournalFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/KeepAlive", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer) As Boolean
            ' Sends only company code, location and terminal, with no user name or password. In
            ' wrapped literal style the parameter names become the XML element names, so these
            ' s-prefixed names are what the service receives, and renaming any parameter would
            ' change the request on the wire.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo})
            ' CType of Nothing to Boolean yields False in Visual Basic, so this conversion does
            ' not throw even if element 0 is empty.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer)
            ' Supplies Nothing as userState for the ping.
            Me.KeepAliveAsync(sCompanyCode, sLocation, iTerminalNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' Caches the completion delegate; periodic pings then allocate no new callback.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Three values, in the same order as the blocking call.
            Me.InvokeAsync("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises KeepAliveCompleted after each ping completes, if a handler exists.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should read Error before the Boolean result, because a failed ping has
                ' no valid result.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/GetReceipt", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReceipt(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String) As cGetReceiptResult
            ' lTransID (Long) sits at index 3, between the terminal number and the credentials,
            ' with iTerminalNo declared Integer here.
            Dim results() As Object = Me.Invoke("GetReceipt", New Object() {szCompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword})
            ' Element 0 is cast to the receipt result type.
            Return CType(results(0),cGetReceiptResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetReceiptAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards the six arguments plus a Nothing userState.
            Me.GetReceiptAsync(szCompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReceiptAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTransID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Installs the completion handler on first use only.
            If (Me.GetReceiptOperationCompleted Is Nothing) Then
                Me.GetReceiptOperationCompleted = AddressOf Me.OnGetReceiptOperationCompleted
            End If
            ' The six values keep the blocking call's order, with lTransID at index 3.
            Me.InvokeAsync("GetReceipt", New Object() {szCompanyCode, szLocation, iTerminalNo, lTransID, szUserName, szPassword}, Me.GetReceiptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library's completion notice into the GetReceiptCompleted event.
        ''' </summary>
        Private Sub OnGetReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event args wrap results, error, cancellation flag and user state exactly
                ' as received.
                RaiseEvent GetReceiptCompleted(Me, New GetReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
