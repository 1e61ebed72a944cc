' Implements a SOAP client for a web-orders service, plus the data classes that its messages map
' to. A caller can use a synchronous method, which blocks in Invoke and casts the first returned
' object to the result class. Or it can use the matching Async method, which starts InvokeAsync
' with a cached completion delegate and later raises a Completed event carrying the results,
' error, cancel flag and user state. Request values travel as an object array whose order must
' match the operation's parameter list. XmlSerializer fills the result classes by matching
' response element names to public property names. Each Async overload and its completion handler
' share one lazily bound delegate field, and CancelAsync finds a pending call by the user state
' object given to its Async call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate handed to InvokeAsync for SetOrdersPolled. It stays
        ''' Nothing until the first async call binds it to OnSetOrdersPolledOperationCompleted, and
        ''' later calls reuse the same delegate instead of creating a new one.
        ''' </summary>
        Private SetOrdersPolledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for AddPaymentAsync, filled lazily the same way. The Async
        ''' overload checks it for Nothing before every InvokeAsync, so clearing it only makes the
        ''' next call bind it again.
        ''' </summary>
        Private AddPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for PollWebOrdersAsync. It points at
        ''' OnPollWebOrdersOperationCompleted once the first asynchronous poll starts.
        ''' </summary>
        Private PollWebOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for CalcAdjustmentsAsync, created on first use.
        ''' </summary>
        Private CalcAdjustmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the async call that takes no service parameters, created
        ''' on first use like the others.
        ''' </summary>
        Private ReceiveDeliverooOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised by OnGetWebOrdersForCustomerOperationCompleted. Handlers receive the raw results,
        ''' error, cancel flag and user state wrapped in GetWebOrdersForCustomerCompletedEventArgs.
        ''' </summary>
        Public Event GetWebOrdersForCustomerCompleted As GetWebOrdersForCustomerCompletedEventHandler
        
        ''' <summary>
        ''' Raised once a SetOrdersPolledAsync call finishes, fails or is cancelled. If no handler
        ''' is attached when the call completes, the outcome is dropped.
        ''' </summary>
        Public Event SetOrdersPolledCompleted As SetOrdersPolledCompletedEventHandler
        
        ''' <summary>
        ''' Signals the end of an AddPaymentAsync call. A failed request shows up in the event's
        ''' error property, not as an exception at the call site, so handlers need to check it
        ''' before using any result.
        ''' </summary>
        Public Event AddPaymentCompleted As AddPaymentCompletedEventHandler
        
        ''' <summary>
        ''' Signals the end of a PollWebOrdersAsync call. The echoed user state lets a handler tell
        ''' overlapping polls apart.
        ''' </summary>
        Public Event PollWebOrdersCompleted As PollWebOrdersCompletedEventHandler
        
        ''' <summary>
        ''' Signals the end of a CalcAdjustmentsAsync call, with the same four pieces of outcome as
        ''' the other events.
        ''' </summary>
        Public Event CalcAdjustmentsCompleted As CalcAdjustmentsCompletedEventHandler
        
        ''' <summary>
        ''' Signals the end of the async call that takes no service parameters.
        ''' </summary>
        Public Event ReceiveDeliverooOrderCompleted As ReceiveDeliverooOrderCompletedEventHandler
        
        ''' <summary>
        ''' Completion callback that turns the base class's InvokeCompletedEventArgs into
        ''' operation-specific event arguments and raises GetWebOrdersForCustomerCompleted. The base
        ''' class runs it after the response has been read or the request has failed.
        ''' </summary>
        Private Sub OnGetWebOrdersForCustomerOperationCompleted(ByVal arg As Object)
            ' GetWebOrdersForCustomerCompletedEvent is the hidden backing delegate that Visual
            ' Basic creates for the event. Testing it for Nothing skips building event arguments
            ' when nobody is subscribed.
            If (Not (Me.GetWebOrdersForCustomerCompletedEvent) Is Nothing) Then
                ' The argument is typed Object because SendOrPostCallback takes Object.
                ' InvokeAsync passes an InvokeCompletedEventArgs, so the cast holds for calls
                ' started through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, with the return value first. It is
                ' passed on unopened, together with Error, Cancelled and the caller's UserState.
                RaiseEvent GetWebOrdersForCustomerCompleted(Me, New GetWebOrdersForCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous SetOrdersPolled call. The attribute fixes the SOAP action and the request
        ''' and response namespaces. With literal use and wrapped style, the four arguments become
        ''' child elements of a SetOrdersPolled element. The action, namespaces and parameter names
        ''' therefore have to match the service's description, or the server cannot bind the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tellerio-systems.co.uk/WebOrdersAPI/SetOrdersPolled", RequestNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOrdersPolled(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szIDNos As String) As cSetOrdersPolledResult
            ' Invoke serializes the array in order against this method's parameter list, sends it,
            ' and blocks until the response arrives. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("SetOrdersPolled", New Object() {szToken, sLocation, iTerminalNo, szIDNos})
            ' Element 0 of the returned array is the operation's return value, cast here to
            ' cSetOrdersPolledResult.
            Return CType(results(0),cSetOrdersPolledResult)
        End Function
        
        ''' <summary>
        ''' Overload that starts the call with Nothing as user state, which the completed event then
        ''' reports as its UserState.
        ''' </summary>
        Public Overloads Sub SetOrdersPolledAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szIDNos As String)
            Me.SetOrdersPolledAsync(szToken, sLocation, iTerminalNo, szIDNos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SetOrdersPolled without blocking: the request runs in the background and
        ''' OnSetOrdersPolledOperationCompleted is called when it ends. userState comes back
        ''' unchanged in the completed event and is the key CancelAsync uses. The base class rejects
        ''' a non-Nothing user state that is still held by another pending call.
        ''' </summary>
        Public Overloads Sub SetOrdersPolledAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szIDNos As String, ByVal userState As Object)
            ' Lazy binding of the completion delegate. The check is not locked, so two threads can
            ' both reach the assignment, and each then stores a delegate to the same handler.
            If (Me.SetOrdersPolledOperationCompleted Is Nothing) Then
                Me.SetOrdersPolledOperationCompleted = AddressOf Me.OnSetOrdersPolledOperationCompleted
            End If
            ' Arguments are packed in the same order as in the synchronous SetOrdersPolled. The
            ' base class looks that method up by the name in the first argument and serializes the
            ' array against its parameter list.
            Me.InvokeAsync("SetOrdersPolled", New Object() {szToken, sLocation, iTerminalNo, szIDNos}, Me.SetOrdersPolledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SetOrdersPolled. It wraps the base-class arguments and raises
        ''' SetOrdersPolledCompleted, doing nothing when no handler is attached.
        ''' </summary>
        Private Sub OnSetOrdersPolledOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetOrdersPolledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOrdersPolledCompleted(Me, New SetOrdersPolledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous AddPayment call with the same SOAP settings as the other operations. The
        ''' customer, order and media numbers go out as 64-bit integers and the amount as an
        ''' xs:double. A value such as 0.1 is therefore carried as the nearest binary double, not as
        ''' an exact decimal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tellerio-systems.co.uk/WebOrdersAPI/AddPayment", RequestNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPayment(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lCustomerNo As Long, ByVal lOrderNo As Long, ByVal lMediaNo As Long, ByVal dValue As Double) As cAddPaymentResult
            ' Argument order must stay token, location, terminal, customer, order, media, value,
            ' matching the parameter list. Swapping two of the Long values would still compile and
            ' send, but would post the payment against the wrong numbers.
            Dim results() As Object = Me.Invoke("AddPayment", New Object() {szToken, szLocation, iTerminalNo, lCustomerNo, lOrderNo, lMediaNo, dValue})
            ' The first element of the results is the cAddPaymentResult returned by the service.
            Return CType(results(0),cAddPaymentResult)
        End Function
        
        ''' <summary>
        ''' Starts AddPayment in the background with no user state.
        ''' </summary>
        Public Overloads Sub AddPaymentAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lCustomerNo As Long, ByVal lOrderNo As Long, ByVal lMediaNo As Long, ByVal dValue As Double)
            Me.AddPaymentAsync(szToken, szLocation, iTerminalNo, lCustomerNo, lOrderNo, lMediaNo, dValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background AddPayment whose completed event reports the outcome along with userState. A
        ''' caller issuing several payments at once can pass a distinct state object to each to tell
        ''' them apart.
        ''' </summary>
        Public Overloads Sub AddPaymentAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lCustomerNo As Long, ByVal lOrderNo As Long, ByVal lMediaNo As Long, ByVal dValue As Double, ByVal userState As Object)
            If (Me.AddPaymentOperationCompleted Is Nothing) Then
                Me.AddPaymentOperationCompleted = AddressOf Me.OnAddPaymentOperationCompleted
            End If
            ' The method name string is how the base class finds the synchronous AddPayment's
            ' attribute and parameter list. Renaming that method without changing this string
            ' would break the async path.
            Me.InvokeAsync("AddPayment", New Object() {szToken, szLocation, iTerminalNo, lCustomerNo, lOrderNo, lMediaNo, dValue}, Me.AddPaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddPaymentCompleted from the base-class completion arguments when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnAddPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPaymentCompleted(Me, New AddPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous poll for web orders. The reference date goes as separate day, month and year
        ''' integers plus a day span, and the order type and status filters as enums that
        ''' XmlSerializer writes by member name. The wait seconds, last POS error text and POS GUID
        ''' go as ordinary parameters. The call blocks the thread until the server answers; if that
        ''' takes longer than the client's Timeout property allows, Invoke fails with a
        ''' WebException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tellerio-systems.co.uk/WebOrdersAPI/PollWebOrders", RequestNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollWebOrders(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPosGUID As String) As cPollWebOrdersResult
            ' Twelve values in declaration order. Day, month and year are not checked here, so an
            ' impossible date such as day 31 of month 2 is sent as given.
            Dim results() As Object = Me.Invoke("PollWebOrders", New Object() {szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, iWaitSeconds, szLastPosError, szPosGUID})
            ' The returned cPollWebOrdersResult carries any error block, the order records and the
            ' in-progress count.
            Return CType(results(0),cPollWebOrdersResult)
        End Function
        
        ''' <summary>
        ''' Starts a poll in the background with no user state.
        ''' </summary>
        Public Overloads Sub PollWebOrdersAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPosGUID As String)
            Me.PollWebOrdersAsync(szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, iWaitSeconds, szLastPosError, szPosGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background poll that keeps the calling thread free while waiting for the answer. The
        ''' result comes back through PollWebOrdersCompleted with the given userState.
        ''' </summary>
        Public Overloads Sub PollWebOrdersAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPosGUID As String, ByVal userState As Object)
            If (Me.PollWebOrdersOperationCompleted Is Nothing) Then
                Me.PollWebOrdersOperationCompleted = AddressOf Me.OnPollWebOrdersOperationCompleted
            End If
            ' The same twelve arguments, in the same order, as the synchronous PollWebOrders.
            Me.InvokeAsync("PollWebOrders", New Object() {szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, iWaitSeconds, szLastPosError, szPosGUID}, Me.PollWebOrdersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PollWebOrdersCompleted with the poll's results, error, cancel flag and user state
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnPollWebOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.PollWebOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PollWebOrdersCompleted(Me, New PollWebOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous CalcAdjustments. Besides scalar values it sends two arrays, the transaction
        ''' items and the adjustments to check, each serialized as a list of child elements under
        ''' its parameter element. The time of day goes as separate hour and minute integers beside
        ''' the day, month and year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tellerio-systems.co.uk/WebOrdersAPI/CalcAdjustments", RequestNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalcAdjustments(ByVal szToken As String, ByVal szLocation As String, ByVal arrItems() As cWebTransItem, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrCheckAdjustments() As cUseAdjustMent, ByVal iCovers As Integer, ByVal szLoyCardNo As String) As cCalcAdjustmentsResult
            ' Eleven values in declaration order: token, location, items array, day, month, year,
            ' hour, minute, adjustments array, covers and loyalty card number.
            Dim results() As Object = Me.Invoke("CalcAdjustments", New Object() {szToken, szLocation, arrItems, iDay, iMonth, iYear, iHour, iMin, arrCheckAdjustments, iCovers, szLoyCardNo})
            ' Element 0 is the cCalcAdjustmentsResult produced by the service.
            Return CType(results(0),cCalcAdjustmentsResult)
        End Function
        
        ''' <summary>
        ''' Starts CalcAdjustments in the background with no user state.
        ''' </summary>
        Public Overloads Sub CalcAdjustmentsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal arrItems() As cWebTransItem, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrCheckAdjustments() As cUseAdjustMent, ByVal iCovers As Integer, ByVal szLoyCardNo As String)
            Me.CalcAdjustmentsAsync(szToken, szLocation, arrItems, iDay, iMonth, iYear, iHour, iMin, arrCheckAdjustments, iCovers, szLoyCardNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background CalcAdjustments with a caller-chosen user state, echoed in
        ''' CalcAdjustmentsCompleted.
        ''' </summary>
        Public Overloads Sub CalcAdjustmentsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal arrItems() As cWebTransItem, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal arrCheckAdjustments() As cUseAdjustMent, ByVal iCovers As Integer, ByVal szLoyCardNo As String, ByVal userState As Object)
            If (Me.CalcAdjustmentsOperationCompleted Is Nothing) Then
                Me.CalcAdjustmentsOperationCompleted = AddressOf Me.OnCalcAdjustmentsOperationCompleted
            End If
            ' This argument list duplicates the synchronous call's. Adding or reordering a
            ' parameter there requires the same change here, or the values would be serialized
            ' against the wrong parameters.
            Me.InvokeAsync("CalcAdjustments", New Object() {szToken, szLocation, arrItems, iDay, iMonth, iYear, iHour, iMin, arrCheckAdjustments, iCovers, szLoyCardNo}, Me.CalcAdjustmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CalcAdjustmentsCompleted when a handler is subscribed.
        ''' </summary>
        Private Sub OnCalcAdjustmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalcAdjustmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalcAdjustmentsCompleted(Me, New CalcAdjustmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous call that takes no service parameters and returns a cResult. With wrapped
        ''' style, the request element is sent with no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tellerio-systems.co.uk/WebOrdersAPI/ReceiveDeliverooOrder", RequestNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", ResponseNamespace:="http://tellerio-systems.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveDeliverooOrder() As cResult
            ' New Object(-1) {} creates a zero-length array, because a Visual Basic array bound
            ' gives the highest index and -1 means no elements. It matches the empty parameter
            ' list.
            Dim results() As Object = Me.Invoke("ReceiveDeliverooOrder", New Object(-1) {})
            ' The returned cResult has its two strings set from the response, or left Nothing
            ' where the response omits them.
            Return CType(results(0),cResult)
        End Function
        
        ''' <summary>
        ''' Starts the parameterless call in the background with no user state.
        ''' </summary>
        Public Overloads Sub ReceiveDeliverooOrderAsync()
            Me.ReceiveDeliverooOrderAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of the parameterless call, with userState echoed in its completed event.
        ''' </summary>
        Public Overloads Sub ReceiveDeliverooOrderAsync(ByVal userState As Object)
            If (Me.ReceiveDeliverooOrderOperationCompleted Is Nothing) Then
                Me.ReceiveDeliverooOrderOperationCompleted = AddressOf Me.OnReceiveDeliverooOrderOperationCompleted
            End If
            ' Like the synchronous form, it sends a zero-length argument array.
            Me.InvokeAsync("ReceiveDeliverooOrder", New Object(-1) {}, Me.ReceiveDeliverooOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completed event for the parameterless call when a handler is attached.
        ''' </summary>
        Private Sub OnReceiveDeliverooOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceiveDeliverooOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceiveDeliverooOrderCompleted(Me, New ReceiveDeliverooOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight through to the base CancelAsync, which cancels the pending call started
        ''' with the same userState. Because it is declared Shadows rather than Overrides, a call
        ''' made through a SoapHttpClientProtocol variable goes straight to the base method, which
        ''' here has the same effect.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before reaching the Uri constructor, which would
            ' otherwise throw on it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException,
            ' which this function does not catch.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default. Compare returns 0 when the host
            ' matches localhost with case ignored, so LOCALHOST also qualifies.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Result record with an error flag, error text and two 64-bit record counts. XmlSerializer
    ''' maps each public property to an element of the same name in the service namespace, so these
    ''' property names are the wire names and renaming one breaks the mapping. The private fields
    ''' are only storage, and the Serializable attribute lets binary serialization copy them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class PopulateJournalForWebOrdersResult
        
        ''' <summary>
        ''' The backing fields start as False, Nothing and 0, which is what a caller sees for any
        ''' element missing from the response.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_lRecordsDoneField As Long
        
        Private m_lRecordsFoundField As Long
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_lRecordsDone() As Long
            Get
                Return Me.m_lRecordsDoneField
            End Get
            Set
                Me.m_lRecordsDoneField = value
            End Set
        End Property
        
        Public Property m_lRecordsFound() As Long
            Get
                Return Me.m_lRecordsFoundField
            End Get
            Set
                Me.m_lRecordsFoundField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two-string result returned by the parameterless call. occurred_at is kept as text and never
    ''' parsed into a Date here, so callers that need a time must parse it themselves.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class cResult
        
        Private occurred_atField As String
        
        Private statusField As String
        
        Public Property occurred_at() As String
            Get
                Return Me.occurred_atField
            End Get
            Set
                Me.occurred_atField = value
            End Set
        End Property
        
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adjustment entry sent inside the arrCheckAdjustments array of CalcAdjustments. It holds a
    ''' 64-bit adjustment number, a Double value, a description and an integer quantity. Number
    ''' properties left unset still go out as 0, so on the wire they look the same as explicit
    ''' zeros.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class cUseAdjustMent
        
        Private m_lAdjustmentNoField As Long
        
        Private m_dUserVal1Field As Double
        
        Private m_szDescField As String
        
        Private m_iQtyField As Integer
        
        Public Property m_lAdjustmentNo() As Long
            Get
                Return Me.m_lAdjustmentNoField
            End Get
            Set
                Me.m_lAdjustmentNoField = value
            End Set
        End Property
        
        Public Property m_dUserVal1() As Double
            Get
                Return Me.m_dUserVal1Field
            End Get
            Set
                Me.m_dUserVal1Field = value
            End Set
        End Property
        
        Public Property m_szDesc() As String
            Get
                Return Me.m_szDescField
            End Get
            Set
                Me.m_szDescField = value
            End Set
        End Property
        
        Public Property m_iQty() As Integer
            Get
                Return Me.m_iQtyField
            End Get
            Set
                Me.m_iQtyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Poll response holding an error block, the array of order records and a count of web orders
    ''' in progress. Either reference property can be Nothing when the response omits it, so a
    ''' caller should test m_objError and m_arrRecs before use. An empty records element gives a
    ''' zero-length array, which is a different case from a missing one.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class cPollWebOrdersResult
        
        Private m_objErrorField As cErrorResult
        
        Private m_arrRecsField() As cWebOrderRec
        
        ''' <summary>
        ''' This count comes from the service separately from m_arrRecs, and nothing here keeps it
        ''' equal to that array's length.
        ''' </summary>
        Private m_iWebOrdersInProgressField As Integer
        
        Public Property m_objError() As cErrorResult
            Get
                Return Me.m_objErrorField
            End Get
            Set
                Me.m_objErrorField = value
            End Set
        End Property
        
        Public Property m_arrRecs() As cWebOrderRec()
            Get
                Return Me.m_arrRecsField
            End Get
            Set
                Me.m_arrRecsField = value
            End Set
        End Property
        
        Public Property m_iWebOrdersInProgress() As Integer
            Get
                Return Me.m_iWebOrdersInProgressField
            End Get
            Set
                Me.m_iWebOrdersInProgressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Error block inside a poll result: a failure flag, its message, and a separate invalid-token
    ''' flag that a caller can branch on without parsing the message text.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class cErrorResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        Private m_bInvalidTokenField As Boolean
        
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        Public Property m_bInvalidToken() As Boolean
            Get
                Return Me.m_bInvalidTokenField
            End Get
            Set
                Me.m_bInvalidTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One web order as returned by a poll. It holds identifiers, contact and address text,
    ''' delivery and order dates, money totals, several enum-typed states, and nested arrays of
    ''' detail, payment, adjustment, voucher and footer records. Each public property is an XML
    ''' element of the same name. Enum properties are read by member name, so a response value that
    ''' matches no member makes deserialization of the whole poll result fail.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tellerio-systems.co.uk/WebOrdersAPI/")>  _
    Public Class cWebOrderRec
        
        Private m_lIDField As Long
        
        Private m_lCustomerIDField As Long
        
        Private m_lOrderNoField As Long
        
        Private m_szNameField As String
        
        Private m_szCompanyNameField As String
        
        Private m_szAddress1Field As String
        
        Private m_szAddress2Field As String
        
        Private m_szAddress3Field As String
        
        Private m_szAddress4Field As String
        
        Private m_szPostCodeField As String
        
        Private m_szPhoneField As String
        
        Private m_szEmailField As String
        
        ''' <summary>
        ''' Date properties stay at Date.MinValue when their element is missing, because
        ''' XmlSerializer only sets properties that appear in the response.
        ''' </summary>
        Private m_dtDeliveryDateField As Date
        
        ''' <summary>
        ''' The delivery window bounds are kept as strings, not times, so comparing or sorting them
        ''' by time needs parsing first.
        ''' </summary>
        Private m_szDelTimeFromField As String
        
        Private m_szDelTimeToField As String
        
        Private m_eProdStageField As eProductionStage
        
        Private m_ePaidByField As ePaidBy
        
        ''' <summary>
        ''' The four totals are Doubles, so sums built from them carry binary rounding. Nothing in
        ''' this class ties gross, discount, VAT and net to each other.
        ''' </summary>
        Private m_dTotalGrossField As Double
        
        Private m_dTotalDiscField As Double
        
        Private m_dTotalVatField As Double
        
        Private m_dTotalNetField As Double
        
        Private m_eNumOrderTypeField As eOrderType
        
        Private m_eNumOrderStatusField As eOrderStatus
        
        Private m_szDeliveryInstructionsField As String
        
        Private m_dDistanceFromLocationField As Double
        
        Private m_eRecordSourceField As eRecordSource
        
        Private m_lTableNoField As Long
        
        Private m_szLoyaltyCardNoField As String
        
        Private m_bPayOnCollectionDeliveryField As Boolean
        
        ''' <summary>
        ''' Each nested array is Nothing when its element is absent and zero-length when present but
        ''' empty, so code walking an order's lines should expect both.
        ''' </summary>
        Private m_arrDetailsField() As cWebOrderDetailRec
        
        Private m_arrPaymentsField() As cWebOrderPaymentsRec
        
        Private m_arrAdjustmentsField() As cWebOrderAdjustmentRec
        
        Private m_arrVouchersField() As cWebOrderVouchersRec
        
        Private m_eReceiptPrintedStatusField As ePrintOrderStatus
        
        Private m_bIsTrainingField As Boolean
        
        Private m_iTillNoPolledField As Integer
        
        Private m_iCoversField As Integer
        
        Private m_dTipsField As Double
        
        Private m_bConfirmOnPOSField As Boolean
        
        Private m_eAcceptStatusField As eNumAcceptStatus
        
        Private m_szRefField As String
        
        ''' <summary>
        ''' Two footer arrays share the element type cWebOrderFooterRec and are told apart only by
        ''' element name, so swapping the property names would swap their data.
        ''' </summary>
        Private m_arrFooterDetailsField() As cWebOrderFooterRec
        
        Private m_arrKPFooterDetailsField() As cWebOrderFooterRec
        
        Private m_dMinCookingTimeMinsField As Double
        
        ''' <summary>
        ''' An Integer holding flags; its bits are not interpreted anywhere in this class.
        ''' </summary>
        Private m_iWebOrderNamePrintFlagsField As Integer
        
        Private m_iTillNoForSalesField As Integer
        
        Private m_iSeatingAreaField As Integer
        
        Private m_iPriceLevelField As Integer
        
        Private m_iPagerNoField As Integer
        
        Private m_szDisplayOrderNoField As String
        
        Private m_bResendToPosField As Boolean
        
        Private m_eCanceledStatusField As eNumCanceledStatus
        
        Private m_szFeedBackIDField As String
        
        ''' <summary>
        ''' The order date and a separate Integer order time arrive as distinct properties, and this
        ''' class does not combine them.
        ''' </summary>
        Private m_dtOrderDateField As Date
        
        Private m_iOrderTimeField As Integer
        
        Private m_dtReceivedDateField As Date
        
        Private m_szAppGUIDField As String
        
        Private m_dtConfirmAtField As Date
        
        Private m_bAsapOrderField As Boolean
        
        Private m_bTabletLessField As Boolean
        
        Public Property m_lID() As Long
            Get
                Return Me.m_lIDField
            End Get
            Set
                Me.m_lIDField = value
            End Set
        End Property
        
        Public Property m_lCustomerID() As Long
            Get
                Return Me.m_lCustomerIDField
            End Get
            Set
                Me.m_lCustomerIDField = value
            End Set
        End Property
        
        Public Property m_lOrderNo() As Long
            Get
                Return Me.m_lOrderNoField
            End Get
            Set
                Me.m_lOrderNoField = value
            End Set
        End Property
        
        Public Property m_szName() As String
            Get
                Return Me.m_szNameField
            End Get
            Set
                Me.m_szNameField = value
            End Set
        End Property
        
        Public Property m_szCompanyName() As String
            Get
                Return Me.m_szCompanyNameField
            End Get
            Set
                Me.m_szCompanyNameField = value
            End Set
        End Property
        
        Public Property m_szAddress1() As String
            Get
                Return Me.m_szAddress1Field
            End Get
            Set
                Me.m_szAddress1Field = value
            End Set
        End Property
        
        Public Property m_szAddress2() As String
            Get
                Return Me.m_szAddress2Field
            End Get
            Set
                Me.m_szAddress2Field = value
            End Set
        End Property
        
        Public Property m_szAddress3() As String
            Get
                Return Me.m_szAddress3Field
            End Get
            Set
                Me.m_szAddress3Field = value
            End Set
        End Property
        
        Public Property m_szAddress4() As String
            Get
                Return Me.m_szAddress4Field
            End Get
            Set
                Me.m_szAddress4Field = value
            End Set
        End Property
        
        Public Property m_szPostCode() As String
            Get
                Return Me.m_szPostCodeField
            End Get
            Set
                Me.m_szPostCodeField = value
            End Set
        End Property
        
        Public Property m_szPhone() As String
            Get
                Return Me.m_szPhoneField
            End Get
            Set
                Me.m_szPhoneField = value
            End Set
        End Property
        
        Public Property m_szEmail() As String
            Get
                Return Me.m_szEmailField
            End Get
            Set
                Me.m_szEmailField = value
            End Set
        End Property
        
        Public Property m_dtDeliveryDate() As Date
            Get
                Return Me.m_dtDeliveryDateField
            End Get
            Set
                Me.m_dtDeliveryDateField = value
            End Set
        End Property
        
        Public Property m_szDelTimeFrom() As String
            Get
                Return Me.m_szDelTimeFromField
            End Get
            Set
                Me.m_szDelTimeFromField = value
            End Set
        End Property
        
        Public Property m_szDelTimeTo() As String
            Get
                Return Me.m_szDelTimeToField
            End Get
            Set
                Me.m_szDelTimeToField = value
            End Set
        End Property
        
        Public Property m_eProdStage() As eProductionStage
            Get
                Return Me.m_eProdStageField
            End Get
            Set
                Me.m_eProdStageField = value
            End Set
        End Property
        
        Public Property m_ePaidBy() As ePaidBy
            Get
                Return Me.m_ePaidByField
            End Get
            Set
                Me.m_ePaidByField = value
            End Set
        End Property
        
        Public Property m_dTotalGross() As Double
            Get
                Return Me.m_dTotalGrossField
            End Get
            Set
                Me.m_dTotalGrossField = value
            End Set
        End Property
        
        Public Property m_dTotalDisc() As Double
            Get
                Return Me.m_dTotalDiscField
            End Get
            Set
                Me.m_dTotalDiscField = value
            End Set
        End Property
        
        Public Property m_dTotalVat() As Double
            Get
                Return Me.m_dTotalVatField
            End Get
            Set
                Me.m_dTotalVatField = value
            End Set
        End Property
        
        Public Property m_dTotalNet() As Double
            Get
                Return Me.m_dTotalNetField
            End Get
            Set
                Me.m_dTotalNetField = value
            End Set
        End Property
        
        Public Property m_eNumOrderType() As eOrderType
            Get
                Return Me.m_eNumOrderTypeField
            End Get
            Set
                Me.m_eNumOrderTypeField = value
            End Set
        End Property
        
        Public Property m_eNumOrderStatus() As eOrderStatus
            Get
                Return Me.m_eNumOrderStatusField
            End Get
            Set
                Me.m_eNumOrderStatusField = value
            End Set
        End Property
        
        Public Property m_szDeliveryInstructions() As String
            Get
                Return Me.m_szDeliveryInstructionsField
            End Get
            Set
                Me.m_szDeliveryInstructionsField = value
            End Set
        End Property
        
        Public Property m_dDistanceFromLocation() As Double
            Get
                Return Me.m_dDistanceFromLocationField
            End Get
            Set
                Me.m_dDistanceFromLocationField = value
            End Set
        End Property
        
        Public Property m_eRecordSource() As eRecordSource
            Get
                Return Me.m_eRecordSourceField
            End Get
            Set
                Me.m_eRecordSourceField = value
            End Set
        End Property
        
        Public Property m_lTableNo() As Long
            Get
                Return Me.m_lTableNoField
            End Get
            Set
                Me.m_lTableNoField = value
            End Set
        End Property
        
        Public Property m_szLoyaltyCardNo() As String
            Get
                Return Me.m_szLoyaltyCardNoField
            End Get
            Set
                Me.m_szLoyaltyCardNoField = value
            End Set
        End Property
        
        Public Property m_bPayOnCollectionDelivery() As Boolean
            Get
                Return Me.m_bPayOnCollectionDeliveryField
            End Get
            Set
                Me.m_bPayOnCollectionDeliveryField = value
            End Set
        End Property
        
        Public Property m_arrDetails() As cWebOrderDetailRec()
            Get
                Return Me.m_arrDetailsField
            End Get
            Set
                Me.m_arrDetailsField = value
            End Set
        End Property
        
        Public Property m_arrPayments() As cWebOrderPaymentsRec()
            Get
                Return Me.m_arrPaymentsField
            End Get
            Set
                Me.m_arrPaymentsField = value
            End Set
        End Property
        
        Public Property m_arrAdjustments() As cWebOrderAdjustmentRec()
            Get
                Return Me.m_arrAdjustmentsField
            End Get
            Set
                Me.m_arrAdjustmentsField = value
            End Set
        End Property
        
        Public Property m_arrVouchers() As cWebOrderVouchersRec()
            Get
                Return Me.m_arrVouchersField
            End Get
            Set
                Me.m_arrVouchersField = value
            End Set
        End Property
        
        Public Property m_eReceiptPrintedStatus() As ePrintOrderStatus
            Get
                Return Me.m_eReceiptPrintedStatusField
            End Get
            Set
                Me.m_eReceiptPrintedStatusField = value
            End Set
        End Property
        
        Public Property m_bIsTraining() As Boolean
            Get
                Return Me.m_bIsTrainingField
            End Get
            Set
                Me.m_bIsTrainingField = value
            End Set
        End Property
        
        Public Property m_iTillNoPolled() As Integer
            Get
                Return Me.m_iTillNoPolledField
            End Get
            Set
                Me.m_iTillNoPolledField = value
            End Set
        End Property
        
        Public Property m_iCovers() As Integer
            Get
                Return Me.m_iCoversField
            End Get
            Set
                Me.m_iCoversField = value
            End Set
        End Property
        
        Public Property m_dTips() As Double
            Get
                Return Me.m_dTipsField
            End Get
            Set
                Me.m_dTipsField = value
            End Set
        End Property
        
        Public Property m_bConfirmOnPOS() As Boolean
            Get
                Return Me.m_bConfirmOnPOSField
            End Get
            Set
                Me.m_bConfirmOnPOSField = value
            End Set
        End Property
        
        Public Property m_eAcceptStatus() As eNumAcceptStatus
            Get
                Return Me.m_eAcceptStatusField
            End Get
            Set
                Me.m_eAcceptStatusField = value
            End Set
        End Property
        
        Public Property m_szRef() As String
            Get
                Return Me.m_szRefField
            End Get
            Set
                Me.m_szRefField = value
            End Set
        End Property
        
        Public Property m_arrFooterDetails() As cWebOrderFooterRec()
            Get
                Return Me.m_arrFooterDetailsField
            End Get
            Set
                Me.m_arrFooterDetailsField = value
            End Set
        End Property
        
        Public Property m_arrKPFooterDetails() As cWebOrderFooterRec()
            Get
                Return Me.m_arrKPFooterDetailsField
            End Get
            Set
                Me.m_arrKPFooterDetailsField = value
            End Set
        End Property
        
        Public Property m_dMinCookingTimeMins() As Double
            Get
                Return Me.m_dMinCookingTimeMinsField
            End Get
            Set
                Me.m_dMinCookingTimeMinsField = value
            End Set
        End Property
        
        Public Property m_iWebOrderNamePrintFlags() As Integer
            Get
                Return Me.m_iWebOrderNamePrintFlagsField
            End Get
            Set
                Me.m_iWebOrderNamePrintFlagsField = value
            End Set
        End Property
        
        Public Property m_iTillNoForSales() As Integer
            Get
                Return Me.m_iTillNoForSalesField
            End Get
            Set
                Me.m_iTillNoForSalesField = value
            End Set
        End Property
        
        Public Property m_iSeatingArea() As Integer
            Get
                Return Me.m_iSeatingAreaField
            End Get
            Set
                Me.m_iSeatingAreaField = value
            End Set
        End Property
        
        Public Property m_iPriceLevel() As Integer
            Get
                Return Me.m_iPriceLevelField
            End Get
            Set
                Me.m_iPriceLevelField = value
            End Set
        End Property
        
        Public Property m_iPagerNo() As Integer
            Get
                Return Me.m_iPagerNoField
            End Get
            Set
                Me.m_iPagerNoField = value
            End Set
        End Property
        
        Public Property m_szDisplayOrderNo() As String
            Get
                Return Me.m_szDisplayOrderNoField
            End Get
            Set
                Me.m_szDisplayOrderNoField = value
            End Set
        End Property
        
        Public Property m_bResendToPos() As Boolean
            Get
                Return Me.m_bResendToPosField
            End Get
            Set
                Me.m_bResendToPosField = value
            End Set
        End Property
        
        Public Property m_eCanceledStatus() As eNumCanceledStatus
            Get
                Return Me.m_eCanceledStatusField
            End Get
            Set
                Me.m_eCanceledStatusField = value
            End Set
        End Property
        
        Public Property m_szFeedBackID() As String
            Get
                Return Me.m_szFeedBackIDField
            End Get
            Set
                Me.m_szFeedBackIDField = value
            End Set
        End Property
        
        Public Property m_dtOrderDate() As Date
            Get
                Return Me.m_dtOrderDateField
            End Get
            Set
                Me.m_dtOrderDateField = value
            End Set
        End Property
        
        Public Property m_iOrderTime() As Integer
            Get
                Return Me.m_iOrderTimeField
            End Get
            Set
                Me.m_iOrderTimeField = value
            End Set
        End Property
        
        Public Property m_dtReceivedDate() As Date
            Get
                Return Me.m_dtReceivedDateField
            End Get
            Set
                Me.m_dtReceivedDateField = value
            End Set
        End Property
        
        Public Property m_szAppGUID() As String
            Get
                Return Me.m_szAppGUIDField
            End Get
            Set
                Me.m_szAppGUIDField = value
            End Set
        End Property
        
        Public Property m_dtConfirmAt() As Date
            Get
                Return Me.m_dtConfirmAtField
            End Get
            Set
                Me.m_dtConfirmAtField = value
            End Set
        End Property
        
        Public Property m_bAsapOrder() As Boolean
            Get
                Return Me.m_bAsapOrderField
            End Get
            Set
                Me.m_bAsapOrderField = value
            End Set
        End Property
        
        Public Property m_bTabletLess() As Boolean
            Get
                Return Me.m_bTabletLessField
            End Get
            Set
                Me.m_bTabletLessField = value
            End Set
        End Property
    End Class
    
End Namespace
