' Client-side proxy calls for a SOAP web service that places, cancels and retrieves orders, lists,
' checks and uses vouchers, and switches a terminal's poll mode, all sent through the base
' SoapHttpClientProtocol. A blocking function packs its arguments into an object array in
' signature order, calls Invoke with the operation name and casts element zero of the reply to a
' typed result. Where a paired Async method exists, it either forwards with a Nothing user state
' or lazily stores a completion delegate and calls InvokeAsync. A private handler then unwraps
' InvokeCompletedEventArgs and raises the matching Completed event. Each completion delegate lives
' in an instance field shared by every asynchronous call of that operation on one proxy object,
' and an event with no handler attached at completion time drops its result.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts AddOrderV2 without blocking; the outcome arrives later through
        ''' AddOrderV2Completed, with userState carried back so a caller placing several orders at
        ''' once can match each reply to its request. Nothing is validated here: dates travel as
        ''' separate day, month and year integers and times as integers, so an impossible
        ''' combination is passed through unchanged.
        ''' </summary>
        Public Overloads Sub AddOrderV2Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer, ByVal userState As Object)
            ' The delegate is created on the first call and kept in the field, so later calls
            ' reuse one instance; it has to be set before InvokeAsync, which takes it as the
            ' completion callback.
            If (Me.AddOrderV2OperationCompleted Is Nothing) Then
                Me.AddOrderV2OperationCompleted = AddressOf Me.OnAddOrderV2OperationCompleted
            End If
            ' The name string selects the attributed method of that name in this class, and that
            ' method's signature and attributes govern serialization, so the array must list
            ' values in exactly its parameter order; swapping two integers would compile and send
            ' wrong values silently. userState is not part of the message and is handed back
            ' untouched.
            Me.InvokeAsync("AddOrderV2", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags}, Me.AddOrderV2OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Called by the base protocol when the request finishes, posted through the
        ''' synchronization context captured by InvokeAsync, so in a UI application the event is
        ''' raised on the thread that started the call.
        ''' </summary>
        Private Sub OnAddOrderV2OperationCompleted(ByVal arg As Object)
            ' AddOrderV2CompletedEvent is the backing field Visual Basic generates for the
            ' AddOrderV2Completed event; it is Nothing when no handler is attached, and then the
            ' reply, including any error, is discarded without notice.
            If (Not (Me.AddOrderV2CompletedEvent) Is Nothing) Then
                ' The callback argument is the InvokeCompletedEventArgs built by the base class;
                ' its Results array holds the return value at element zero when the call
                ' succeeded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied across so a handler can tell a SOAP fault,
                ' transport failure or cancellation from success before reading the result; on
                ' this path failures are reported through the args rather than thrown.
                RaiseEvent AddOrderV2Completed(Me, New AddOrderV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking call: Invoke sends the HTTP request and waits, holding the calling thread until
        ''' the reply arrives or the protocol's Timeout elapses. The attribute fixes the SOAPAction
        ''' value and wraps the parameters, as literal document-style XML, in an element named after
        ''' the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/CancelOrder", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CancelOrder(ByVal szToken As String, ByVal szLocation As String, ByVal lOrderNo As Long) As cCancelOrderResult
            ' Each array entry becomes a child element of the wrapper, in order; a SOAP fault
            ' returned by the service surfaces here as a SoapException instead of a result object.
            Dim results() As Object = Me.Invoke("CancelOrder", New Object() {szToken, szLocation, lOrderNo})
            ' With no ByRef parameters the reply array has a single element, the return value; an
            ' empty or nil result element comes back as Nothing, so the cast can return Nothing
            ' rather than failing.
            Return CType(results(0), cCancelOrderResult)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so replies from overlapping calls made through this
        ''' overload cannot be told apart in the completed event.
        ''' </summary>
        Public Overloads Sub CancelOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal lOrderNo As Long)
            Me.CancelOrderAsync(szToken, szLocation, lOrderNo, Nothing)
        End Sub

        ''' <summary>
        ''' The userState given here comes back in CancelOrderCompletedEventArgs, letting a handler
        ''' map each reply to the order number it asked to cancel.
        ''' </summary>
        Public Overloads Sub CancelOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal lOrderNo As Long, ByVal userState As Object)
            ' The field is shared by all CancelOrder calls on this proxy instance, so it is filled
            ' once and reused.
            If (Me.CancelOrderOperationCompleted Is Nothing) Then
                Me.CancelOrderOperationCompleted = AddressOf Me.OnCancelOrderOperationCompleted
            End If
            ' Only token, location and order number go in the message; the outcome is read from
            ' the cCancelOrderResult inside the event args, since this method returns nothing.
            Me.InvokeAsync("CancelOrder", New Object() {szToken, szLocation, lOrderNo}, Me.CancelOrderOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for CancelOrder; the result is held nowhere else, so without a
        ''' subscriber to CancelOrderCompleted it is lost.
        ''' </summary>
        Private Sub OnCancelOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded in that order to the event
                ' args constructor.
                RaiseEvent CancelOrderCompleted(Me, New CancelOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the AddOrderV2Async argument list in the same positions plus a trailing display
        ''' order number, forty parameters in all. The photo bytes are marked base64Binary, so they
        ''' travel as base64 text that is about a third larger: a 300000-byte photo becomes 400000
        ''' characters inside its element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/AddOrderV3", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AddOrderV3(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer, ByVal szDisplayOrderNo As String) As cAddOrderResult
            ' Forty entries matching the forty parameters; adding or removing a parameter means
            ' changing the signature, this array and both async overloads together, or the async
            ' calls will serialize against a mismatched list.
            Dim results() As Object = Me.Invoke("AddOrderV3", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags, szDisplayOrderNo})
            ' Returns cAddOrderResult, the same result type that AAA_AddDummyOrder returns.
            Return CType(results(0), cAddOrderResult)
        End Function

        ''' <summary>
        ''' Forwards every argument unchanged with userState Nothing; because the long list is
        ''' written out again here, any reordering of the synchronous signature must be mirrored in
        ''' this call.
        ''' </summary>
        Public Overloads Sub AddOrderV3Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer, ByVal szDisplayOrderNo As String)
            Me.AddOrderV3Async(szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags, szDisplayOrderNo, Nothing)
        End Sub

        ''' <summary>
        ''' This overload's own parameters carry no XML attributes, yet the photo array is still
        ''' sent as base64, because serialization follows the attributed AddOrderV3 method named in
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub AddOrderV3Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer, ByVal szDisplayOrderNo As String, ByVal userState As Object)
            ' Set once per proxy instance and reused by every later AddOrderV3 asynchronous call.
            If (Me.AddOrderV3OperationCompleted Is Nothing) Then
                Me.AddOrderV3OperationCompleted = AddressOf Me.OnAddOrderV3OperationCompleted
            End If
            ' Must list the same forty values in the same order as the synchronous AddOrderV3,
            ' with userState kept outside the array.
            Me.InvokeAsync("AddOrderV3", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags, szDisplayOrderNo}, Me.AddOrderV3OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises AddOrderV3Completed with the typed args only when at least one handler is
        ''' attached at the moment the reply arrives.
        ''' </summary>
        Private Sub OnAddOrderV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.AddOrderV3CompletedEvent) Is Nothing) Then
                ' The cast is to the base-class args type; the typed wrapper is built on the next
                ' line.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddOrderV3Completed(Me, New AddOrderV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Requests vouchers for one customer at a location on a given date. The date parameters
        ''' here run year, month, day, the reverse of the day, month, year order used by the order
        ''' and voucher-code calls, so positional arguments are easy to transpose without any
        ''' compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/ListVouchers", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListVouchers(ByVal szToken As String, ByVal szLocation As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer) As cListVouchersResult
            ' Values go out in year, month, day order to match the signature above.
            Dim results() As Object = Me.Invoke("ListVouchers", New Object() {szToken, szLocation, lCustomerNo, iYear, iMonth, iDay})
            ' The element-zero cast returns cListVouchersResult, or Nothing if the reply carried
            ' no result.
            Return CType(results(0), cListVouchersResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing, for callers that never run two voucher
        ''' listings at once.
        ''' </summary>
        Public Overloads Sub ListVouchersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer)
            Me.ListVouchersAsync(szToken, szLocation, lCustomerNo, iYear, iMonth, iDay, Nothing)
        End Sub

        ''' <summary>
        ''' Keeps the year, month, day order of the synchronous method; userState is returned in
        ''' ListVouchersCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub ListVouchersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal userState As Object)
            If (Me.ListVouchersOperationCompleted Is Nothing) Then
                Me.ListVouchersOperationCompleted = AddressOf Me.OnListVouchersOperationCompleted
            End If
            ' The callback stored just above is passed as the completion delegate.
            Me.InvokeAsync("ListVouchers", New Object() {szToken, szLocation, lCustomerNo, iYear, iMonth, iDay}, Me.ListVouchersOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Unwraps the base completion args into ListVouchersCompletedEventArgs for subscribers of
        ''' ListVouchersCompleted.
        ''' </summary>
        Private Sub OnListVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListVouchersCompleted(Me, New ListVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends twenty-one values with the time given as day, month, year, hour, minute, and
        ''' returns cAddOrderResult like AddOrderV3. The JSON parameter is an ordinary string to the
        ''' XML serializer, so characters such as angle brackets and ampersands are escaped in
        ''' transit and restored on the other side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/AAA_AddDummyOrder", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AAA_AddDummyOrder(ByVal szToken As String, ByVal szLocation As String, ByVal szOrderID As String, ByVal bCancel As Boolean, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lTestPluNo As Long, ByVal szWebOrderDisplayNo As String, ByVal iItemsToGenerate As Integer, ByVal iMediaNo As Integer, ByVal dTipAmount As Double, ByVal bItemsWithBreakdown As Boolean, ByVal bItemsWithKPs As Boolean, ByVal szDeliverooJSON As String, ByVal bCommit As Boolean, ByVal lAdjustment As Long, ByVal iCovers As Integer, ByVal bV2Api As Boolean) As cAddOrderResult
            ' The array order here must match the twenty-one parameters exactly; several adjacent
            ' booleans and integers would accept a swap silently.
            Dim results() As Object = Me.Invoke("AAA_AddDummyOrder", New Object() {szToken, szLocation, szOrderID, bCancel, iDay, iMonth, iYear, iHour, iMin, lTestPluNo, szWebOrderDisplayNo, iItemsToGenerate, iMediaNo, dTipAmount, bItemsWithBreakdown, bItemsWithKPs, szDeliverooJSON, bCommit, lAdjustment, iCovers, bV2Api})
            ' Element zero of the reply holds the cAddOrderResult.
            Return CType(results(0), cAddOrderResult)
        End Function

        ''' <summary>
        ''' Forwards all twenty-one values with userState Nothing.
        ''' </summary>
        Public Overloads Sub AAA_AddDummyOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szOrderID As String, ByVal bCancel As Boolean, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lTestPluNo As Long, ByVal szWebOrderDisplayNo As String, ByVal iItemsToGenerate As Integer, ByVal iMediaNo As Integer, ByVal dTipAmount As Double, ByVal bItemsWithBreakdown As Boolean, ByVal bItemsWithKPs As Boolean, ByVal szDeliverooJSON As String, ByVal bCommit As Boolean, ByVal lAdjustment As Long, ByVal iCovers As Integer, ByVal bV2Api As Boolean)
            Me.AAA_AddDummyOrderAsync(szToken, szLocation, szOrderID, bCancel, iDay, iMonth, iYear, iHour, iMin, lTestPluNo, szWebOrderDisplayNo, iItemsToGenerate, iMediaNo, dTipAmount, bItemsWithBreakdown, bItemsWithKPs, szDeliverooJSON, bCommit, lAdjustment, iCovers, bV2Api, Nothing)
        End Sub

        ''' <summary>
        ''' Same argument list as the synchronous method plus userState, which is returned in
        ''' AAA_AddDummyOrderCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub AAA_AddDummyOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szOrderID As String, ByVal bCancel As Boolean, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lTestPluNo As Long, ByVal szWebOrderDisplayNo As String, ByVal iItemsToGenerate As Integer, ByVal iMediaNo As Integer, ByVal dTipAmount As Double, ByVal bItemsWithBreakdown As Boolean, ByVal bItemsWithKPs As Boolean, ByVal szDeliverooJSON As String, ByVal bCommit As Boolean, ByVal lAdjustment As Long, ByVal iCovers As Integer, ByVal bV2Api As Boolean, ByVal userState As Object)
            ' Created on first use and reused by later AAA_AddDummyOrder asynchronous calls on
            ' this instance.
            If (Me.AAA_AddDummyOrderOperationCompleted Is Nothing) Then
                Me.AAA_AddDummyOrderOperationCompleted = AddressOf Me.OnAAA_AddDummyOrderOperationCompleted
            End If
            ' Serialization follows the synchronous AAA_AddDummyOrder signature, so this array has
            ' to stay in its order.
            Me.InvokeAsync("AAA_AddDummyOrder", New Object() {szToken, szLocation, szOrderID, bCancel, iDay, iMonth, iYear, iHour, iMin, lTestPluNo, szWebOrderDisplayNo, iItemsToGenerate, iMediaNo, dTipAmount, bItemsWithBreakdown, bItemsWithKPs, szDeliverooJSON, bCommit, lAdjustment, iCovers, bV2Api}, Me.AAA_AddDummyOrderOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the reply to AAA_AddDummyOrderCompleted subscribers, if any.
        ''' </summary>
        Private Sub OnAAA_AddDummyOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.AAA_AddDummyOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AAA_AddDummyOrderCompleted(Me, New AAA_AddDummyOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same twelve parameters and the same cCheckVoucherCodeResult return type as
        ''' UseVoucherCode; only the operation name differs, so a wrong name in the attribute or in
        ''' the Invoke string would call the other operation without any compile error. The time
        ''' goes as day, month, year, hour, minute, and the basket as an array of cWebTransItem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/CheckVoucherCode", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckVoucherCode(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String) As cCheckVoucherCodeResult
            ' The operation name string must agree with the attribute's action; the items array is
            ' serialized as a nested list of item elements.
            Dim results() As Object = Me.Invoke("CheckVoucherCode", New Object() {szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo})
            ' The reply is cast to cCheckVoucherCodeResult.
            Return CType(results(0), cCheckVoucherCodeResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub CheckVoucherCodeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String)
            Me.CheckVoucherCodeAsync(szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo, Nothing)
        End Sub

        ''' <summary>
        ''' userState returns in CheckVoucherCodeCompletedEventArgs, so a caller checking several
        ''' codes can tell which reply belongs to which code.
        ''' </summary>
        Public Overloads Sub CheckVoucherCodeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String, ByVal userState As Object)
            If (Me.CheckVoucherCodeOperationCompleted Is Nothing) Then
                Me.CheckVoucherCodeOperationCompleted = AddressOf Me.OnCheckVoucherCodeOperationCompleted
            End If
            ' Sends the same twelve values in the same order as the synchronous call.
            Me.InvokeAsync("CheckVoucherCode", New Object() {szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo}, Me.CheckVoucherCodeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises CheckVoucherCodeCompleted only if a handler is attached when the reply arrives.
        ''' </summary>
        Private Sub OnCheckVoucherCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckVoucherCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckVoucherCodeCompleted(Me, New CheckVoucherCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same parameters and result type as CheckVoucherCode; what differs is only the operation
        ''' name, so both the SOAPAction in the attribute and the Invoke string must say
        ''' UseVoucherCode for this call to reach the intended operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/UseVoucherCode", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UseVoucherCode(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String) As cCheckVoucherCodeResult
            ' Identical array layout to CheckVoucherCode, so the same argument values can be sent
            ' to either operation.
            Dim results() As Object = Me.Invoke("UseVoucherCode", New Object() {szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo})
            ' The result comes back as cCheckVoucherCodeResult even though the operation is
            ' UseVoucherCode.
            Return CType(results(0), cCheckVoucherCodeResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub UseVoucherCodeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String)
            Me.UseVoucherCodeAsync(szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo, Nothing)
        End Sub

        ''' <summary>
        ''' userState is carried back in UseVoucherCodeCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub UseVoucherCodeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal szVoucherCode As String, ByVal iCovers As Integer, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrItems() As cWebTransItem, ByVal szLoyCardNo As String, ByVal userState As Object)
            If (Me.UseVoucherCodeOperationCompleted Is Nothing) Then
                Me.UseVoucherCodeOperationCompleted = AddressOf Me.OnUseVoucherCodeOperationCompleted
            End If
            ' The name UseVoucherCode here picks the synchronous method whose signature drives
            ' serialization.
            Me.InvokeAsync("UseVoucherCode", New Object() {szToken, szLocation, szVoucherCode, iCovers, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, arrItems, szLoyCardNo}, Me.UseVoucherCodeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The event args type is UseVoucherCodeCompletedEventArgs, separate from the
        ''' CheckVoucherCode one, although both operations return the same result type.
        ''' </summary>
        Private Sub OnUseVoucherCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.UseVoucherCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UseVoucherCodeCompleted(Me, New UseVoucherCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends a terminal number and a start flag, returning cPollResult; bStart goes out as a
        ''' plain XML boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/SetPollMode", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetPollMode(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bStart As Boolean) As cPollResult
            ' Four values in signature order.
            Dim results() As Object = Me.Invoke("SetPollMode", New Object() {szToken, szLocation, iTerminalNo, bStart})
            ' Element zero of the reply holds the cPollResult.
            Return CType(results(0), cPollResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub SetPollModeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bStart As Boolean)
            Me.SetPollModeAsync(szToken, szLocation, iTerminalNo, bStart, Nothing)
        End Sub

        ''' <summary>
        ''' userState returns in SetPollModeCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub SetPollModeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bStart As Boolean, ByVal userState As Object)
            If (Me.SetPollModeOperationCompleted Is Nothing) Then
                Me.SetPollModeOperationCompleted = AddressOf Me.OnSetPollModeOperationCompleted
            End If
            ' Uses the delegate prepared above as the completion callback.
            Me.InvokeAsync("SetPollMode", New Object() {szToken, szLocation, iTerminalNo, bStart}, Me.SetPollModeOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Forwards the reply to SetPollModeCompleted subscribers, if any.
        ''' </summary>
        Private Sub OnSetPollModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetPollModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetPollModeCompleted(Me, New SetPollModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' In wrapped style each parameter name becomes the element name in the request, so the
        ''' location argument goes out as sLocation, not szLocation as in the other calls; renaming
        ''' it to match them would change the XML sent. The start date is day, month, year plus
        ''' iDaysSpan, and the order-type and status values are sent whatever bIgnoreOrderStatus
        ''' holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/GetWebOrders", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetWebOrders(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal lOrderNo As Long, ByVal bIgnoreOrderStatus As Boolean) As cGetWebOrdersResult
            ' Eleven values in signature order; the two enum values are serialized by their member
            ' names.
            Dim results() As Object = Me.Invoke("GetWebOrders", New Object() {szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, lOrderNo, bIgnoreOrderStatus})
            ' Returns cGetWebOrdersResult, the same type GetWebOrdersForCustomer returns.
            Return CType(results(0), cGetWebOrdersResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetWebOrdersAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal lOrderNo As Long, ByVal bIgnoreOrderStatus As Boolean)
            Me.GetWebOrdersAsync(szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, lOrderNo, bIgnoreOrderStatus, Nothing)
        End Sub

        ''' <summary>
        ''' Same eleven arguments plus userState, which comes back in
        ''' GetWebOrdersCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetWebOrdersAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal lOrderNo As Long, ByVal bIgnoreOrderStatus As Boolean, ByVal userState As Object)
            If (Me.GetWebOrdersOperationCompleted Is Nothing) Then
                Me.GetWebOrdersOperationCompleted = AddressOf Me.OnGetWebOrdersOperationCompleted
            End If
            ' Serialization follows the synchronous GetWebOrders signature, including the
            ' sLocation element name.
            Me.InvokeAsync("GetWebOrders", New Object() {szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, lOrderNo, bIgnoreOrderStatus}, Me.GetWebOrdersOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises GetWebOrdersCompleted only while a handler is attached.
        ''' </summary>
        Private Sub OnGetWebOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetWebOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWebOrdersCompleted(Me, New GetWebOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes only a token, customer number and order number, with no location argument, and
        ''' returns the same cGetWebOrdersResult as GetWebOrders.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weborders.example/WebOrdersAPI/GetWebOrdersForCustomer", RequestNamespace:="http://weborders.example/WebOrdersAPI/", ResponseNamespace:="http://weborders.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetWebOrdersForCustomer(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal lOrderNo As Long) As cGetWebOrdersResult
            ' Three values in signature order.
            Dim results() As Object = Me.Invoke("GetWebOrdersForCustomer", New Object() {szToken, lCustomerNo, lOrderNo})
            ' The reply is cast to cGetWebOrdersResult.
            Return CType(results(0), cGetWebOrdersResult)
        End Function

        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetWebOrdersForCustomerAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal lOrderNo As Long)
            Me.GetWebOrdersForCustomerAsync(szToken, lCustomerNo, lOrderNo, Nothing)
        End Sub

        ''' <summary>
        ''' userState is handed to InvokeAsync and returned with the completion.
        ''' </summary>
        Public Overloads Sub GetWebOrdersForCustomerAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal lOrderNo As Long, ByVal userState As Object)
            If (Me.GetWebOrdersForCustomerOperationCompleted Is Nothing) Then
                Me.GetWebOrdersForCustomerOperationCompleted = AddressOf Me.OnGetWebOrdersForCustomerOperationCompleted
            End If
            ' The delegate passed here is the OnGetWebOrdersForCustomerOperationCompleted method
            ' assigned just above on first use.
            Me.InvokeAsync("GetWebOrdersForCustomer", New Object() {szToken, lCustomerNo, lOrderNo}, Me.GetWebOrdersForCustomerOperationCompleted, userState)
        End Sub

    End Class

End Namespace
