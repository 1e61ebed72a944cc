' Exposes a group of remote SOAP operations as methods on the client proxy: availability and rate
' searches, company account lookup, ledger and room free postings, document details, checkout,
' period closing, movement lookup, and guest profile events and attributes. Each operation has
' three parts: a blocking function that calls Invoke and unpacks the returned object array, a pair
' of Async overloads that start InvokeAsync, and a private callback that turns the completion into
' a typed Completed event. Every call passes a session identifier as its first argument. ByRef
' results come back directly only from the blocking form; the async form delivers them inside the
' event arguments' Results array. The async path relies on per-operation delegate fields that are
' created on first use, and on event backing fields that are checked before an event is raised.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute binds the function to a SOAP action header and a request and response
        ''' namespace. Literal use with Wrapped parameters means the arguments are serialized as
        ''' child elements of one element named after the operation, so they must stay in the order
        ''' of the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsavl_AvailAndRateV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsavl_AvailAndRateV2(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByRef AvailAndRate As cpmsavl_AvailAndRate) As cResponse
            ' Invoke looks up this method's metadata by the operation name and pairs the array
            ' entries with the parameters by position. The fifteen entries must therefore match
            ' the fifteen parameters exactly, including AvailAndRate. AvailAndRate is ByRef, so
            ' whatever the caller passes in is also serialized into the request. Server faults
            ' surface here as a thrown SoapException and transport failures as a thrown
            ' WebException; no cResponse is returned in either case.
            Dim results() As Object = Me.Invoke("pmsavl_AvailAndRateV2", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate})
            ' Invoke returns the return value first and then each ByRef value in declaration
            ' order. With one ByRef parameter the array has two slots, so index 1 is the filled
            ' AvailAndRate, and it overwrites the caller's variable.
            AvailAndRate = CType(results(1),cpmsavl_AvailAndRate)
            ' Index 0 always holds the operation's return value, which this cast converts to the
            ' shared response type used by every operation in this class.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' This convenience overload forwards with a Nothing userState. A caller that starts
        ''' several overlapping requests cannot then tell which completion belongs to which call,
        ''' and cannot cancel one of them by state.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateV2Async(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRate As cpmsavl_AvailAndRate)
            Me.pmsavl_AvailAndRateV2Async(SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate, Nothing)
        End Sub
        
        ''' <summary>
        ''' AvailAndRate is ByVal here even though it is ByRef in the blocking form. Whatever the
        ''' server returns never updates the caller's variable; it arrives in the Completed event's
        ''' arguments instead.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateV2Async(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRate As cpmsavl_AvailAndRate, ByVal userState As Object)
            ' The completion delegate is created once, on the first async call, and reused by
            ' later calls. This keeps one delegate instance per operation instead of allocating
            ' one per request.
            If (Me.pmsavl_AvailAndRateV2OperationCompleted Is Nothing) Then
                Me.pmsavl_AvailAndRateV2OperationCompleted = AddressOf Me.Onpmsavl_AvailAndRateV2OperationCompleted
            End If
            ' The call returns as soon as the request is queued. The callback later runs on the
            ' synchronization context that was current when this call was made, which lets UI
            ' handlers touch controls directly. userState is handed back in the event, and it is
            ' the key that CancelAsync uses to cancel this request.
            Me.InvokeAsync("pmsavl_AvailAndRateV2", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRate}, Me.pmsavl_AvailAndRateV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous pmsavl_AvailAndRateV2 request ends, whether it succeeded,
        ''' failed or was cancelled. Failures are not thrown; they travel to the handler in the
        ''' Error property.
        ''' </summary>
        Private Sub Onpmsavl_AvailAndRateV2OperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the result, including any error, is silently discarded.
            If (Not (Me.pmsavl_AvailAndRateV2CompletedEvent) Is Nothing) Then
                ' The callback delegate has an Object parameter, but the protocol always passes
                ' InvokeCompletedEventArgs, so this cast recovers the results, the error, the
                ' cancellation flag and the user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed through unchanged, so the typed event arguments
                ' read the same layout as the blocking form: index 0 is the response and index 1
                ' is the availability data.
                RaiseEvent pmsavl_AvailAndRateV2Completed(Me, New pmsavl_AvailAndRateV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire binding as pmsavl_AvailAndRateV2 and the same fourteen search inputs, but the
        ''' operation name and the ByRef output type differ. A caller can switch between the two
        ''' forms by choosing which function to call, without changing the argument values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsavl_AvailAndRateComposite", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsavl_AvailAndRateComposite(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByRef AvailAndRateComposite As cpmsavl_AvailAndRateComposite) As cResponse
            ' The argument order matches the V2 search exactly, so both operations receive
            ' identical request bodies apart from the wrapper element name and the type of the
            ' last element.
            Dim results() As Object = Me.Invoke("pmsavl_AvailAndRateComposite", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRateComposite})
            ' As with the V2 search, one ByRef parameter means results has two entries, and index
            ' 1 is cast to the composite result type.
            AvailAndRateComposite = CType(results(1),cpmsavl_AvailAndRateComposite)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The composite object passed here is only serialized
        ''' into the request; it is not updated in place.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateCompositeAsync(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRateComposite As cpmsavl_AvailAndRateComposite)
            Me.pmsavl_AvailAndRateCompositeAsync(SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRateComposite, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup and InvokeAsync pattern as the V2 search. It keeps
        ''' a separate delegate field and event, so completions of the two searches never cross.
        ''' </summary>
        Public Overloads Sub pmsavl_AvailAndRateCompositeAsync(ByVal SessionID As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal PromotionalCode As String, ByVal PackageCode As String, ByVal RoomTypeCode As String, ByVal RoomTypeDescriptionLike As String, ByVal RoomTypeGroup As String, ByVal MinCharge As Decimal, ByVal MaxCharge As Decimal, ByVal DateVariance As Integer, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal AvailAndRateComposite As cpmsavl_AvailAndRateComposite, ByVal userState As Object)
            If (Me.pmsavl_AvailAndRateCompositeOperationCompleted Is Nothing) Then
                Me.pmsavl_AvailAndRateCompositeOperationCompleted = AddressOf Me.Onpmsavl_AvailAndRateCompositeOperationCompleted
            End If
            Me.InvokeAsync("pmsavl_AvailAndRateComposite", New Object() {SessionID, ArrivalDateTime, DepartureDateTime, PromotionalCode, PackageCode, RoomTypeCode, RoomTypeDescriptionLike, RoomTypeGroup, MinCharge, MaxCharge, DateVariance, Adults, Children, Infants, AvailAndRateComposite}, Me.pmsavl_AvailAndRateCompositeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the protocol's completion data into the composite search's own event arguments,
        ''' but only when a handler is attached.
        ''' </summary>
        Private Sub Onpmsavl_AvailAndRateCompositeOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsavl_AvailAndRateCompositeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsavl_AvailAndRateCompositeCompleted(Me, New pmsavl_AvailAndRateCompositeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up company accounts by code and name. Both filters are always sent, and how an
        ''' empty or Nothing filter is treated is decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetCompanyAccounts", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsint_GetCompanyAccounts(ByVal SessionID As String, ByVal AccountCode As String, ByVal AccountName As String, ByRef CompanyAccounts As cpmsint_GetCompanyAccounts) As cResponse
            ' The four entries mirror the four parameters. CompanyAccounts is included because
            ' ByRef values travel in both directions.
            Dim results() As Object = Me.Invoke("pmsint_GetCompanyAccounts", New Object() {SessionID, AccountCode, AccountName, CompanyAccounts})
            ' results(1) is the only ByRef value, so it replaces the caller's CompanyAccounts
            ' object with the one the server returned.
            CompanyAccounts = CType(results(1),cpmsint_GetCompanyAccounts)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form of the account lookup. The passed CompanyAccounts is only serialized; the
        ''' returned accounts come through the Completed event.
        ''' </summary>
        Public Overloads Sub pmsint_GetCompanyAccountsAsync(ByVal SessionID As String, ByVal AccountCode As String, ByVal AccountName As String, ByVal CompanyAccounts As cpmsint_GetCompanyAccounts)
            Me.pmsint_GetCompanyAccountsAsync(SessionID, AccountCode, AccountName, CompanyAccounts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate on first use and starts the request. The call returns
        ''' without waiting for the server.
        ''' </summary>
        Public Overloads Sub pmsint_GetCompanyAccountsAsync(ByVal SessionID As String, ByVal AccountCode As String, ByVal AccountName As String, ByVal CompanyAccounts As cpmsint_GetCompanyAccounts, ByVal userState As Object)
            If (Me.pmsint_GetCompanyAccountsOperationCompleted Is Nothing) Then
                Me.pmsint_GetCompanyAccountsOperationCompleted = AddressOf Me.Onpmsint_GetCompanyAccountsOperationCompleted
            End If
            Me.InvokeAsync("pmsint_GetCompanyAccounts", New Object() {SessionID, AccountCode, AccountName, CompanyAccounts}, Me.pmsint_GetCompanyAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the account lookup's Completed event only if a handler is subscribed, passing
        ''' errors and cancellation through rather than throwing them.
        ''' </summary>
        Private Sub Onpmsint_GetCompanyAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetCompanyAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetCompanyAccountsCompleted(Me, New pmsint_GetCompanyAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts line items to a ledger account. It has no ByRef parameter, so the only outcome the
        ''' caller sees is the returned response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmschg_LedgerFreePosting", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmschg_LedgerFreePosting(ByVal SessionID As String, ByVal AccountCode As String, ByVal LineItems As cpmschg_LedgerPosting) As cResponse
            ' Three entries match the three parameters. LineItems is sent as a single serialized
            ' object under the request wrapper.
            Dim results() As Object = Me.Invoke("pmschg_LedgerFreePosting", New Object() {SessionID, AccountCode, LineItems})
            ' With no ByRef parameters the results array holds just the return value, so index 0
            ' is the only valid slot here.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Fire-and-notify form of the ledger posting with no user state. Any success or failure is
        ''' visible only to a Completed handler.
        ''' </summary>
        Public Overloads Sub pmschg_LedgerFreePostingAsync(ByVal SessionID As String, ByVal AccountCode As String, ByVal LineItems As cpmschg_LedgerPosting)
            Me.pmschg_LedgerFreePostingAsync(SessionID, AccountCode, LineItems, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the ledger posting asynchronously, reusing the cached completion delegate after
        ''' the first call.
        ''' </summary>
        Public Overloads Sub pmschg_LedgerFreePostingAsync(ByVal SessionID As String, ByVal AccountCode As String, ByVal LineItems As cpmschg_LedgerPosting, ByVal userState As Object)
            If (Me.pmschg_LedgerFreePostingOperationCompleted Is Nothing) Then
                Me.pmschg_LedgerFreePostingOperationCompleted = AddressOf Me.Onpmschg_LedgerFreePostingOperationCompleted
            End If
            Me.InvokeAsync("pmschg_LedgerFreePosting", New Object() {SessionID, AccountCode, LineItems}, Me.pmschg_LedgerFreePostingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If no handler is attached, a failed ledger posting goes unreported on this path.
        ''' </summary>
        Private Sub Onpmschg_LedgerFreePostingOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmschg_LedgerFreePostingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmschg_LedgerFreePostingCompleted(Me, New pmschg_LedgerFreePostingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches financial document summaries for a single reference string. Results come back as
        ''' an array in the ByRef parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_GetDocumentDetails", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_GetDocumentDetails(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByRef DocumentDetails() As FinancialDocumentSummaryItem) As cResponse
            ' The current DocumentDetails array is sent along with the request because it is
            ' ByRef, so a large array passed in also enlarges the request.
            Dim results() As Object = Me.Invoke("pmsres_GetDocumentDetails", New Object() {SessionID, BookRefRoomRef, DocumentDetails})
            ' The second slot is cast to an array type. If that slot holds Nothing, CType yields
            ' Nothing rather than throwing, so callers should check DocumentDetails before
            ' indexing into it.
            DocumentDetails = CType(results(1),FinancialDocumentSummaryItem())
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards to the full async overload with Nothing as userState. The array argument is not
        ''' filled in on return.
        ''' </summary>
        Public Overloads Sub pmsres_GetDocumentDetailsAsync(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByVal DocumentDetails() As FinancialDocumentSummaryItem)
            Me.pmsres_GetDocumentDetailsAsync(SessionID, BookRefRoomRef, DocumentDetails, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the document details request; results are read from the Completed event's
        ''' arguments, not from DocumentDetails.
        ''' </summary>
        Public Overloads Sub pmsres_GetDocumentDetailsAsync(ByVal SessionID As String, ByVal BookRefRoomRef As String, ByVal DocumentDetails() As FinancialDocumentSummaryItem, ByVal userState As Object)
            If (Me.pmsres_GetDocumentDetailsOperationCompleted Is Nothing) Then
                Me.pmsres_GetDocumentDetailsOperationCompleted = AddressOf Me.Onpmsres_GetDocumentDetailsOperationCompleted
            End If
            Me.InvokeAsync("pmsres_GetDocumentDetails", New Object() {SessionID, BookRefRoomRef, DocumentDetails}, Me.pmsres_GetDocumentDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the document details event with the raw results, where index 1 is the array that
        ''' the blocking form would have returned.
        ''' </summary>
        Private Sub Onpmsres_GetDocumentDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_GetDocumentDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_GetDocumentDetailsCompleted(Me, New pmsres_GetDocumentDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a charge to a room. PostingMethod selects how PostingParameter is interpreted, and
        ''' FolioID, AnalCode, Quantity, GrossTotal and ShiftNo describe the charge itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmschg_RoomFreePosting", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmschg_RoomFreePosting(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal AnalCode As String, ByVal Description As String, ByVal Quantity As Integer, ByVal GrossTotal As Decimal, ByVal ShiftNo As Integer) As cResponse
            ' Nine entries in signature order. The enum is serialized by the XmlSerializer as its
            ' member name, so renaming an enum member changes what the server receives.
            Dim results() As Object = Me.Invoke("pmschg_RoomFreePosting", New Object() {SessionID, PostingMethod, PostingParameter, FolioID, AnalCode, Description, Quantity, GrossTotal, ShiftNo})
            ' No ByRef parameters, so the one-element results array carries only the response,
            ' which reports whether the posting succeeded.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form of the room posting with no user state, so overlapping postings cannot be
        ''' told apart in the event.
        ''' </summary>
        Public Overloads Sub pmschg_RoomFreePostingAsync(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal AnalCode As String, ByVal Description As String, ByVal Quantity As Integer, ByVal GrossTotal As Decimal, ByVal ShiftNo As Integer)
            Me.pmschg_RoomFreePostingAsync(SessionID, PostingMethod, PostingParameter, FolioID, AnalCode, Description, Quantity, GrossTotal, ShiftNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the completion callback, then queues the posting. The posting may still
        ''' fail later, after this method has returned.
        ''' </summary>
        Public Overloads Sub pmschg_RoomFreePostingAsync(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal AnalCode As String, ByVal Description As String, ByVal Quantity As Integer, ByVal GrossTotal As Decimal, ByVal ShiftNo As Integer, ByVal userState As Object)
            If (Me.pmschg_RoomFreePostingOperationCompleted Is Nothing) Then
                Me.pmschg_RoomFreePostingOperationCompleted = AddressOf Me.Onpmschg_RoomFreePostingOperationCompleted
            End If
            Me.InvokeAsync("pmschg_RoomFreePosting", New Object() {SessionID, PostingMethod, PostingParameter, FolioID, AnalCode, Description, Quantity, GrossTotal, ShiftNo}, Me.pmschg_RoomFreePostingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the room posting's Completed event when a handler exists; otherwise the outcome
        ''' is dropped.
        ''' </summary>
        Private Sub Onpmschg_RoomFreePostingOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmschg_RoomFreePostingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmschg_RoomFreePostingCompleted(Me, New pmschg_RoomFreePostingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Checks a booking out. CheckOutMethod chooses how CheckOutParameter identifies the stay,
        ''' and EmailFolioBill with EmailAddress requests an emailed bill.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsbkg_CheckOut", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsbkg_CheckOut(ByVal SessionID As String, ByVal CheckOutMethod As epmsbkg_CheckOutMethod, ByVal CheckOutParameter As String, ByVal EmailFolioBill As Boolean, ByVal EmailAddress As String) As cResponse
            ' EmailAddress is always sent, even when EmailFolioBill is False. Whether it is then
            ' ignored is decided by the server.
            Dim results() As Object = Me.Invoke("pmsbkg_CheckOut", New Object() {SessionID, CheckOutMethod, CheckOutParameter, EmailFolioBill, EmailAddress})
            ' Only the response is returned; checkout produces no ByRef output.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Starts a checkout asynchronously with a Nothing userState.
        ''' </summary>
        Public Overloads Sub pmsbkg_CheckOutAsync(ByVal SessionID As String, ByVal CheckOutMethod As epmsbkg_CheckOutMethod, ByVal CheckOutParameter As String, ByVal EmailFolioBill As Boolean, ByVal EmailAddress As String)
            Me.pmsbkg_CheckOutAsync(SessionID, CheckOutMethod, CheckOutParameter, EmailFolioBill, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' A checkout started here is not awaited, so a caller that must confirm it before
        ''' continuing should act in the Completed handler.
        ''' </summary>
        Public Overloads Sub pmsbkg_CheckOutAsync(ByVal SessionID As String, ByVal CheckOutMethod As epmsbkg_CheckOutMethod, ByVal CheckOutParameter As String, ByVal EmailFolioBill As Boolean, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.pmsbkg_CheckOutOperationCompleted Is Nothing) Then
                Me.pmsbkg_CheckOutOperationCompleted = AddressOf Me.Onpmsbkg_CheckOutOperationCompleted
            End If
            Me.InvokeAsync("pmsbkg_CheckOut", New Object() {SessionID, CheckOutMethod, CheckOutParameter, EmailFolioBill, EmailAddress}, Me.pmsbkg_CheckOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Surfaces the checkout outcome through its own Completed event, including errors and
        ''' cancellation.
        ''' </summary>
        Private Sub Onpmsbkg_CheckOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsbkg_CheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsbkg_CheckOutCompleted(Me, New pmsbkg_CheckOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Closes a period of the type given by PeriodType and fills ClosePeriod with the server's
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsfoh_ClosePeriod", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsfoh_ClosePeriod(ByVal SessionID As String, ByVal PeriodType As epmsfoh_ClosePeriodPeriodType, ByRef ClosePeriod As cpmsfoh_ClosePeriod) As cResponse
            ' ClosePeriod is sent as well as received because it is ByRef.
            Dim results() As Object = Me.Invoke("pmsfoh_ClosePeriod", New Object() {SessionID, PeriodType, ClosePeriod})
            ' With one ByRef parameter, results(1) is the updated ClosePeriod object.
            ClosePeriod = CType(results(1),cpmsfoh_ClosePeriod)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState; the ClosePeriod argument is not updated in place.
        ''' </summary>
        Public Overloads Sub pmsfoh_ClosePeriodAsync(ByVal SessionID As String, ByVal PeriodType As epmsfoh_ClosePeriodPeriodType, ByVal ClosePeriod As cpmsfoh_ClosePeriod)
            Me.pmsfoh_ClosePeriodAsync(SessionID, PeriodType, ClosePeriod, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the close-period request after ensuring its completion delegate exists.
        ''' </summary>
        Public Overloads Sub pmsfoh_ClosePeriodAsync(ByVal SessionID As String, ByVal PeriodType As epmsfoh_ClosePeriodPeriodType, ByVal ClosePeriod As cpmsfoh_ClosePeriod, ByVal userState As Object)
            If (Me.pmsfoh_ClosePeriodOperationCompleted Is Nothing) Then
                Me.pmsfoh_ClosePeriodOperationCompleted = AddressOf Me.Onpmsfoh_ClosePeriodOperationCompleted
            End If
            Me.InvokeAsync("pmsfoh_ClosePeriod", New Object() {SessionID, PeriodType, ClosePeriod}, Me.pmsfoh_ClosePeriodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the close-period event with index 0 holding the response and index 1 holding the
        ''' ClosePeriod result.
        ''' </summary>
        Private Sub Onpmsfoh_ClosePeriodOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsfoh_ClosePeriodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsfoh_ClosePeriodCompleted(Me, New pmsfoh_ClosePeriodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetMovements sits between two ByVal parameters, but only ByRef values are echoed back,
        ''' so its position in the signature does not shift its slot in the results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsfoh_GetMovements", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsfoh_GetMovements(ByVal SessionID As String, ByVal TransID As Integer, ByRef GetMovements As cpmsfoh_GetMovements, ByVal IncludeMovieAccess As Boolean) As cResponse
            ' Four entries in signature order, so IncludeMovieAccess is last, matching the wrapped
            ' request's element order.
            Dim results() As Object = Me.Invoke("pmsfoh_GetMovements", New Object() {SessionID, TransID, GetMovements, IncludeMovieAccess})
            ' Worked case: the array is [response, GetMovements]. IncludeMovieAccess is ByVal and
            ' does not appear, so index 1 is still GetMovements.
            GetMovements = CType(results(1),cpmsfoh_GetMovements)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form with no user state; the movements arrive in the event arguments.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetMovementsAsync(ByVal SessionID As String, ByVal TransID As Integer, ByVal GetMovements As cpmsfoh_GetMovements, ByVal IncludeMovieAccess As Boolean)
            Me.pmsfoh_GetMovementsAsync(SessionID, TransID, GetMovements, IncludeMovieAccess, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the movements request using the cached completion delegate.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetMovementsAsync(ByVal SessionID As String, ByVal TransID As Integer, ByVal GetMovements As cpmsfoh_GetMovements, ByVal IncludeMovieAccess As Boolean, ByVal userState As Object)
            If (Me.pmsfoh_GetMovementsOperationCompleted Is Nothing) Then
                Me.pmsfoh_GetMovementsOperationCompleted = AddressOf Me.Onpmsfoh_GetMovementsOperationCompleted
            End If
            Me.InvokeAsync("pmsfoh_GetMovements", New Object() {SessionID, TransID, GetMovements, IncludeMovieAccess}, Me.pmsfoh_GetMovementsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the movements event only if a handler is attached.
        ''' </summary>
        Private Sub Onpmsfoh_GetMovementsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsfoh_GetMovementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsfoh_GetMovementsCompleted(Me, New pmsfoh_GetMovementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the events for a profile identified by TransId, returning them through the ByRef
        ''' EventResults.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileEvents", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_GetProfileEvents(ByVal SessionId As String, ByVal TransId As Integer, ByRef EventResults As GuestProfileEventItems) As cResponse
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileEvents", New Object() {SessionId, TransId, EventResults})
            ' The sole ByRef value, so index 1 is cast to the event collection type and replaces
            ' the caller's EventResults.
            EventResults = CType(results(1),GuestProfileEventItems)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form of the profile events lookup with a Nothing userState.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileEventsAsync(ByVal SessionId As String, ByVal TransId As Integer, ByVal EventResults As GuestProfileEventItems)
            Me.pmsprf_GetProfileEventsAsync(SessionId, TransId, EventResults, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the profile events request; the EventResults argument is only serialized and is
        ''' not filled in.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileEventsAsync(ByVal SessionId As String, ByVal TransId As Integer, ByVal EventResults As GuestProfileEventItems, ByVal userState As Object)
            If (Me.pmsprf_GetProfileEventsOperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileEventsOperationCompleted = AddressOf Me.Onpmsprf_GetProfileEventsOperationCompleted
            End If
            Me.InvokeAsync("pmsprf_GetProfileEvents", New Object() {SessionId, TransId, EventResults}, Me.pmsprf_GetProfileEventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the profile events Completed event when subscribed, passing the raw results
        ''' through.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileEventsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_GetProfileEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileEventsCompleted(Me, New pmsprf_GetProfileEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets one attribute on a profile. All three identifying and value strings are sent as
        ''' given, and any validation of them is done by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_UpdateProfileAttribute", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_UpdateProfileAttribute(ByVal SessionId As String, ByVal ProfileRef As String, ByVal AttributeCode As String, ByVal NewValue As String) As cResponse
            Dim results() As Object = Me.Invoke("pmsprf_UpdateProfileAttribute", New Object() {SessionId, ProfileRef, AttributeCode, NewValue})
            ' Nothing is ByRef here, so the response at index 0 is the whole outcome.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Async form of the attribute update with no user state.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileAttributeAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal AttributeCode As String, ByVal NewValue As String)
            Me.pmsprf_UpdateProfileAttributeAsync(SessionId, ProfileRef, AttributeCode, NewValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the completion callback once and then queues the update.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileAttributeAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal AttributeCode As String, ByVal NewValue As String, ByVal userState As Object)
            If (Me.pmsprf_UpdateProfileAttributeOperationCompleted Is Nothing) Then
                Me.pmsprf_UpdateProfileAttributeOperationCompleted = AddressOf Me.Onpmsprf_UpdateProfileAttributeOperationCompleted
            End If
            Me.InvokeAsync("pmsprf_UpdateProfileAttribute", New Object() {SessionId, ProfileRef, AttributeCode, NewValue}, Me.pmsprf_UpdateProfileAttributeOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsprf_UpdateProfileAttributeOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the update's result, including any error, is discarded.
            If (Not (Me.pmsprf_UpdateProfileAttributeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_UpdateProfileAttributeCompleted(Me, New pmsprf_UpdateProfileAttributeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
