' Client-side SOAP proxy calls that send loyalty point, scheme and offer polling, card renewal,
' card creation, mandatory-field and transaction-upload requests to a remote web service through
' the SoapHttpClientProtocol base class. Each blocking call goes through Invoke and returns
' element 0 of the response array. Each asynchronous form follows the same chain. A short overload
' forwards with a Nothing user state, and the full overload lazily creates a per-operation
' completion delegate and starts InvokeAsync. A private handler then turns the base class's
' InvokeCompletedEventArgs into a typed completed event. The delegate fields and event backing
' fields are per-instance state shared by these members.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub PosLinkUsePointsAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lSchemeNo As Long, ByVal dCashTotalRedeemed As Double, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bIgnoreDailyCreditValue As Boolean, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then
            ' reused, so every later PosLinkUsePoints request on this proxy instance goes back
            ' through the same handler.
            If (Me.PosLinkUsePointsOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the completed event is raised
                ' by the same proxy object that started the request.
                Me.PosLinkUsePointsOperationCompleted = AddressOf Me.OnPosLinkUsePointsOperationCompleted
            End If
            ' The string names the web method whose SOAP shape the base class uses. The fourteen
            ' values are serialized by position, so they must stay in the order of that method's
            ' parameters. userState is returned unchanged in the completion arguments so a caller
            ' can tell overlapping requests apart. InvokeAsync returns at once, and the outcome
            ' arrives later through the delegate.
            Me.InvokeAsync("PosLinkUsePoints", New Object() {szKey, szCardNo, lCustomerNo, lSchemeNo, dCashTotalRedeemed, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lLineKey, iHour, iMin, bIgnoreDailyCreditValue}, Me.PosLinkUsePointsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous PosLinkUsePoints request ends. arg is the
        ''' InvokeCompletedEventArgs built by the base class, holding the results array, any error,
        ''' the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnPosLinkUsePointsOperationCompleted(ByVal arg As Object)
            ' PosLinkUsePointsCompletedEvent is the backing field that Visual Basic creates for
            ' the event. With no subscriber it is Nothing, and the handler returns without
            ' building an event-arguments object.
            If (Not (Me.PosLinkUsePointsCompletedEvent) Is Nothing) Then
                ' The callback signature only exposes Object, so this cast is needed to reach
                ' Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure or a cancellation is not thrown here. It travels inside the event
                ' arguments, so a subscriber has to look at Error and Cancelled before trusting
                ' any result.
                RaiseEvent PosLinkUsePointsCompleted(Me, New PosLinkUsePointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/SetLastUpdateDate", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLastUpdateDate(ByVal szKey As String) As cSetUpdateDateResult
            ' Invoke blocks until the reply arrives. The key becomes the only child of the wrapped
            ' SetLastUpdateDate request element in the service namespace. A SOAP fault or a
            ' transport failure surfaces as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("SetLastUpdateDate", New Object() {szKey})
            ' Index 0 of the response array is the method's return value, converted here to
            ' cSetUpdateDateResult.
            Return CType(results(0),cSetUpdateDateResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String)
            ' Passing Nothing as the user state means the completed event carries no caller token,
            ' so the handler cannot tell one SetLastUpdateDate request from another by state.
            Me.SetLastUpdateDateAsync(szKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String, ByVal userState As Object)
            ' The SetLastUpdateDate completion delegate is assigned once per proxy instance and
            ' shared by every later asynchronous call of this operation.
            If (Me.SetLastUpdateDateOperationCompleted Is Nothing) Then
                ' The bound handler is the one that raises SetLastUpdateDateCompleted below.
                Me.SetLastUpdateDateOperationCompleted = AddressOf Me.OnSetLastUpdateDateOperationCompleted
            End If
            ' The argument array has a single element because the operation takes only szKey. The
            ' user state goes to the base class untouched.
            Me.InvokeAsync("SetLastUpdateDate", New Object() {szKey}, Me.SetLastUpdateDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for SetLastUpdateDate. The base class calls it through the
        ''' delegate stored above once the request finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnSetLastUpdateDateOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to SetLastUpdateDateCompleted, because
            ' the backing field is Nothing in that case.
            If (Not (Me.SetLastUpdateDateCompletedEvent) Is Nothing) Then
                ' The cast exposes the fields that the typed event arguments need. It holds
                ' because InvokeAsync always reports through InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the whole array. The typed arguments class, not this
                ' handler, decides how element 0 is exposed to subscribers.
                RaiseEvent SetLastUpdateDateCompleted(Me, New SetLastUpdateDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PollLoyaltySchemes", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollLoyaltySchemes(ByVal szKey As String, ByVal bGetALL As Boolean) As cPollLoyaltySchemesResult
            ' For example, szKey "K" with bGetALL True is sent as two child elements, szKey and
            ' bGetALL, inside a PollLoyaltySchemes wrapper element. The Boolean is written as the
            ' XML value true.
            Dim results() As Object = Me.Invoke("PollLoyaltySchemes", New Object() {szKey, bGetALL})
            ' Element 0 is the return value, converted to cPollLoyaltySchemesResult. Any fault has
            ' already been thrown by Invoke, so the conversion only runs for a normal reply.
            Return CType(results(0),cPollLoyaltySchemesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PollLoyaltySchemesAsync(ByVal szKey As String, ByVal bGetALL As Boolean)
            ' Forwards both values unchanged and adds a Nothing user state, so both overloads end
            ' up in the same InvokeAsync path.
            Me.PollLoyaltySchemesAsync(szKey, bGetALL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PollLoyaltySchemesAsync(ByVal szKey As String, ByVal bGetALL As Boolean, ByVal userState As Object)
            ' The PollLoyaltySchemes delegate is created lazily on first use, following the same
            ' rule as the other operations in this class.
            If (Me.PollLoyaltySchemesOperationCompleted Is Nothing) Then
                ' The stored delegate points at the private handler that raises
                ' PollLoyaltySchemesCompleted.
                Me.PollLoyaltySchemesOperationCompleted = AddressOf Me.OnPollLoyaltySchemesOperationCompleted
            End If
            ' The two values must keep the order szKey then bGetALL, the same order used by the
            ' blocking call, because the request body is built from position.
            Me.InvokeAsync("PollLoyaltySchemes", New Object() {szKey, bGetALL}, Me.PollLoyaltySchemesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler for the asynchronous PollLoyaltySchemes call. arg is always the base class's
        ''' completion record for this request.
        ''' </summary>
        Private Sub OnPollLoyaltySchemesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to PollLoyaltySchemesCompleted, the result is dropped here and
            ' no event arguments are built.
            If (Not (Me.PollLoyaltySchemesCompletedEvent) Is Nothing) Then
                ' The cast gives typed access to the completion data before it is wrapped again.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied straight through, so a caller's state
                ' object comes back in the event exactly as it was passed in.
                RaiseEvent PollLoyaltySchemesCompleted(Me, New PollLoyaltySchemesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PollBonusOffers", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollBonusOffers(ByVal szKey As String, ByVal bGetALL As Boolean) As cPollBonusOffersResult
            ' Mirrors PollLoyaltySchemes in both arguments and message layout. Only the SOAPAction
            ' and the wrapper element name PollBonusOffers differ, so the server handles it as a
            ' separate operation.
            Dim results() As Object = Me.Invoke("PollBonusOffers", New Object() {szKey, bGetALL})
            ' The reply value at index 0 is converted to cPollBonusOffersResult.
            Return CType(results(0),cPollBonusOffersResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PollBonusOffersAsync(ByVal szKey As String, ByVal bGetALL As Boolean)
            ' The short overload supplies Nothing as userState and forwards to the full overload.
            Me.PollBonusOffersAsync(szKey, bGetALL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PollBonusOffersAsync(ByVal szKey As String, ByVal bGetALL As Boolean, ByVal userState As Object)
            ' The PollBonusOffers completion delegate is assigned on the first asynchronous call
            ' only.
            If (Me.PollBonusOffersOperationCompleted Is Nothing) Then
                ' The handler is bound to this instance so the event is raised from this proxy
                ' object.
                Me.PollBonusOffersOperationCompleted = AddressOf Me.OnPollBonusOffersOperationCompleted
            End If
            ' Starts the non-blocking request. The caller returns immediately, and
            ' PollBonusOffersCompleted fires later with the outcome.
            Me.InvokeAsync("PollBonusOffers", New Object() {szKey, bGetALL}, Me.PollBonusOffersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished PollBonusOffers request from the base class.
        ''' </summary>
        Private Sub OnPollBonusOffersOperationCompleted(ByVal arg As Object)
            ' Returns early when PollBonusOffersCompleted has no subscriber.
            If (Not (Me.PollBonusOffersCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in PollBonusOffersCompletedEventArgs, keeping any error
                ' and the cancelled flag for the subscriber to check.
                RaiseEvent PollBonusOffersCompleted(Me, New PollBonusOffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PosLinkGainPoints", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGainPoints(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec) As cRedeemStruct
            ' Thirteen values are sent in signature order, ending with arrBonusItems. The business
            ' date travels as three separate integers for day, month and year, and no date check
            ' happens in this method, so a value such as day 31 of month 2 reaches the service
            ' unchanged.
            Dim results() As Object = Me.Invoke("PosLinkGainPoints", New Object() {szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems})
            ' The reply at index 0 is converted to cRedeemStruct, the type this operation and its
            ' V2 form both return.
            Return CType(results(0),cRedeemStruct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosLinkGainPointsAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec)
            ' Forwards all thirteen values unchanged and adds a Nothing user state.
            Me.PosLinkGainPointsAsync(szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PosLinkGainPointsAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec, ByVal userState As Object)
            ' The PosLinkGainPoints delegate is created once per proxy instance and reused by
            ' later calls.
            If (Me.PosLinkGainPointsOperationCompleted Is Nothing) Then
                ' Points at the private handler that raises PosLinkGainPointsCompleted.
                Me.PosLinkGainPointsOperationCompleted = AddressOf Me.OnPosLinkGainPointsOperationCompleted
            End If
            ' The array order here must match the blocking PosLinkGainPoints call exactly.
            ' Swapping two values of the same type, such as iBusDay and iBusMonth, would still
            ' compile but would send the wrong value under each element name.
            Me.InvokeAsync("PosLinkGainPoints", New Object() {szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems}, Me.PosLinkGainPointsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for PosLinkGainPoints, called by the base class through the
        ''' delegate above.
        ''' </summary>
        Private Sub OnPosLinkGainPointsOperationCompleted(ByVal arg As Object)
            ' Does nothing when no one listens to PosLinkGainPointsCompleted.
            If (Not (Me.PosLinkGainPointsCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback only receives Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are delivered in the Error field of the event arguments, not thrown, so
                ' a subscriber must check Error before reading the cRedeemStruct result.
                RaiseEvent PosLinkGainPointsCompleted(Me, New PosLinkGainPointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PosLinkGainPointsV2", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkGainPointsV2(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec) As cRedeemStruct
            ' Has the same thirteen parameters and the same order as PosLinkGainPoints, but is
            ' sent as the separate PosLinkGainPointsV2 operation with its own SOAPAction. Nothing
            ' in this method chooses between the two.
            Dim results() As Object = Me.Invoke("PosLinkGainPointsV2", New Object() {szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems})
            ' The reply is converted to cRedeemStruct, like the first version.
            Return CType(results(0),cRedeemStruct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosLinkGainPointsV2Async(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec)
            ' Forwards to the full V2 overload with a Nothing user state.
            Me.PosLinkGainPointsV2Async(szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PosLinkGainPointsV2Async(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, ByVal arrBonusItems() As cLoyaltyBonusRewardRec, ByVal userState As Object)
            ' The V2 operation has its own delegate field, so its completions never reach the
            ' PosLinkGainPoints handler.
            If (Me.PosLinkGainPointsV2OperationCompleted Is Nothing) Then
                ' Binds the V2 handler to this instance.
                Me.PosLinkGainPointsV2OperationCompleted = AddressOf Me.OnPosLinkGainPointsV2OperationCompleted
            End If
            ' The operation name PosLinkGainPointsV2 selects the V2 message shape. The argument
            ' order matches the V2 blocking call.
            Me.InvokeAsync("PosLinkGainPointsV2", New Object() {szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems}, Me.PosLinkGainPointsV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the asynchronous V2 request only.
        ''' </summary>
        Private Sub OnPosLinkGainPointsV2OperationCompleted(ByVal arg As Object)
            ' Skips work when PosLinkGainPointsV2Completed has no subscriber.
            If (Not (Me.PosLinkGainPointsV2CompletedEvent) Is Nothing) Then
                ' Reads the base class's completion record through a cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the V2-specific event, so a caller using both versions can attach
                ' separate handlers to each.
                RaiseEvent PosLinkGainPointsV2Completed(Me, New PosLinkGainPointsV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/ReverseRenewLoyaltyCard", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseRenewLoyaltyCard(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDateIssued_Day As Integer, ByVal iDateIssued_Month As Integer, ByVal iDateIssued_Year As Integer, ByVal bEnabled As Boolean, ByVal iDateExpired_Day As Integer, ByVal iDateExpired_Month As Integer, ByVal iDateExpired_Year As Integer, ByVal lSchemeNo As Long) As cReverseRenewLoyaltyCardResult
            ' Twelve values are sent in order. The issue date and the expiry date each go as
            ' separate day, month and year integers. The clerk ID and the PLU value are passed as
            ' given, with no check in this method.
            Dim results() As Object = Me.Invoke("ReverseRenewLoyaltyCard", New Object() {szKey, lClerkID, dPLUValue, szCardNo, iDateIssued_Day, iDateIssued_Month, iDateIssued_Year, bEnabled, iDateExpired_Day, iDateExpired_Month, iDateExpired_Year, lSchemeNo})
            ' Element 0 becomes cReverseRenewLoyaltyCardResult.
            Return CType(results(0),cReverseRenewLoyaltyCardResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReverseRenewLoyaltyCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDateIssued_Day As Integer, ByVal iDateIssued_Month As Integer, ByVal iDateIssued_Year As Integer, ByVal bEnabled As Boolean, ByVal iDateExpired_Day As Integer, ByVal iDateExpired_Month As Integer, ByVal iDateExpired_Year As Integer, ByVal lSchemeNo As Long)
            ' Forwards every value unchanged and adds a Nothing user state.
            Me.ReverseRenewLoyaltyCardAsync(szKey, lClerkID, dPLUValue, szCardNo, iDateIssued_Day, iDateIssued_Month, iDateIssued_Year, bEnabled, iDateExpired_Day, iDateExpired_Month, iDateExpired_Year, lSchemeNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReverseRenewLoyaltyCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDateIssued_Day As Integer, ByVal iDateIssued_Month As Integer, ByVal iDateIssued_Year As Integer, ByVal bEnabled As Boolean, ByVal iDateExpired_Day As Integer, ByVal iDateExpired_Month As Integer, ByVal iDateExpired_Year As Integer, ByVal lSchemeNo As Long, ByVal userState As Object)
            ' The ReverseRenewLoyaltyCard delegate is created lazily and kept for reuse.
            If (Me.ReverseRenewLoyaltyCardOperationCompleted Is Nothing) Then
                ' The delegate targets the private handler below.
                Me.ReverseRenewLoyaltyCardOperationCompleted = AddressOf Me.OnReverseRenewLoyaltyCardOperationCompleted
            End If
            ' The array must keep both three-part dates in the same day, month, year sequence as
            ' the blocking call, or the service would read a swapped date.
            Me.InvokeAsync("ReverseRenewLoyaltyCard", New Object() {szKey, lClerkID, dPLUValue, szCardNo, iDateIssued_Day, iDateIssued_Month, iDateIssued_Year, bEnabled, iDateExpired_Day, iDateExpired_Month, iDateExpired_Year, lSchemeNo}, Me.ReverseRenewLoyaltyCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for the asynchronous reverse-renew request.
        ''' </summary>
        Private Sub OnReverseRenewLoyaltyCardOperationCompleted(ByVal arg As Object)
            ' Returns without building arguments when ReverseRenewLoyaltyCardCompleted has no
            ' handler.
            If (Not (Me.ReverseRenewLoyaltyCardCompletedEvent) Is Nothing) Then
                ' The cast gives access to the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole completion record on in
                ' ReverseRenewLoyaltyCardCompletedEventArgs, error included.
                RaiseEvent ReverseRenewLoyaltyCardCompleted(Me, New ReverseRenewLoyaltyCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/RenewLoyaltyCard", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RenewLoyaltyCard(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bCheckOnly As Boolean, ByVal bAllowNonExpiredCard As Boolean, ByVal bAddRemainingDays As Boolean) As cRenewLoyaltyCardResult
            ' Ten values are sent. bCheckOnly, bAllowNonExpiredCard and bAddRemainingDays go
            ' through unchanged, so how they combine is decided by the service, not by this proxy.
            Dim results() As Object = Me.Invoke("RenewLoyaltyCard", New Object() {szKey, lClerkID, dPLUValue, szCardNo, iDay, iMonth, iYear, bCheckOnly, bAllowNonExpiredCard, bAddRemainingDays})
            ' The reply at index 0 is converted to cRenewLoyaltyCardResult.
            Return CType(results(0),cRenewLoyaltyCardResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RenewLoyaltyCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bCheckOnly As Boolean, ByVal bAllowNonExpiredCard As Boolean, ByVal bAddRemainingDays As Boolean)
            ' Forwards to the full overload with a Nothing user state.
            Me.RenewLoyaltyCardAsync(szKey, lClerkID, dPLUValue, szCardNo, iDay, iMonth, iYear, bCheckOnly, bAllowNonExpiredCard, bAddRemainingDays, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RenewLoyaltyCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal dPLUValue As Double, ByVal szCardNo As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bCheckOnly As Boolean, ByVal bAllowNonExpiredCard As Boolean, ByVal bAddRemainingDays As Boolean, ByVal userState As Object)
            ' The RenewLoyaltyCard delegate is assigned only on the first asynchronous call.
            If (Me.RenewLoyaltyCardOperationCompleted Is Nothing) Then
                ' Binds the handler that raises RenewLoyaltyCardCompleted.
                Me.RenewLoyaltyCardOperationCompleted = AddressOf Me.OnRenewLoyaltyCardOperationCompleted
            End If
            ' Keeps the ten values in the order of the blocking RenewLoyaltyCard call, including
            ' the three Boolean flags, whose positions are easy to swap by mistake.
            Me.InvokeAsync("RenewLoyaltyCard", New Object() {szKey, lClerkID, dPLUValue, szCardNo, iDay, iMonth, iYear, bCheckOnly, bAllowNonExpiredCard, bAddRemainingDays}, Me.RenewLoyaltyCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous renewal request ends.
        ''' </summary>
        Private Sub OnRenewLoyaltyCardOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when RenewLoyaltyCardCompleted has no subscriber.
            If (Not (Me.RenewLoyaltyCardCompletedEvent) Is Nothing) Then
                ' Converts the callback argument to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RenewLoyaltyCardCompleted with the results array, error, cancelled flag
                ' and original userState.
                RaiseEvent RenewLoyaltyCardCompleted(Me, New RenewLoyaltyCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/AddNewCard", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewCard(ByVal szKey As String, ByVal lClerkID As Long, ByVal lCustomer As Long, ByVal szCardNo As String, ByVal dPLUValue As Double, ByVal lUsedSchemeNo As Long, ByVal szSignUpCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As cCardRec
            ' Sends ten values, among them two Long identifiers, lCustomer and lUsedSchemeNo, and
            ' a sign-up code string. The issue date again travels as three integers.
            Dim results() As Object = Me.Invoke("AddNewCard", New Object() {szKey, lClerkID, lCustomer, szCardNo, dPLUValue, lUsedSchemeNo, szSignUpCode, iDay, iMonth, iYear})
            ' Element 0 becomes cCardRec, the record returned for the new card.
            Return CType(results(0),cCardRec)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNewCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal lCustomer As Long, ByVal szCardNo As String, ByVal dPLUValue As Double, ByVal lUsedSchemeNo As Long, ByVal szSignUpCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            ' The short overload adds a Nothing user state and forwards.
            Me.AddNewCardAsync(szKey, lClerkID, lCustomer, szCardNo, dPLUValue, lUsedSchemeNo, szSignUpCode, iDay, iMonth, iYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNewCardAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal lCustomer As Long, ByVal szCardNo As String, ByVal dPLUValue As Double, ByVal lUsedSchemeNo As Long, ByVal szSignUpCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            ' The AddNewCard delegate is created once per proxy instance.
            If (Me.AddNewCardOperationCompleted Is Nothing) Then
                ' Points at the private AddNewCard completion handler.
                Me.AddNewCardOperationCompleted = AddressOf Me.OnAddNewCardOperationCompleted
            End If
            ' The ten values must follow the blocking AddNewCard order. lClerkID and lCustomer are
            ' both Long, so swapping them would not be caught when the code compiles.
            Me.InvokeAsync("AddNewCard", New Object() {szKey, lClerkID, lCustomer, szCardNo, dPLUValue, lUsedSchemeNo, szSignUpCode, iDay, iMonth, iYear}, Me.AddNewCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler for the asynchronous AddNewCard request.
        ''' </summary>
        Private Sub OnAddNewCardOperationCompleted(ByVal arg As Object)
            ' Returns early if AddNewCardCompleted has no subscriber.
            If (Not (Me.AddNewCardCompletedEvent) Is Nothing) Then
                ' The cast exposes the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in AddNewCardCompletedEventArgs. Subscribers must check Error
                ' before using the card record.
                RaiseEvent AddNewCardCompleted(Me, New AddNewCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/GetMandatoryFields", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMandatoryFields(ByVal szKey As String, ByVal eType As eNumMandatoryType) As cGetMandatoryFieldsResult
            ' eType is an enum value, which XML serialization writes as its member name, not as
            ' its underlying number.
            Dim results() As Object = Me.Invoke("GetMandatoryFields", New Object() {szKey, eType})
            ' The reply at index 0 is converted to cGetMandatoryFieldsResult.
            Return CType(results(0),cGetMandatoryFieldsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMandatoryFieldsAsync(ByVal szKey As String, ByVal eType As eNumMandatoryType)
            ' Forwards the key and enum with a Nothing user state.
            Me.GetMandatoryFieldsAsync(szKey, eType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMandatoryFieldsAsync(ByVal szKey As String, ByVal eType As eNumMandatoryType, ByVal userState As Object)
            ' The GetMandatoryFields delegate is assigned lazily, as for the other operations.
            If (Me.GetMandatoryFieldsOperationCompleted Is Nothing) Then
                ' Binds the handler that raises GetMandatoryFieldsCompleted.
                Me.GetMandatoryFieldsOperationCompleted = AddressOf Me.OnGetMandatoryFieldsOperationCompleted
            End If
            ' Two values are sent in the order szKey then eType.
            Me.InvokeAsync("GetMandatoryFields", New Object() {szKey, eType}, Me.GetMandatoryFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous GetMandatoryFields request.
        ''' </summary>
        Private Sub OnGetMandatoryFieldsOperationCompleted(ByVal arg As Object)
            ' Nothing is built or raised without a subscriber.
            If (Not (Me.GetMandatoryFieldsCompletedEvent) Is Nothing) Then
                ' Converts the callback argument for typed access.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetMandatoryFieldsCompleted with the base class's results and status.
                RaiseEvent GetMandatoryFieldsCompleted(Me, New GetMandatoryFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PosLinkAddTransactionDetails", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkAddTransactionDetails(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long) As cServiceCallResult
            ' The attribute on arrBuff makes the byte array travel as base64 text. For example, 3
            ' bytes become 4 characters and 10 bytes become 16. lDataLength is sent as its own
            ' value and is not compared with arrBuff.Length here, so both reach the service as
            ' given.
            Dim results() As Object = Me.Invoke("PosLinkAddTransactionDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo})
            ' The reply at index 0 is converted to cServiceCallResult.
            Return CType(results(0),cServiceCallResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosLinkAddTransactionDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long)
            ' Forwards all nine values with a Nothing user state. This overload's arrBuff carries
            ' no attribute, but the operation name selects the blocking method's message shape.
            Me.PosLinkAddTransactionDetailsAsync(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PosLinkAddTransactionDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal userState As Object)
            ' The PosLinkAddTransactionDetails delegate is created on first use only.
            If (Me.PosLinkAddTransactionDetailsOperationCompleted Is Nothing) Then
                ' Binds the handler that raises PosLinkAddTransactionDetailsCompleted.
                Me.PosLinkAddTransactionDetailsOperationCompleted = AddressOf Me.OnPosLinkAddTransactionDetailsOperationCompleted
            End If
            ' The buffer, length, delete flag and session number follow the date and file name in
            ' the same positions as the blocking call, so the server pairs each upload with its
            ' session as sent.
            Me.InvokeAsync("PosLinkAddTransactionDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo}, Me.PosLinkAddTransactionDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous transaction-details upload.
        ''' </summary>
        Private Sub OnPosLinkAddTransactionDetailsOperationCompleted(ByVal arg As Object)
            ' Returns without work when PosLinkAddTransactionDetailsCompleted has no subscriber.
            If (Not (Me.PosLinkAddTransactionDetailsCompletedEvent) Is Nothing) Then
                ' The cast gives access to results and status.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The upload's outcome, including any transport error, reaches subscribers only
                ' through these event arguments.
                RaiseEvent PosLinkAddTransactionDetailsCompleted(Me, New PosLinkAddTransactionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://loyaltyservice.example/PosLinkAddTransactionDetailsV2", RequestNamespace:="http://loyaltyservice.example/", ResponseNamespace:="http://loyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkAddTransactionDetailsV2(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal iCompresseType As Integer) As cServiceCallResult
            ' Differs from the first upload call only by the trailing iCompresseType integer and
            ' its own operation name. The buffer is still sent as base64, and this method does not
            ' compress it.
            Dim results() As Object = Me.Invoke("PosLinkAddTransactionDetailsV2", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, iCompresseType})
            ' Element 0 is converted to cServiceCallResult, as in the first upload call.
            Return CType(results(0),cServiceCallResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PosLinkAddTransactionDetailsV2Async(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal iCompresseType As Integer)
            ' Forwards ten values, including iCompresseType, with a Nothing user state.
            Me.PosLinkAddTransactionDetailsV2Async(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, iCompresseType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PosLinkAddTransactionDetailsV2Async(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal iCompresseType As Integer, ByVal userState As Object)
            ' The V2 upload keeps its own completion delegate, separate from the first upload
            ' operation's.
            If (Me.PosLinkAddTransactionDetailsV2OperationCompleted Is Nothing) Then
                ' The delegate is bound to OnPosLinkAddTransactionDetailsV2OperationCompleted on
                ' this instance.
                Me.PosLinkAddTransactionDetailsV2OperationCompleted = AddressOf Me.OnPosLinkAddTransactionDetailsV2OperationCompleted
            End If
            ' Ten values go in the V2 order, with iCompresseType last. The request runs without
            ' blocking, and userState is handed back in the completion arguments.
            Me.InvokeAsync("PosLinkAddTransactionDetailsV2", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, iCompresseType}, Me.PosLinkAddTransactionDetailsV2OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
