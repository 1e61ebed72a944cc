' Exposes the operations of one remote SOAP service as .NET methods on a proxy that gets its
' transport, serialization and async machinery from SoapHttpClientProtocol. Each operation follows
' one pattern: a blocking function packs its arguments into an object array in declared order,
' calls Invoke with its own name and casts the first result element. Next to it, a short Async
' overload forwards a Nothing user state to a longer one, which stores a completion delegate on
' the instance the first time and then calls InvokeAsync with the same name and array. When the
' call finishes, the framework calls the private On...Completed handler through that delegate, and
' the handler wraps the outcome in an event-args object for that operation and raises the matching
' Completed event. The delegate fields and events belong to the instance and are shared by every
' async call of one operation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal with the Wrapped style means the request body is one element named
        ''' after the operation in the given namespace, with one child per parameter in declared
        ''' order. The child names come from the parameter names, so renaming szKey, szCardNo or
        ''' dCashVal changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/TopUpCashByCard", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TopUpCashByCard(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashVal As Double) As cRedeemStruct
            ' Invoke finds the method of this class whose name it is given and reads that method's
            ' attribute and parameter list. The string must therefore stay equal to this method's
            ' name, and the array must match its three parameters in count, order and type. Invoke
            ' blocks until the reply arrives and throws on a SOAP fault or a transport error.
            Dim results() As Object = Me.Invoke("TopUpCashByCard", New Object() {szKey, szCardNo, dCashVal})
            ' For a function, the reply yields a one-element array whose element 0 is the
            ' deserialized return value. The cast only types that reference, and the value can be
            ' Nothing when the reply carries no return element.
            Return CType(results(0),cRedeemStruct)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so the completed event of a call started here cannot
        ''' be told apart by state from other outstanding calls.
        ''' </summary>
        Public Overloads Sub TopUpCashByCardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashVal As Double)
            Me.TopUpCashByCardAsync(szKey, szCardNo, dCashVal, Nothing)
        End Sub
        
        Public Overloads Sub TopUpCashByCardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashVal As Double, ByVal userState As Object)
            ' The completion delegate is built on the first async call and kept on the instance,
            ' so later calls reuse the same delegate instead of creating a new one each time.
            If (Me.TopUpCashByCardOperationCompleted Is Nothing) Then
                Me.TopUpCashByCardOperationCompleted = AddressOf Me.OnTopUpCashByCardOperationCompleted
            End If
            ' InvokeAsync returns at once and uses the SOAP metadata of TopUpCashByCard by name,
            ' so both paths send the same message. userState comes back in the completed event
            ' args and is the value CancelAsync takes to abort this call.
            Me.InvokeAsync("TopUpCashByCard", New Object() {szKey, szCardNo, dCashVal}, Me.TopUpCashByCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnTopUpCashByCardOperationCompleted(ByVal arg As Object)
            ' TopUpCashByCardCompletedEvent is the hidden field Visual Basic creates behind the
            ' TopUpCashByCardCompleted event. Testing it skips building event args when nobody has
            ' subscribed, since RaiseEvent alone would do nothing in that case.
            If (Not (Me.TopUpCashByCardCompletedEvent) Is Nothing) Then
                ' The framework passes the callback an InvokeCompletedEventArgs whose Results
                ' array has the same shape as the synchronous result. Error is set when the call
                ' failed, and Cancelled is set when it was aborted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised through the synchronization context captured when
                ' InvokeAsync was called, so a handler for a call started from a UI thread runs
                ' back on that thread.
                RaiseEvent TopUpCashByCardCompleted(Me, New TopUpCashByCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding as the cash top-up, but the amount travels as a 32-bit Integer, so
        ''' only whole values can be sent, unlike the Double used for cash.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/TopUpPointsByCard", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TopUpPointsByCard(ByVal szKey As String, ByVal szCardNo As String, ByVal iPointsToAdd As Integer) As cRedeemStruct
            ' The argument order matches the declaration: szKey, szCardNo, then iPointsToAdd.
            ' Invoke serializes each entry against the parameter at the same position.
            Dim results() As Object = Me.Invoke("TopUpPointsByCard", New Object() {szKey, szCardNo, iPointsToAdd})
            ' Returns the same cRedeemStruct type as the cash top-up, so one code path can handle
            ' replies from both calls.
            Return CType(results(0),cRedeemStruct)
        End Function
        
        ''' <summary>
        ''' All logic sits in the longer overload; this one only spares callers from passing a state
        ''' object.
        ''' </summary>
        Public Overloads Sub TopUpPointsByCardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal iPointsToAdd As Integer)
            Me.TopUpPointsByCardAsync(szKey, szCardNo, iPointsToAdd, Nothing)
        End Sub
        
        Public Overloads Sub TopUpPointsByCardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal iPointsToAdd As Integer, ByVal userState As Object)
            ' The stored delegate targets OnTopUpPointsByCardOperationCompleted on this instance,
            ' so completions of this operation reach only this proxy's handler.
            If (Me.TopUpPointsByCardOperationCompleted Is Nothing) Then
                Me.TopUpPointsByCardOperationCompleted = AddressOf Me.OnTopUpPointsByCardOperationCompleted
            End If
            ' The array is built in the same order as in TopUpPointsByCard, because InvokeAsync
            ' serializes it against that method's parameter list.
            Me.InvokeAsync("TopUpPointsByCard", New Object() {szKey, szCardNo, iPointsToAdd}, Me.TopUpPointsByCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnTopUpPointsByCardOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion is dropped here, including any Error. Callers
            ' that need to see failures must attach a TopUpPointsByCardCompleted handler before
            ' starting the call.
            If (Not (Me.TopUpPointsByCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, and the
                ' event-args class decides how its result is exposed.
                RaiseEvent TopUpPointsByCardCompleted(Me, New TopUpPointsByCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the key plus one string that selects a code group and returns a cGetCodesResult.
        ''' The Wrapped literal binding makes szCodeGroup the second child element of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/GetCodes", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCodes(ByVal szKey As String, ByVal szCodeGroup As String) As cGetCodesResult
            ' The proxy performs no checks on szCodeGroup before sending it.
            Dim results() As Object = Me.Invoke("GetCodes", New Object() {szKey, szCodeGroup})
            Return CType(results(0),cGetCodesResult)
        End Function
        
        Public Overloads Sub GetCodesAsync(ByVal szKey As String, ByVal szCodeGroup As String)
            Me.GetCodesAsync(szKey, szCodeGroup, Nothing)
        End Sub
        
        Public Overloads Sub GetCodesAsync(ByVal szKey As String, ByVal szCodeGroup As String, ByVal userState As Object)
            If (Me.GetCodesOperationCompleted Is Nothing) Then
                Me.GetCodesOperationCompleted = AddressOf Me.OnGetCodesOperationCompleted
            End If
            ' The outcome of this call is reported through GetCodesCompleted, because InvokeAsync
            ' itself returns nothing.
            Me.InvokeAsync("GetCodes", New Object() {szKey, szCodeGroup}, Me.GetCodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCodesCompletedEventArgs receives the raw Results array, whose element 0 holds
                ' the cGetCodesResult just as the synchronous GetCodes returns it.
                RaiseEvent GetCodesCompleted(Me, New GetCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the key and returns a cServiceCallResult, so the key can be tested on its own
        ''' without any other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/CheckCompanyCode", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCompanyCode(ByVal szKey As String) As cServiceCallResult
            ' Even a single parameter must be wrapped in an array, because Invoke takes parameters
            ' only as an object array.
            Dim results() As Object = Me.Invoke("CheckCompanyCode", New Object() {szKey})
            Return CType(results(0),cServiceCallResult)
        End Function
        
        Public Overloads Sub CheckCompanyCodeAsync(ByVal szKey As String)
            Me.CheckCompanyCodeAsync(szKey, Nothing)
        End Sub
        
        Public Overloads Sub CheckCompanyCodeAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.CheckCompanyCodeOperationCompleted Is Nothing) Then
                Me.CheckCompanyCodeOperationCompleted = AddressOf Me.OnCheckCompanyCodeOperationCompleted
            End If
            ' Uses the same one-element array as the synchronous path, so both send a request
            ' whose only child is szKey.
            Me.InvokeAsync("CheckCompanyCode", New Object() {szKey}, Me.CheckCompanyCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCompanyCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckCompanyCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCompanyCodeCompleted(Me, New CheckCompanyCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the widest search signature: a criteria array, a search-type enum, a starting
        ''' customer number, a record cap and two flags. By default the XmlSerializer writes the
        ''' enum as its member name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/CustomerSearch", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearch(ByVal szKey As String, ByVal arrSearchCriteria() As cSearchOptions, ByVal eSearchType As eCustomerSearchType, ByVal lFromCustomerNo As Long, ByVal iMaxRecs As Integer, ByVal bFilterByLocation As Boolean, ByVal bExactMatch As Boolean) As cCustomerSearchResult
            ' Seven arguments in declared order; lFromCustomerNo is a 64-bit Long and iMaxRecs a
            ' 32-bit Integer, matching the parameter types Invoke reads from this method.
            Dim results() As Object = Me.Invoke("CustomerSearch", New Object() {szKey, arrSearchCriteria, eSearchType, lFromCustomerNo, iMaxRecs, bFilterByLocation, bExactMatch})
            Return CType(results(0),cCustomerSearchResult)
        End Function
        
        Public Overloads Sub CustomerSearchAsync(ByVal szKey As String, ByVal arrSearchCriteria() As cSearchOptions, ByVal eSearchType As eCustomerSearchType, ByVal lFromCustomerNo As Long, ByVal iMaxRecs As Integer, ByVal bFilterByLocation As Boolean, ByVal bExactMatch As Boolean)
            Me.CustomerSearchAsync(szKey, arrSearchCriteria, eSearchType, lFromCustomerNo, iMaxRecs, bFilterByLocation, bExactMatch, Nothing)
        End Sub
        
        Public Overloads Sub CustomerSearchAsync(ByVal szKey As String, ByVal arrSearchCriteria() As cSearchOptions, ByVal eSearchType As eCustomerSearchType, ByVal lFromCustomerNo As Long, ByVal iMaxRecs As Integer, ByVal bFilterByLocation As Boolean, ByVal bExactMatch As Boolean, ByVal userState As Object)
            If (Me.CustomerSearchOperationCompleted Is Nothing) Then
                Me.CustomerSearchOperationCompleted = AddressOf Me.OnCustomerSearchOperationCompleted
            End If
            ' The eight overload parameters map to seven request parameters; userState stays on
            ' the client and is never serialized.
            Me.InvokeAsync("CustomerSearch", New Object() {szKey, arrSearchCriteria, eSearchType, lFromCustomerNo, iMaxRecs, bFilterByLocation, bExactMatch}, Me.CustomerSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back in CustomerSearchCompletedEventArgs, so a caller running
                ' several searches at once can match each reply to its request by the state it
                ' passed.
                RaiseEvent CustomerSearchCompleted(Me, New CustomerSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Apart from the key, nothing else is sent; the whole scheme list comes back in one
        ''' cGetAllSchemeRecordsResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/GetAllSchemeRecords", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSchemeRecords(ByVal szKey As String) As cGetAllSchemeRecordsResult
            Dim results() As Object = Me.Invoke("GetAllSchemeRecords", New Object() {szKey})
            Return CType(results(0),cGetAllSchemeRecordsResult)
        End Function
        
        Public Overloads Sub GetAllSchemeRecordsAsync(ByVal szKey As String)
            Me.GetAllSchemeRecordsAsync(szKey, Nothing)
        End Sub
        
        Public Overloads Sub GetAllSchemeRecordsAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.GetAllSchemeRecordsOperationCompleted Is Nothing) Then
                Me.GetAllSchemeRecordsOperationCompleted = AddressOf Me.OnGetAllSchemeRecordsOperationCompleted
            End If
            Me.InvokeAsync("GetAllSchemeRecords", New Object() {szKey}, Me.GetAllSchemeRecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSchemeRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllSchemeRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSchemeRecordsCompleted(Me, New GetAllSchemeRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a bare array of cSearchOptions, the same element type CustomerSearch takes for
        ''' arrSearchCriteria, so an array fetched here already has the type that parameter expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/GetSearchFields", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSearchFields(ByVal szKey As String, ByVal eSearchType As eCustomerSearchType) As cSearchOptions()
            Dim results() As Object = Me.Invoke("GetSearchFields", New Object() {szKey, eSearchType})
            ' The cast needs the array type itself, because element 0 is the entire deserialized
            ' array, not its first option.
            Return CType(results(0),cSearchOptions())
        End Function
        
        Public Overloads Sub GetSearchFieldsAsync(ByVal szKey As String, ByVal eSearchType As eCustomerSearchType)
            Me.GetSearchFieldsAsync(szKey, eSearchType, Nothing)
        End Sub
        
        Public Overloads Sub GetSearchFieldsAsync(ByVal szKey As String, ByVal eSearchType As eCustomerSearchType, ByVal userState As Object)
            If (Me.GetSearchFieldsOperationCompleted Is Nothing) Then
                Me.GetSearchFieldsOperationCompleted = AddressOf Me.OnGetSearchFieldsOperationCompleted
            End If
            Me.InvokeAsync("GetSearchFields", New Object() {szKey, eSearchType}, Me.GetSearchFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSearchFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSearchFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array reply travels in Results exactly as on the synchronous path.
                RaiseEvent GetSearchFieldsCompleted(Me, New GetSearchFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the key and returns one cGetAllSchemeCardRangesResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/GetAllSchemeCardRanges", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllSchemeCardRanges(ByVal szKey As String) As cGetAllSchemeCardRangesResult
            Dim results() As Object = Me.Invoke("GetAllSchemeCardRanges", New Object() {szKey})
            Return CType(results(0),cGetAllSchemeCardRangesResult)
        End Function
        
        Public Overloads Sub GetAllSchemeCardRangesAsync(ByVal szKey As String)
            Me.GetAllSchemeCardRangesAsync(szKey, Nothing)
        End Sub
        
        Public Overloads Sub GetAllSchemeCardRangesAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.GetAllSchemeCardRangesOperationCompleted Is Nothing) Then
                Me.GetAllSchemeCardRangesOperationCompleted = AddressOf Me.OnGetAllSchemeCardRangesOperationCompleted
            End If
            Me.InvokeAsync("GetAllSchemeCardRanges", New Object() {szKey}, Me.GetAllSchemeCardRangesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllSchemeCardRangesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllSchemeCardRangesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllSchemeCardRangesCompleted(Me, New GetAllSchemeCardRangesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with no SOAP parameters at all, not even the key, so the request body is an empty
        ''' wrapper element and the reply carries no return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ClearCache", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ClearCache()
            ' New Object(-1) {} is a zero-length array, since -1 is its upper bound. Invoke still
            ' needs an array, and its result is discarded because the operation returns nothing.
            Me.Invoke("ClearCache", New Object(-1) {})
        End Sub
        
        Public Overloads Sub ClearCacheAsync()
            Me.ClearCacheAsync(Nothing)
        End Sub
        
        Public Overloads Sub ClearCacheAsync(ByVal userState As Object)
            If (Me.ClearCacheOperationCompleted Is Nothing) Then
                Me.ClearCacheOperationCompleted = AddressOf Me.OnClearCacheOperationCompleted
            End If
            ' Uses the same empty array as the synchronous call; only the completion delegate and
            ' userState set the async path apart.
            Me.InvokeAsync("ClearCache", New Object(-1) {}, Me.ClearCacheOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearCacheOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearCacheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to carry, so plain AsyncCompletedEventArgs is raised with
                ' only Error, Cancelled and UserState, and invokeArgs.Results is ignored.
                RaiseEvent ClearCacheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the simplest card lookup: key and card number only, returning a cCardRec. The
        ''' parameter is named sCardNo here, so its request element name differs from the szCardNo
        ''' used by the top-up calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/PosLinkGetCardDetailsSimple", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGetCardDetailsSimple(ByVal szKey As String, ByVal sCardNo As String) As cCardRec
            Dim results() As Object = Me.Invoke("PosLinkGetCardDetailsSimple", New Object() {szKey, sCardNo})
            ' Returns the same cCardRec type as the e-mail and detailed lookups below, so their
            ' replies can be handled alike.
            Return CType(results(0),cCardRec)
        End Function
        
        Public Overloads Sub PosLinkGetCardDetailsSimpleAsync(ByVal szKey As String, ByVal sCardNo As String)
            Me.PosLinkGetCardDetailsSimpleAsync(szKey, sCardNo, Nothing)
        End Sub
        
        Public Overloads Sub PosLinkGetCardDetailsSimpleAsync(ByVal szKey As String, ByVal sCardNo As String, ByVal userState As Object)
            If (Me.PosLinkGetCardDetailsSimpleOperationCompleted Is Nothing) Then
                Me.PosLinkGetCardDetailsSimpleOperationCompleted = AddressOf Me.OnPosLinkGetCardDetailsSimpleOperationCompleted
            End If
            Me.InvokeAsync("PosLinkGetCardDetailsSimple", New Object() {szKey, sCardNo}, Me.PosLinkGetCardDetailsSimpleOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkGetCardDetailsSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkGetCardDetailsSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkGetCardDetailsSimpleCompleted(Me, New PosLinkGetCardDetailsSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes thirteen parameters. Dates travel as separate day, month and year Integers rather
        ''' than a Date, so no date checking happens in the proxy, and the clerk id is a 64-bit
        ''' Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/PosLinkGetCardDetailsByEmail", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGetCardDetailsByEmail(ByVal szKey As String, ByVal sEmailAddress As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szPhone As String, ByVal iDOBDay As Integer, ByVal iDOBMonth As Integer, ByVal iDOBYear As Integer, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long) As cCardRec
            ' The array order must follow the declaration exactly, for example iDOBDay, iDOBMonth
            ' and iDOBYear at zero-based positions 5 to 7 and iBusDay, iBusMonth and iBusYear at 8
            ' to 10. Values of equal type would be swapped silently rather than rejected.
            Dim results() As Object = Me.Invoke("PosLinkGetCardDetailsByEmail", New Object() {szKey, sEmailAddress, szFirstName, szLastName, szPhone, iDOBDay, iDOBMonth, iDOBYear, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID})
            Return CType(results(0),cCardRec)
        End Function
        
        Public Overloads Sub PosLinkGetCardDetailsByEmailAsync(ByVal szKey As String, ByVal sEmailAddress As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szPhone As String, ByVal iDOBDay As Integer, ByVal iDOBMonth As Integer, ByVal iDOBYear As Integer, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long)
            ' Forwards all thirteen values, and a fourteenth argument, Nothing, fills userState.
            Me.PosLinkGetCardDetailsByEmailAsync(szKey, sEmailAddress, szFirstName, szLastName, szPhone, iDOBDay, iDOBMonth, iDOBYear, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID, Nothing)
        End Sub
        
        Public Overloads Sub PosLinkGetCardDetailsByEmailAsync(ByVal szKey As String, ByVal sEmailAddress As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szPhone As String, ByVal iDOBDay As Integer, ByVal iDOBMonth As Integer, ByVal iDOBYear As Integer, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long, ByVal userState As Object)
            If (Me.PosLinkGetCardDetailsByEmailOperationCompleted Is Nothing) Then
                Me.PosLinkGetCardDetailsByEmailOperationCompleted = AddressOf Me.OnPosLinkGetCardDetailsByEmailOperationCompleted
            End If
            ' Uses the same thirteen-element array as the synchronous call, so any change to its
            ' order must be made in both places.
            Me.InvokeAsync("PosLinkGetCardDetailsByEmail", New Object() {szKey, sEmailAddress, szFirstName, szLastName, szPhone, iDOBDay, iDOBMonth, iDOBYear, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID}, Me.PosLinkGetCardDetailsByEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkGetCardDetailsByEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkGetCardDetailsByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkGetCardDetailsByEmailCompleted(Me, New PosLinkGetCardDetailsByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by card number with the business date split into three Integers, then the
        ''' add-if-not-found flag and the clerk id, in the same relative order as in the e-mail
        ''' lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/PosLinkGetCardDetails", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGetCardDetails(ByVal szKey As String, ByVal sCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long) As cCardRec
            ' Seven elements: szKey, sCardNo, the three business-date parts, the Boolean and the
            ' Long, matching the declaration position by position.
            Dim results() As Object = Me.Invoke("PosLinkGetCardDetails", New Object() {szKey, sCardNo, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID})
            Return CType(results(0),cCardRec)
        End Function
        
        Public Overloads Sub PosLinkGetCardDetailsAsync(ByVal szKey As String, ByVal sCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long)
            Me.PosLinkGetCardDetailsAsync(szKey, sCardNo, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID, Nothing)
        End Sub
        
        Public Overloads Sub PosLinkGetCardDetailsAsync(ByVal szKey As String, ByVal sCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long, ByVal userState As Object)
            If (Me.PosLinkGetCardDetailsOperationCompleted Is Nothing) Then
                Me.PosLinkGetCardDetailsOperationCompleted = AddressOf Me.OnPosLinkGetCardDetailsOperationCompleted
            End If
            ' Keep this in step with the synchronous array above, because both are serialized
            ' against the parameter list of PosLinkGetCardDetails.
            Me.InvokeAsync("PosLinkGetCardDetails", New Object() {szKey, sCardNo, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID}, Me.PosLinkGetCardDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkGetCardDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkGetCardDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkGetCardDetailsCompleted(Me, New PosLinkGetCardDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eleven parameters. Points, reward number, customer number and lReverseID are all
        ''' sent as 64-bit Longs, the business date as three Integers, and two Boolean flags come
        ''' just before lReverseID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/PosLinkUsePointsReward", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkUsePointsReward(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lPointsUse As Long, ByVal lRewardNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lReverseID As Long) As cRedeemStruct
            ' In the array, lCustomerNo sits at index 2, lPointsUse at 3 and lRewardNo at 4. All
            ' three are Long, so a swap among them would serialize without error and reach the
            ' service as a different request.
            Dim results() As Object = Me.Invoke("PosLinkUsePointsReward", New Object() {szKey, szCardNo, lCustomerNo, lPointsUse, lRewardNo, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lReverseID})
            Return CType(results(0),cRedeemStruct)
        End Function
        
        Public Overloads Sub PosLinkUsePointsRewardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lPointsUse As Long, ByVal lRewardNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lReverseID As Long)
            Me.PosLinkUsePointsRewardAsync(szKey, szCardNo, lCustomerNo, lPointsUse, lRewardNo, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lReverseID, Nothing)
        End Sub
        
        Public Overloads Sub PosLinkUsePointsRewardAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lPointsUse As Long, ByVal lRewardNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lReverseID As Long, ByVal userState As Object)
            If (Me.PosLinkUsePointsRewardOperationCompleted Is Nothing) Then
                Me.PosLinkUsePointsRewardOperationCompleted = AddressOf Me.OnPosLinkUsePointsRewardOperationCompleted
            End If
            ' The eleven-element array has the same order as in the synchronous call above.
            Me.InvokeAsync("PosLinkUsePointsReward", New Object() {szKey, szCardNo, lCustomerNo, lPointsUse, lRewardNo, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lReverseID}, Me.PosLinkUsePointsRewardOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkUsePointsRewardOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkUsePointsRewardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkUsePointsRewardCompleted(Me, New PosLinkUsePointsRewardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes fourteen parameters, the most of any call here. Besides card, customer, scheme and
        ''' business date, it sends the cash amount as a Double, the hour and minute as separate
        ''' Integers, lLineKey as a Long and three Boolean flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/PosLinkUsePoints", RequestNamespace:="http://service.example/", ResponseNamespace:="http://service.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkUsePoints(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lSchemeNo As Long, ByVal dCashTotalRedeemed As Double, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bIgnoreDailyCreditValue As Boolean) As cRedeemStruct
            ' Index check: dCashTotalRedeemed is element 4, the business date fills 5 to 7, the
            ' two flags take 8 and 9, lLineKey is 10, iHour 11, iMin 12 and
            ' bIgnoreDailyCreditValue 13, for fourteen elements.
            Dim results() As Object = Me.Invoke("PosLinkUsePoints", New Object() {szKey, szCardNo, lCustomerNo, lSchemeNo, dCashTotalRedeemed, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lLineKey, iHour, iMin, bIgnoreDailyCreditValue})
            ' Returns cRedeemStruct like the reward variant, so cash-based and reward-based
            ' redemption replies can be handled alike.
            Return CType(results(0),cRedeemStruct)
        End Function
        
        Public Overloads Sub PosLinkUsePointsAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lSchemeNo As Long, ByVal dCashTotalRedeemed As Double, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bIgnoreDailyCreditValue As Boolean)
            ' Forwards all fourteen values and adds Nothing as the fifteenth argument, which
            ' selects the overload that takes a user state.
            Me.PosLinkUsePointsAsync(szKey, szCardNo, lCustomerNo, lSchemeNo, dCashTotalRedeemed, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lLineKey, iHour, iMin, bIgnoreDailyCreditValue, Nothing)
        End Sub
        
    End Class
    
End Namespace
