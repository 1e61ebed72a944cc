' Sends SOAP document-literal calls to a remote service for report history, availability,
' cheapest-rate detail, product up-sell lists, access codes, room postings, biometric settings,
' web enquiries and event records, using the Invoke and InvokeAsync machinery inherited from
' SoapHttpClientProtocol. Each operation has a blocking function and an event-based asynchronous
' pair. The blocking form returns the service's response object and writes in-out values back
' through ByRef parameters. The asynchronous form passes the same argument array to InvokeAsync
' through a per-operation callback field, created lazily, whose private handler wraps the base
' class's InvokeCompletedEventArgs in an operation-specific argument type before raising the
' completion event. Calls marked with the AuthenticationContextValue SOAP header take no session
' identifier; that member is sent as a header instead.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must match the service exactly.
        ''' With the Wrapped parameter style, each argument becomes a child element of one element
        ''' named after the operation, so renaming a parameter here changes the XML element name
        ''' that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cusrpt_GetReportHistory", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cusrpt_GetReportHistory(ByVal SessionID As String, ByVal reportName As String, ByVal numberOfVersions As Integer, ByVal siteID As String, ByRef reportHistory As ReportHistory) As cResponse
            ' Invoke finds this method's metadata from the operation name and serializes the array
            ' by position against the declared parameters, so the array must list arguments in
            ' signature order. The caller's current reportHistory is sent too, because a ByRef
            ' parameter is treated as in-out.
            Dim results() As Object = Me.Invoke("cusrpt_GetReportHistory", New Object() {SessionID, reportName, numberOfVersions, siteID, reportHistory})
            ' Invoke's result array holds the return value at index 0, then each ByRef parameter
            ' in declaration order, so here results(1) is the report history the service returned.
            ' A SOAP fault throws from Invoke before this line runs, which leaves the caller's
            ' reportHistory untouched.
            reportHistory = CType(results(1),ReportHistory)
            ' With Option Strict Off the explicit CType still does the conversion; a Nothing
            ' element in the response passes through as Nothing.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. reportHistory is ByVal here because the asynchronous
        ''' result comes back through the completion event's arguments, not through this parameter.
        ''' </summary>
        Public Overloads Sub cusrpt_GetReportHistoryAsync(ByVal SessionID As String, ByVal reportName As String, ByVal numberOfVersions As Integer, ByVal siteID As String, ByVal reportHistory As ReportHistory)
            Me.cusrpt_GetReportHistoryAsync(SessionID, reportName, numberOfVersions, siteID, reportHistory, Nothing)
        End Sub
        
        Public Overloads Sub cusrpt_GetReportHistoryAsync(ByVal SessionID As String, ByVal reportName As String, ByVal numberOfVersions As Integer, ByVal siteID As String, ByVal reportHistory As ReportHistory, ByVal userState As Object)
            ' The callback delegate is built on first use and reused for every later asynchronous
            ' call on this instance. All outstanding calls of this operation therefore finish in
            ' the same handler and can be told apart only by userState.
            If (Me.cusrpt_GetReportHistoryOperationCompleted Is Nothing) Then
                Me.cusrpt_GetReportHistoryOperationCompleted = AddressOf Me.Oncusrpt_GetReportHistoryOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class ties the operation to userState, which
            ' is also the key that CancelAsync accepts, and posts the callback through the
            ' synchronization context current at this moment, so a call started on a UI thread
            ' completes on that thread.
            Me.InvokeAsync("cusrpt_GetReportHistory", New Object() {SessionID, reportName, numberOfVersions, siteID, reportHistory}, Me.cusrpt_GetReportHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per asynchronous call, whether it succeeded, faulted or was cancelled; the
        ''' base class passes an InvokeCompletedEventArgs as arg, which is why the cast below holds.
        ''' </summary>
        Private Sub Oncusrpt_GetReportHistoryOperationCompleted(ByVal arg As Object)
            ' The name ending in CompletedEvent is the hidden backing delegate that Visual Basic
            ' creates for the event. If no handler is attached, the outcome, including any error,
            ' is dropped without notice.
            If (Not (Me.cusrpt_GetReportHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as the blocking call: index 0 is the cResponse and
                ' index 1 is the report history. A failure arrives in Error instead of being
                ' thrown.
                RaiseEvent cusrpt_GetReportHistoryCompleted(Me, New cusrpt_GetReportHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sites is an array, so one request can cover several sites. Nights is in-out: after the
        ''' call it holds whatever night count the service returned, not necessarily the value sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsavl_CheckAvailability", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsavl_CheckAvailability(ByVal SessionID As String, ByVal Sites() As String, ByVal ArrivalDate As Date, ByRef Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByRef Availability As cpmsavl_CheckAvailability) As cResponse
            ' Nights and Availability both go into the request array because they are in-out
            ' parameters, and their positions must follow the signature.
            Dim results() As Object = Me.Invoke("pmsavl_CheckAvailability", New Object() {SessionID, Sites, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, Availability})
            ' With two ByRef parameters the result array is {cResponse, Nights, Availability}, so
            ' index 1 is the returned night count and index 2 is the availability. Swapping the
            ' ByRef parameters in the signature would swap these indices.
            Nights = CType(results(1),Integer)
            Availability = CType(results(2),cpmsavl_CheckAvailability)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Nights and Availability become ByVal here. Their returned values reach the caller only
        ''' through the completion event's Results.
        ''' </summary>
        Public Overloads Sub pmsavl_CheckAvailabilityAsync(ByVal SessionID As String, ByVal Sites() As String, ByVal ArrivalDate As Date, ByVal Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByVal Availability As cpmsavl_CheckAvailability)
            Me.pmsavl_CheckAvailabilityAsync(SessionID, Sites, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, Availability, Nothing)
        End Sub
        
        Public Overloads Sub pmsavl_CheckAvailabilityAsync(ByVal SessionID As String, ByVal Sites() As String, ByVal ArrivalDate As Date, ByVal Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByVal Availability As cpmsavl_CheckAvailability, ByVal userState As Object)
            ' Same one-time delegate set-up as the other operations. This field belongs to this
            ' operation alone, so its callbacks never cross into another operation's handler.
            If (Me.pmsavl_CheckAvailabilityOperationCompleted Is Nothing) Then
                Me.pmsavl_CheckAvailabilityOperationCompleted = AddressOf Me.Onpmsavl_CheckAvailabilityOperationCompleted
            End If
            Me.InvokeAsync("pmsavl_CheckAvailability", New Object() {SessionID, Sites, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, Availability}, Me.pmsavl_CheckAvailabilityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises pmsavl_CheckAvailabilityCompleted only when a handler is attached; otherwise the
        ''' result, including any error, is discarded.
        ''' </summary>
        Private Sub Onpmsavl_CheckAvailabilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsavl_CheckAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the raw Results array, laid out like the blocking
                ' call's: index 1 is the night count and index 2 is the availability.
                RaiseEvent pmsavl_CheckAvailabilityCompleted(Me, New pmsavl_CheckAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single SiteID instead of a Sites array, but otherwise matches the in-out layout
        ''' of pmsavl_CheckAvailability, including a Nights value that the service can overwrite.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsavl_GetDetailedCheapestRateAvailability", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsavl_GetDetailedCheapestRateAvailability(ByVal SessionID As String, ByVal SiteID As String, ByVal ArrivalDate As Date, ByRef Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByRef DetailedAvailability As cpmsavl_GetDetailedCheapestRateAvailability) As cResponse
            Dim results() As Object = Me.Invoke("pmsavl_GetDetailedCheapestRateAvailability", New Object() {SessionID, SiteID, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, DetailedAvailability})
            ' results is {cResponse, Nights, DetailedAvailability}, so the indices line up with
            ' those of the multi-site availability call.
            Nights = CType(results(1),Integer)
            DetailedAvailability = CType(results(2),cpmsavl_GetDetailedCheapestRateAvailability)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsavl_GetDetailedCheapestRateAvailabilityAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal ArrivalDate As Date, ByVal Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByVal DetailedAvailability As cpmsavl_GetDetailedCheapestRateAvailability)
            Me.pmsavl_GetDetailedCheapestRateAvailabilityAsync(SessionID, SiteID, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, DetailedAvailability, Nothing)
        End Sub
        
        Public Overloads Sub pmsavl_GetDetailedCheapestRateAvailabilityAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal ArrivalDate As Date, ByVal Nights As Integer, ByVal PAXConfigurations() As cPAXConfiguration, ByVal PromotionalCode As String, ByVal DetailedAvailability As cpmsavl_GetDetailedCheapestRateAvailability, ByVal userState As Object)
            ' Creates the completion delegate on the first asynchronous call only; later calls
            ' reuse it.
            If (Me.pmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted Is Nothing) Then
                Me.pmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted = AddressOf Me.Onpmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted
            End If
            Me.InvokeAsync("pmsavl_GetDetailedCheapestRateAvailability", New Object() {SessionID, SiteID, ArrivalDate, Nights, PAXConfigurations, PromotionalCode, DetailedAvailability}, Me.pmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsavl_GetDetailedCheapestRateAvailabilityOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the completed call's outcome is not reported anywhere.
            If (Not (Me.pmsavl_GetDetailedCheapestRateAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsavl_GetDetailedCheapestRateAvailabilityCompleted(Me, New pmsavl_GetDetailedCheapestRateAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two operations share the GetProductUpSellList name. This pmscfg one filters by a list of
        ''' sites and a package code, while the pmsprd one below takes a rate plan and a date range.
        ''' They are separate SOAP actions, not overloads of each other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_GetProductUpSellList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_GetProductUpSellList(ByVal SessionID As String, ByVal Sites() As String, ByVal PackageCode As String, ByRef SiteProducts As cpmscfg_GetProductUpSellList) As cResponse
            Dim results() As Object = Me.Invoke("pmscfg_GetProductUpSellList", New Object() {SessionID, Sites, PackageCode, SiteProducts})
            ' With only one ByRef parameter, results is {cResponse, SiteProducts}.
            SiteProducts = CType(results(1),cpmscfg_GetProductUpSellList)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmscfg_GetProductUpSellListAsync(ByVal SessionID As String, ByVal Sites() As String, ByVal PackageCode As String, ByVal SiteProducts As cpmscfg_GetProductUpSellList)
            Me.pmscfg_GetProductUpSellListAsync(SessionID, Sites, PackageCode, SiteProducts, Nothing)
        End Sub
        
        Public Overloads Sub pmscfg_GetProductUpSellListAsync(ByVal SessionID As String, ByVal Sites() As String, ByVal PackageCode As String, ByVal SiteProducts As cpmscfg_GetProductUpSellList, ByVal userState As Object)
            ' Lazily binds the completion handler for this operation the first time an
            ' asynchronous call is made.
            If (Me.pmscfg_GetProductUpSellListOperationCompleted Is Nothing) Then
                Me.pmscfg_GetProductUpSellListOperationCompleted = AddressOf Me.Onpmscfg_GetProductUpSellListOperationCompleted
            End If
            Me.InvokeAsync("pmscfg_GetProductUpSellList", New Object() {SessionID, Sites, PackageCode, SiteProducts}, Me.pmscfg_GetProductUpSellListOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmscfg_GetProductUpSellListOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_GetProductUpSellListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped Results hold SiteProducts at index 1, the same position the blocking
                ' call reads.
                RaiseEvent pmscfg_GetProductUpSellListCompleted(Me, New pmscfg_GetProductUpSellListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ArrivalDateTime and DepartureDateTime are non-nullable Date values, so they are always
        ''' serialized. A Date that was never set goes out as Date's minimum value rather than being
        ''' omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprd_GetProductUpSellList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprd_GetProductUpSellList(ByVal SessionID As String, ByVal RatePlanCode As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByRef ProductList As ProductItems) As cResponse
            Dim results() As Object = Me.Invoke("pmsprd_GetProductUpSellList", New Object() {SessionID, RatePlanCode, ArrivalDateTime, DepartureDateTime, ProductList})
            ' results is {cResponse, ProductList}; the returned ProductItems replaces the caller's
            ' reference.
            ProductList = CType(results(1),ProductItems)
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmsprd_GetProductUpSellListAsync(ByVal SessionID As String, ByVal RatePlanCode As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal ProductList As ProductItems)
            Me.pmsprd_GetProductUpSellListAsync(SessionID, RatePlanCode, ArrivalDateTime, DepartureDateTime, ProductList, Nothing)
        End Sub
        
        Public Overloads Sub pmsprd_GetProductUpSellListAsync(ByVal SessionID As String, ByVal RatePlanCode As String, ByVal ArrivalDateTime As Date, ByVal DepartureDateTime As Date, ByVal ProductList As ProductItems, ByVal userState As Object)
            ' Uses its own delegate field, so this operation's completions stay separate from the
            ' pmscfg up-sell call that shares its name suffix.
            If (Me.pmsprd_GetProductUpSellListOperationCompleted Is Nothing) Then
                Me.pmsprd_GetProductUpSellListOperationCompleted = AddressOf Me.Onpmsprd_GetProductUpSellListOperationCompleted
            End If
            Me.InvokeAsync("pmsprd_GetProductUpSellList", New Object() {SessionID, RatePlanCode, ArrivalDateTime, DepartureDateTime, ProductList}, Me.pmsprd_GetProductUpSellListOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsprd_GetProductUpSellListOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprd_GetProductUpSellListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprd_GetProductUpSellListCompleted(Me, New pmsprd_GetProductUpSellListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AccessCodes is an array passed ByRef. The returned array replaces the caller's reference
        ''' wholesale instead of filling the existing array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_GetAccessCodes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_GetAccessCodes(ByVal SessionID As String, ByVal ArrivalDate As Date, ByRef AccessCodes() As AccessCodeItem) As cResponse
            Dim results() As Object = Me.Invoke("pmscfg_GetAccessCodes", New Object() {SessionID, ArrivalDate, AccessCodes})
            ' results(1) must be an AccessCodeItem array for this cast to work. A Nothing element
            ' leaves AccessCodes as Nothing, and a loop over it would then fail.
            AccessCodes = CType(results(1),AccessCodeItem())
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmscfg_GetAccessCodesAsync(ByVal SessionID As String, ByVal ArrivalDate As Date, ByVal AccessCodes() As AccessCodeItem)
            Me.pmscfg_GetAccessCodesAsync(SessionID, ArrivalDate, AccessCodes, Nothing)
        End Sub
        
        Public Overloads Sub pmscfg_GetAccessCodesAsync(ByVal SessionID As String, ByVal ArrivalDate As Date, ByVal AccessCodes() As AccessCodeItem, ByVal userState As Object)
            If (Me.pmscfg_GetAccessCodesOperationCompleted Is Nothing) Then
                Me.pmscfg_GetAccessCodesOperationCompleted = AddressOf Me.Onpmscfg_GetAccessCodesOperationCompleted
            End If
            Me.InvokeAsync("pmscfg_GetAccessCodes", New Object() {SessionID, ArrivalDate, AccessCodes}, Me.pmscfg_GetAccessCodesOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmscfg_GetAccessCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_GetAccessCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results passed to the event keep the access code array at index 1.
                RaiseEvent pmscfg_GetAccessCodesCompleted(Me, New pmscfg_GetAccessCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no ByRef parameters, so only the cResponse comes back. PostingMethod is an enum and
        ''' is serialized by its member name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmschg_PostToRoom", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmschg_PostToRoom(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal Header As FinancialTransactionHeader, ByVal Transactions() As FinancialTransaction) As cResponse
            Dim results() As Object = Me.Invoke("pmschg_PostToRoom", New Object() {SessionID, PostingMethod, PostingParameter, FolioID, Header, Transactions})
            ' The result array here has a single entry, the return value at index 0.
            Return CType(results(0),cResponse)
        End Function
        
        Public Overloads Sub pmschg_PostToRoomAsync(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal Header As FinancialTransactionHeader, ByVal Transactions() As FinancialTransaction)
            Me.pmschg_PostToRoomAsync(SessionID, PostingMethod, PostingParameter, FolioID, Header, Transactions, Nothing)
        End Sub
        
        Public Overloads Sub pmschg_PostToRoomAsync(ByVal SessionID As String, ByVal PostingMethod As epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal Header As FinancialTransactionHeader, ByVal Transactions() As FinancialTransaction, ByVal userState As Object)
            ' As with every operation here, the delegate is created once and cached in the field.
            If (Me.pmschg_PostToRoomOperationCompleted Is Nothing) Then
                Me.pmschg_PostToRoomOperationCompleted = AddressOf Me.Onpmschg_PostToRoomOperationCompleted
            End If
            Me.InvokeAsync("pmschg_PostToRoom", New Object() {SessionID, PostingMethod, PostingParameter, FolioID, Header, Transactions}, Me.pmschg_PostToRoomOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmschg_PostToRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmschg_PostToRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmschg_PostToRoomCompleted(Me, New pmschg_PostToRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' enabled is in-out: the caller's current value is sent with the request and then
        ''' overwritten with the service's answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsusr_AreBiometricsEnabled", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsusr_AreBiometricsEnabled(ByVal sessionId As String, ByRef enabled As Boolean) As cResponse
            Dim results() As Object = Me.Invoke("pmsusr_AreBiometricsEnabled", New Object() {sessionId, enabled})
            ' results is {cResponse, enabled}; CType unboxes the Boolean deserialized from the
            ' enabled element.
            enabled = CType(results(1),Boolean)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' The async forms take enabled ByVal, so the answer is read from the completion event, not
        ''' from the argument.
        ''' </summary>
        Public Overloads Sub pmsusr_AreBiometricsEnabledAsync(ByVal sessionId As String, ByVal enabled As Boolean)
            Me.pmsusr_AreBiometricsEnabledAsync(sessionId, enabled, Nothing)
        End Sub
        
        Public Overloads Sub pmsusr_AreBiometricsEnabledAsync(ByVal sessionId As String, ByVal enabled As Boolean, ByVal userState As Object)
            If (Me.pmsusr_AreBiometricsEnabledOperationCompleted Is Nothing) Then
                Me.pmsusr_AreBiometricsEnabledOperationCompleted = AddressOf Me.Onpmsusr_AreBiometricsEnabledOperationCompleted
            End If
            Me.InvokeAsync("pmsusr_AreBiometricsEnabled", New Object() {sessionId, enabled}, Me.pmsusr_AreBiometricsEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub Onpmsusr_AreBiometricsEnabledOperationCompleted(ByVal arg As Object)
            ' No handler attached means the biometrics answer from an asynchronous call is lost.
            If (Not (Me.pmsusr_AreBiometricsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsusr_AreBiometricsEnabledCompleted(Me, New pmsusr_AreBiometricsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DateArrive and DateDepart are Nullable(Of Date) marked IsNullable:=true, so a missing
        ''' date is written as an element carrying xsi:nil instead of being left out. The integer
        ''' counts Adults, Children and Infants are always sent, even when zero.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/crsenq_CreateWebEnquiry", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function crsenq_CreateWebEnquiry(ByVal SessionID As String, ByVal SiteID As String, ByVal Surname As String, ByVal Email As String, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal Title As String, ByVal Forename As String, ByVal Tel As String, ByVal Mobile As String, ByVal RoomTypeCode As String, ByVal EnqNotes As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DateArrive As Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DateDepart As Nullable(Of Date), ByRef EnquiryWeb As EnquiryWeb) As cResponse
            ' Sixteen arguments must stay in exactly this order. EnquiryWeb comes last and is both
            ' sent and returned.
            Dim results() As Object = Me.Invoke("crsenq_CreateWebEnquiry", New Object() {SessionID, SiteID, Surname, Email, Adults, Children, Infants, Title, Forename, Tel, Mobile, RoomTypeCode, EnqNotes, DateArrive, DateDepart, EnquiryWeb})
            ' results is {cResponse, EnquiryWeb}, so the returned enquiry record is at index 1.
            EnquiryWeb = CType(results(1),EnquiryWeb)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' The asynchronous overloads carry no IsNullable attributes because serialization follows
        ''' the blocking method's metadata, which InvokeAsync finds from the operation name.
        ''' </summary>
        Public Overloads Sub crsenq_CreateWebEnquiryAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal Surname As String, ByVal Email As String, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal Title As String, ByVal Forename As String, ByVal Tel As String, ByVal Mobile As String, ByVal RoomTypeCode As String, ByVal EnqNotes As String, ByVal DateArrive As Nullable(Of Date), ByVal DateDepart As Nullable(Of Date), ByVal EnquiryWeb As EnquiryWeb)
            Me.crsenq_CreateWebEnquiryAsync(SessionID, SiteID, Surname, Email, Adults, Children, Infants, Title, Forename, Tel, Mobile, RoomTypeCode, EnqNotes, DateArrive, DateDepart, EnquiryWeb, Nothing)
        End Sub
        
        Public Overloads Sub crsenq_CreateWebEnquiryAsync(ByVal SessionID As String, ByVal SiteID As String, ByVal Surname As String, ByVal Email As String, ByVal Adults As Integer, ByVal Children As Integer, ByVal Infants As Integer, ByVal Title As String, ByVal Forename As String, ByVal Tel As String, ByVal Mobile As String, ByVal RoomTypeCode As String, ByVal EnqNotes As String, ByVal DateArrive As Nullable(Of Date), ByVal DateDepart As Nullable(Of Date), ByVal EnquiryWeb As EnquiryWeb, ByVal userState As Object)
            If (Me.crsenq_CreateWebEnquiryOperationCompleted Is Nothing) Then
                Me.crsenq_CreateWebEnquiryOperationCompleted = AddressOf Me.Oncrsenq_CreateWebEnquiryOperationCompleted
            End If
            ' The argument array here must keep the same order as the blocking call, since both
            ' are serialized against the same metadata.
            Me.InvokeAsync("crsenq_CreateWebEnquiry", New Object() {SessionID, SiteID, Surname, Email, Adults, Children, Infants, Title, Forename, Tel, Mobile, RoomTypeCode, EnqNotes, DateArrive, DateDepart, EnquiryWeb}, Me.crsenq_CreateWebEnquiryOperationCompleted, userState)
        End Sub
        
        Private Sub Oncrsenq_CreateWebEnquiryOperationCompleted(ByVal arg As Object)
            If (Not (Me.crsenq_CreateWebEnquiryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent crsenq_CreateWebEnquiryCompleted(Me, New crsenq_CreateWebEnquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute sends the class member named AuthenticationContextValue as a
        ''' SOAP header with this call. Whatever that member holds at call time is what the service
        ''' receives, in place of a SessionID argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnbenq_CreateWebEnquiry", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnbenq_CreateWebEnquiry(ByVal evtEnquiryWeb As EventEnquiryWeb) As EventEnquiryWebResponse
            ' One parameter and no ByRef values, so results holds only the EventEnquiryWebResponse
            ' at index 0, and no cResponse is involved.
            Dim results() As Object = Me.Invoke("cnbenq_CreateWebEnquiry", New Object() {evtEnquiryWeb})
            Return CType(results(0),EventEnquiryWebResponse)
        End Function
        
        Public Overloads Sub cnbenq_CreateWebEnquiryAsync(ByVal evtEnquiryWeb As EventEnquiryWeb)
            Me.cnbenq_CreateWebEnquiryAsync(evtEnquiryWeb, Nothing)
        End Sub
        
        Public Overloads Sub cnbenq_CreateWebEnquiryAsync(ByVal evtEnquiryWeb As EventEnquiryWeb, ByVal userState As Object)
            If (Me.cnbenq_CreateWebEnquiryOperationCompleted Is Nothing) Then
                Me.cnbenq_CreateWebEnquiryOperationCompleted = AddressOf Me.Oncnbenq_CreateWebEnquiryOperationCompleted
            End If
            ' The asynchronous form is also bound by the operation name to the header-bearing
            ' metadata of the blocking method.
            Me.InvokeAsync("cnbenq_CreateWebEnquiry", New Object() {evtEnquiryWeb}, Me.cnbenq_CreateWebEnquiryOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnbenq_CreateWebEnquiryOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnbenq_CreateWebEnquiryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cnbenq_CreateWebEnquiryCompleted(Me, New cnbenq_CreateWebEnquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also sent with the authentication header. It returns an EventWebResponse rather than a
        ''' cResponse, so callers read the outcome from a different type than in the SessionID-based
        ''' calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_SaveEvent", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_SaveEvent(ByVal cnbEvent As CNBEvent) As EventWebResponse
            ' results(0) is the EventWebResponse; there are no in-out values to copy back.
            Dim results() As Object = Me.Invoke("cnb_SaveEvent", New Object() {cnbEvent})
            Return CType(results(0),EventWebResponse)
        End Function
        
        Public Overloads Sub cnb_SaveEventAsync(ByVal cnbEvent As CNBEvent)
            Me.cnb_SaveEventAsync(cnbEvent, Nothing)
        End Sub
        
        Public Overloads Sub cnb_SaveEventAsync(ByVal cnbEvent As CNBEvent, ByVal userState As Object)
            ' Caches the completion delegate on the first asynchronous save.
            If (Me.cnb_SaveEventOperationCompleted Is Nothing) Then
                Me.cnb_SaveEventOperationCompleted = AddressOf Me.Oncnb_SaveEventOperationCompleted
            End If
            Me.InvokeAsync("cnb_SaveEvent", New Object() {cnbEvent}, Me.cnb_SaveEventOperationCompleted, userState)
        End Sub
        
        Private Sub Oncnb_SaveEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.cnb_SaveEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results passed to the event hold the EventWebResponse at index 0.
                RaiseEvent cnb_SaveEventCompleted(Me, New cnb_SaveEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the CNBEvent itself, the same type that cnb_SaveEvent takes, with no separate
        ''' status object. It is authenticated by the header rather than by a session argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cnb_GetEvent", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cnb_GetEvent(ByVal eventRef As String) As CNBEvent
            ' eventRef is the only element in the wrapped request.
            Dim results() As Object = Me.Invoke("cnb_GetEvent", New Object() {eventRef})
            ' A Nothing result from the service comes back to the caller as Nothing.
            Return CType(results(0),CNBEvent)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes a user state, passing Nothing as that user state.
        ''' </summary>
        Public Overloads Sub cnb_GetEventAsync(ByVal eventRef As String)
            Me.cnb_GetEventAsync(eventRef, Nothing)
        End Sub
        
    End Class
    
End Namespace
