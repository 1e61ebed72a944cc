' Makes a remote point-of-sale SOAP service callable from client code. Each remote operation gets
' a blocking method that packs its arguments into an array, sends them through the base class
' Invoke and casts the first reply slot to the result type. Each operation also gets two Async
' overloads that start the same exchange with InvokeAsync and later raise a matching Completed
' event from a private handler. The endpoint address comes from application settings in the
' constructor. Two shadowed properties and one flag turn the process's default credentials on for
' a localhost endpoint on a port of 1024 or above, and off again when the address later moves off
' such a host, unless a caller set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkConnectService
    
    ''' <summary>
    ''' The binding name and namespace here must agree with the service description the server
    ''' publishes, because every method below builds its SOAP action and its request and response
    ''' namespaces under the same namespace. DebuggerStepThrough makes the debugger step over these
    ''' members instead of into them, so a break inside a call lands in the caller's code.
    ''' DesignerCategory("code") opens the class in the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkServiceSoap", [Namespace]:="http://pos-provider.example/PosLinkService/")>  _
    Public Class PosLinkService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for StopServerAsync. It stays Nothing until the first async call,
        ''' and that same delegate instance is then reused for every later call. Each field from
        ''' here to the last callback field has this role for the operation in its name, and only
        ''' that operation's state-taking Async overload reads or writes it.
        ''' </summary>
        Private StopServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Status2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private LongPollRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LongPollResponseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearCacheOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetKioskOrdersListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetKioskOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PayTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrintersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateLoyaltyCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrinterGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMediasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PrintReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateClerkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionFromOrderTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConnectedClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PingTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseClientOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means the current credential choice came from the constructor's localhost rule
        ''' rather than from a caller. The Url setter only undoes default credentials while this is
        ''' False. The UseDefaultCredentials setter makes it True, so a caller's choice is then left
        ''' alone by any later address change.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Loads the endpoint from the application settings, then picks the credential mode. For a
        ''' localhost address on port 1024 or above, default credentials go on and stay open to
        ''' being undone by a later Url change. For any other address, the mode is frozen as if a
        ''' caller had set it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter, so the local-to-remote check
            ' runs here as well. If the base Url is still Nothing at this point, that check sees
            ' no local previous address and changes nothing. A malformed settings value makes the
            ' Uri parse in IsLocalFileSystemWebService throw here, at construction.
            Me.Url = My.MySettings.Default.PosLink_PosLinkConnectService_PosLinkService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets the explicit flag to True.
                ' That is why the next line must follow it and put the flag back to False.
                ' Swapping the two lines would make the localhost default look like a caller's
                ' choice, and a later move to a remote host would keep sending default
                ' credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint, UseDefaultCredentials keeps the base class value, and the
                ' flag is set as though a caller had chosen it. As a result, a later move to any
                ' other address never changes the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that switching endpoints can undo the localhost credential
        ''' default. Reads return the base value unchanged.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, nobody set
                ' credentials explicitly, and the new address is not local. For example, if the
                ' constructor loaded a localhost address on port 8080 and turned defaults on,
                ' assigning a remote host name turns them off. Assigning a localhost address on
                ' port 9000 keeps them on. Assigning a localhost address on port 80 also turns
                ' them off, because port 80 is below 1024 and so does not count as local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly rather than through the shadowed setter,
                    ' so the explicit flag stays False. Nothing in this class turns defaults back
                    ' on, so moving back to a localhost address afterwards leaves them off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base value is replaced only after the check, because the check needs the old
                ' address still held in MyBase.Url to compare against the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment from a caller is recorded as explicit.
        ''' That stops the Url setter from overriding the caller's choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Outside the constructor, nothing sets this flag back to False. After one
                ' assignment, even of the value already in effect, the Url setter never changes
                ' credentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per Async call when the reply, a fault or a cancellation comes back.
        ''' StopServer and ClearCache report through plain AsyncCompletedEventArgs because they
        ''' return nothing. The other events carry an args object built from the call's results
        ''' array together with the error, cancellation flag and caller state. Handlers should check
        ''' Error and Cancelled before reading any result. An event with no handler attached drops
        ''' its completion unread.
        ''' </summary>
        Public Event StopServerCompleted As StopServerCompletedEventHandler
        
        Public Event StatusCompleted As StatusCompletedEventHandler
        
        Public Event Status2Completed As Status2CompletedEventHandler
        
        Public Event LongPollRequestCompleted As LongPollRequestCompletedEventHandler
        
        Public Event LongPollResponseCompleted As LongPollResponseCompletedEventHandler
        
        Public Event InitCompleted As InitCompletedEventHandler
        
        Public Event LogonCompleted As LogonCompletedEventHandler
        
        Public Event ClearCacheCompleted As ClearCacheCompletedEventHandler
        
        Public Event AddOrderCompleted As AddOrderCompletedEventHandler
        
        Public Event UpdateOrderCompleted As UpdateOrderCompletedEventHandler
        
        Public Event ValidateOrderCompleted As ValidateOrderCompletedEventHandler
        
        Public Event GetTransactionCompleted As GetTransactionCompletedEventHandler
        
        Public Event GetTransactionListCompleted As GetTransactionListCompletedEventHandler
        
        Public Event GetKioskOrdersListCompleted As GetKioskOrdersListCompletedEventHandler
        
        Public Event GetKioskOrderCompleted As GetKioskOrderCompletedEventHandler
        
        Public Event PayTransactionCompleted As PayTransactionCompletedEventHandler
        
        Public Event AddVoucherCompleted As AddVoucherCompletedEventHandler
        
        Public Event GetPrintersCompleted As GetPrintersCompletedEventHandler
        
        Public Event ValidateLoyaltyCustomerCompleted As ValidateLoyaltyCustomerCompletedEventHandler
        
        Public Event GetPrinterGroupsCompleted As GetPrinterGroupsCompletedEventHandler
        
        Public Event GetMediasCompleted As GetMediasCompletedEventHandler
        
        Public Event PrintReceiptCompleted As PrintReceiptCompletedEventHandler
        
        Public Event ValidateClerkCompleted As ValidateClerkCompletedEventHandler
        
        Public Event GetOrderCompleted As GetOrderCompletedEventHandler
        
        Public Event GetTransactionFromOrderTypeCompleted As GetTransactionFromOrderTypeCompletedEventHandler
        
        Public Event ConnectedClientsCompleted As ConnectedClientsCompletedEventHandler
        
        Public Event PingTerminalCompleted As PingTerminalCompletedEventHandler
        
        Public Event CloseClientCompleted As CloseClientCompletedEventHandler
        
        ''' <summary>
        ''' The first argument is the SOAP action value and must match the server's operation.
        ''' Literal use with Wrapped style makes each parameter a child element of a wrapper element
        ''' named after the operation, and the element names come from the parameter names. Renaming
        ''' a parameter here therefore changes what goes on the wire, even though callers still
        ''' compile. Every other operation below uses the same settings with its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/StopServer", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub StopServer(ByVal szToken As String)
            ' The string selects which attributed method's metadata the base class uses, so it
            ' must equal this method's own name. The returned array is ignored because the
            ' operation has no result. A SOAP fault from the server surfaces here as an exception
            ' rather than as a value.
            Me.Invoke("StopServer", New Object() {szToken})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the state object. With this overload, a completion handler cannot tell
        ''' overlapping StopServer calls apart, and CancelAsync cannot target one of them by its
        ''' state.
        ''' </summary>
        Public Overloads Sub StopServerAsync(ByVal szToken As String)
            Me.StopServerAsync(szToken, Nothing)
        End Sub
        
        Public Overloads Sub StopServerAsync(ByVal szToken As String, ByVal userState As Object)
            ' The delegate is created on first use and cached, so repeated async calls do not
            ' allocate a new callback. It always points at the private handler below.
            If (Me.StopServerOperationCompleted Is Nothing) Then
                Me.StopServerOperationCompleted = AddressOf Me.OnStopServerOperationCompleted
            End If
            ' Returns at once. The base class runs the HTTP exchange in the background and calls
            ' the cached callback with an InvokeCompletedEventArgs when the call finishes, fails
            ' or is cancelled. userState goes back unchanged in that args object and is the key
            ' CancelAsync uses.
            Me.InvokeAsync("StopServer", New Object() {szToken}, Me.StopServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnStopServerOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that Visual Basic creates for the StopServerCompleted
            ' event. If no handler is attached, nothing is allocated and the outcome, including
            ' any error, is dropped.
            If (Not (Me.StopServerCompletedEvent) Is Nothing) Then
                ' The callback is typed as Object, so the cast is needed to reach Error, Cancelled
                ' and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancellation flag and the caller's state are forwarded.
                ' invokeArgs.Results is not used because this operation has no return value.
                RaiseEvent StopServerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for Status. The request carries only a company code and a session key, in that
        ''' order. Unlike most operations below, it takes no token or location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/Status", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Status(ByVal szCompanyCode As String, ByVal szSessionKey As String) As cStatusResult
            ' Neither string is checked here, so Nothing is handed to the serializer as is. The
            ' reply is deserialized into an array whose slot 0 holds the return value.
            Dim results() As Object = Me.Invoke("Status", New Object() {szCompanyCode, szSessionKey})
            ' CType throws InvalidCastException if slot 0 holds some other type, and returns
            ' Nothing if slot 0 is Nothing.
            Return CType(results(0),cStatusResult)
        End Function
        
        Public Overloads Sub StatusAsync(ByVal szCompanyCode As String, ByVal szSessionKey As String)
            ' Forwards to the state-taking overload with Nothing, so the callback setup lives in
            ' one place.
            Me.StatusAsync(szCompanyCode, szSessionKey, Nothing)
        End Sub
        
        Public Overloads Sub StatusAsync(ByVal szCompanyCode As String, ByVal szSessionKey As String, ByVal userState As Object)
            ' Creates the Status callback only once. If two threads race here, the delegate may be
            ' created twice, but both copies point to the same handler.
            If (Me.StatusOperationCompleted Is Nothing) Then
                Me.StatusOperationCompleted = AddressOf Me.OnStatusOperationCompleted
            End If
            ' The array is built in the same order as in the blocking Status. The base class maps
            ' these values to the method's parameters by position, not by name.
            Me.InvokeAsync("Status", New Object() {szCompanyCode, szSessionKey}, Me.StatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.StatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole results array rather than slot 0. The args object can then
                ' expose the cStatusResult next to Error, Cancelled and UserState, and a failed
                ' call does not index an empty array here.
                RaiseEvent StatusCompleted(Me, New StatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for Status2. It adds a location code, a terminal number and a POS location to the
        ''' two values that Status sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/Status2", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Status2(ByVal szCompanyCode As String, ByVal szSessionKey As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer) As cStatusResult
            ' iTerminalNo and iPosLocation are both Integer and sit next to each other, so
            ' swapping them still compiles but sends the wrong values. For example,
            ' Status2(company, key, location, 3, 1) sends terminal 3 at POS location 1.
            Dim results() As Object = Me.Invoke("Status2", New Object() {szCompanyCode, szSessionKey, szLocationCode, iTerminalNo, iPosLocation})
            ' Returns the same cStatusResult type as Status, so callers can handle both replies
            ' with one code path.
            Return CType(results(0),cStatusResult)
        End Function
        
        Public Overloads Sub Status2Async(ByVal szCompanyCode As String, ByVal szSessionKey As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer)
            Me.Status2Async(szCompanyCode, szSessionKey, szLocationCode, iTerminalNo, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub Status2Async(ByVal szCompanyCode As String, ByVal szSessionKey As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.Status2OperationCompleted Is Nothing) Then
                ' Status2 has its own cached callback, separate from the one for Status, so each
                ' completion reaches the matching event.
                Me.Status2OperationCompleted = AddressOf Me.OnStatus2OperationCompleted
            End If
            Me.InvokeAsync("Status2", New Object() {szCompanyCode, szSessionKey, szLocationCode, iTerminalNo, iPosLocation}, Me.Status2OperationCompleted, userState)
        End Sub
        
        Private Sub OnStatus2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Status2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Status2Completed, not StatusCompleted. Handlers attached for Status never
                ' see these replies.
                RaiseEvent Status2Completed(Me, New Status2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for LongPollRequest. The request carries its own user name and password as body
        ''' elements, separate from whatever HTTP credentials UseDefaultCredentials supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/LongPollRequest", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LongPollRequest(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal iTimeOutSeconds As Integer, ByVal szUserName As String, ByVal szPassword As String) As cLongPollRequestResult
            ' The blocking call holds the calling thread until the server answers. If
            ' iTimeOutSeconds is longer than the client's Timeout property, the client gives up
            ' first. For example, with the default Timeout of 100 seconds, a request with
            ' iTimeOutSeconds of 120 fails with a WebException at 100 seconds.
            Dim results() As Object = Me.Invoke("LongPollRequest", New Object() {szCompanyCode, szLocationCode, iTerminalNo, iPosLocation, iTimeOutSeconds, szUserName, szPassword})
            ' A server-side timeout still returns a normal cLongPollRequestResult. Only a
            ' transport failure or a SOAP fault comes back as an exception.
            Return CType(results(0),cLongPollRequestResult)
        End Function
        
        Public Overloads Sub LongPollRequestAsync(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal iTimeOutSeconds As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' The async form suits long polling, because the waiting happens off the calling
            ' thread and the result arrives through LongPollRequestCompleted.
            Me.LongPollRequestAsync(szCompanyCode, szLocationCode, iTerminalNo, iPosLocation, iTimeOutSeconds, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub LongPollRequestAsync(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal iTimeOutSeconds As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.LongPollRequestOperationCompleted Is Nothing) Then
                Me.LongPollRequestOperationCompleted = AddressOf Me.OnLongPollRequestOperationCompleted
            End If
            ' The seven values are sent in declaration order. The timeout goes fifth and the
            ' credentials go last, so changing the parameter list here also means changing this
            ' array.
            Me.InvokeAsync("LongPollRequest", New Object() {szCompanyCode, szLocationCode, iTerminalNo, iPosLocation, iTimeOutSeconds, szUserName, szPassword}, Me.LongPollRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnLongPollRequestOperationCompleted(ByVal arg As Object)
            If (Not (Me.LongPollRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised even when the poll timed out on the server. The handler tells a real
                ' result from an empty wait by inspecting the returned object, or by checking
                ' Error for transport failures.
                RaiseEvent LongPollRequestCompleted(Me, New LongPollRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for LongPollResponse. Its single parameter is a whole cPollInfo object that the
        ''' XML serializer writes out as nested elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/LongPollResponse", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LongPollResponse(ByVal objPollInfo As cPollInfo) As cLongPollRequestResult
            ' The array has one element, the poll object itself. Sending Nothing produces an empty
            ' or nil element, because no check happens here.
            Dim results() As Object = Me.Invoke("LongPollResponse", New Object() {objPollInfo})
            ' The return type is cLongPollRequestResult, the same type LongPollRequest returns, so
            ' both replies can be processed by the same code.
            Return CType(results(0),cLongPollRequestResult)
        End Function
        
        Public Overloads Sub LongPollResponseAsync(ByVal objPollInfo As cPollInfo)
            Me.LongPollResponseAsync(objPollInfo, Nothing)
        End Sub
        
        Public Overloads Sub LongPollResponseAsync(ByVal objPollInfo As cPollInfo, ByVal userState As Object)
            If (Me.LongPollResponseOperationCompleted Is Nothing) Then
                Me.LongPollResponseOperationCompleted = AddressOf Me.OnLongPollResponseOperationCompleted
            End If
            ' Any change the caller makes to objPollInfo after this call starts may race with its
            ' serialization in the background, so the object should not be changed until the event
            ' fires.
            Me.InvokeAsync("LongPollResponse", New Object() {objPollInfo}, Me.LongPollResponseOperationCompleted, userState)
        End Sub
        
        Private Sub OnLongPollResponseOperationCompleted(ByVal arg As Object)
            If (Not (Me.LongPollResponseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses LongPollResponseCompletedEventArgs, even though the result type is shared
                ' with LongPollRequest. The two operations report through separate events.
                RaiseEvent LongPollResponseCompleted(Me, New LongPollResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for Init. It takes a company code, an existing session value, a location and a
        ''' terminal number. Unlike the order and print operations, it has no token or POS location
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/Init", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Init(ByVal szCompanyCode As String, ByVal szExistingSession As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cInitResult
            ' szExistingSession is forwarded as given. An empty string and Nothing are both sent
            ' without any check here.
            Dim results() As Object = Me.Invoke("Init", New Object() {szCompanyCode, szExistingSession, szLocation, iTerminalNo})
            ' Returns a cInitResult, or Nothing if the reply slot was empty.
            Return CType(results(0),cInitResult)
        End Function
        
        Public Overloads Sub InitAsync(ByVal szCompanyCode As String, ByVal szExistingSession As String, ByVal szLocation As String, ByVal iTerminalNo As Integer)
            Me.InitAsync(szCompanyCode, szExistingSession, szLocation, iTerminalNo, Nothing)
        End Sub
        
        Public Overloads Sub InitAsync(ByVal szCompanyCode As String, ByVal szExistingSession As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            If (Me.InitOperationCompleted Is Nothing) Then
                Me.InitOperationCompleted = AddressOf Me.OnInitOperationCompleted
            End If
            ' The four values follow the order of the blocking Init exactly.
            Me.InvokeAsync("Init", New Object() {szCompanyCode, szExistingSession, szLocation, iTerminalNo}, Me.InitOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitOperationCompleted(ByVal arg As Object)
            If (Not (Me.InitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InitCompletedEventArgs receives the full results array along with the error
                ' state, so a failed Init still raises the event.
                RaiseEvent InitCompleted(Me, New InitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for Logon. The password is a plain string parameter, so it travels inside the
        ''' SOAP body, under whatever transport the endpoint address uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/Logon", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Logon(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String) As cLogonResult
            ' szAppGUID is a String, not a System.Guid, so no format check happens before sending.
            Dim results() As Object = Me.Invoke("Logon", New Object() {szCompanyCode, szUserName, szPassword, szAppGUID})
            ' Returns a cLogonResult. A rejected logon comes back as data inside this object
            ' unless the server raises a SOAP fault, in which case Invoke throws instead.
            Return CType(results(0),cLogonResult)
        End Function
        
        Public Overloads Sub LogonAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String)
            Me.LogonAsync(szCompanyCode, szUserName, szPassword, szAppGUID, Nothing)
        End Sub
        
        Public Overloads Sub LogonAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String, ByVal userState As Object)
            If (Me.LogonOperationCompleted Is Nothing) Then
                Me.LogonOperationCompleted = AddressOf Me.OnLogonOperationCompleted
            End If
            ' The credentials are captured in the argument array at this point, so changing the
            ' caller's variables afterwards does not affect the request in flight.
            Me.InvokeAsync("Logon", New Object() {szCompanyCode, szUserName, szPassword, szAppGUID}, Me.LogonOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogonOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with LogonCompletedEventArgs. Check Error first, because a transport
                ' failure leaves no logon result to read.
                RaiseEvent LogonCompleted(Me, New LogonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for ClearCache. It takes no parameters and returns nothing, so only a fault or a
        ''' transport error can report a problem.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/ClearCache", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ClearCache()
            ' New Object(-1) {} has an upper bound of -1, which means an array with zero elements.
            ' That matches the empty parameter list.
            Me.Invoke("ClearCache", New Object(-1) {})
        End Sub
        
        Public Overloads Sub ClearCacheAsync()
            ' Forwards with Nothing as the state object.
            Me.ClearCacheAsync(Nothing)
        End Sub
        
        Public Overloads Sub ClearCacheAsync(ByVal userState As Object)
            If (Me.ClearCacheOperationCompleted Is Nothing) Then
                Me.ClearCacheOperationCompleted = AddressOf Me.OnClearCacheOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking form.
            Me.InvokeAsync("ClearCache", New Object(-1) {}, Me.ClearCacheOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearCacheOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearCacheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because ClearCache has no result to carry.
                RaiseEvent ClearCacheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for AddOrder. The order itself travels as JSON text inside one XML element, so
        ''' the serializer escapes characters such as &lt; and &amp; and the server sees the
        ''' original text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/AddOrder", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddOrder(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal szOrderJSON As String) As cAddOrderResult
            ' eTransactionType is an enum, which the XML serializer writes as a member name rather
            ' than a number. Renaming a member of eTransType therefore changes the value sent.
            ' lOffset is a Long and is sent as a 64-bit integer.
            Dim results() As Object = Me.Invoke("AddOrder", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, szOrderJSON})
            ' Returns a cAddOrderResult. The order JSON is not parsed or checked on this side.
            Return CType(results(0),cAddOrderResult)
        End Function
        
        Public Overloads Sub AddOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal szOrderJSON As String)
            ' Forwards with Nothing as the state object. The JSON string and the enum are passed
            ' through unchanged.
            Me.AddOrderAsync(szToken, szLocation, iPosLocation, eTransactionType, lOffset, szOrderJSON, Nothing)
        End Sub
        
        Public Overloads Sub AddOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal szOrderJSON As String, ByVal userState As Object)
            If (Me.AddOrderOperationCompleted Is Nothing) Then
                Me.AddOrderOperationCompleted = AddressOf Me.OnAddOrderOperationCompleted
            End If
            ' The six values keep the blocking method's order. The transaction type and offset
            ' come before the JSON, as in GetTransaction and PayTransaction.
            Me.InvokeAsync("AddOrder", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, szOrderJSON}, Me.AddOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with AddOrderCompletedEventArgs built from the reply array. A handler
                ' must check Error before reading the added order.
                RaiseEvent AddOrderCompleted(Me, New AddOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for UpdateOrder. It takes the same token, location and POS location as AddOrder
        ''' but has no transaction type or offset, so the JSON alone identifies what changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/UpdateOrder", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateOrder(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String) As cUpdateOrderResult
            ' Four values in declaration order, with the JSON last.
            Dim results() As Object = Me.Invoke("UpdateOrder", New Object() {szToken, szLocation, iPosLocation, szOrderJSON})
            ' Returns a cUpdateOrderResult, the same type ValidateOrder returns.
            Return CType(results(0),cUpdateOrderResult)
        End Function
        
        Public Overloads Sub UpdateOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String)
            Me.UpdateOrderAsync(szToken, szLocation, iPosLocation, szOrderJSON, Nothing)
        End Sub
        
        Public Overloads Sub UpdateOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String, ByVal userState As Object)
            If (Me.UpdateOrderOperationCompleted Is Nothing) Then
                Me.UpdateOrderOperationCompleted = AddressOf Me.OnUpdateOrderOperationCompleted
            End If
            ' Like every other async call here, it can be cancelled through CancelAsync by passing
            ' the same userState.
            Me.InvokeAsync("UpdateOrder", New Object() {szToken, szLocation, iPosLocation, szOrderJSON}, Me.UpdateOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateOrderCompletedEventArgs carries the results array, the error, the
                ' cancellation flag and the caller's state.
                RaiseEvent UpdateOrderCompleted(Me, New UpdateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for ValidateOrder. Its signature matches UpdateOrder exactly, so only this action
        ''' and the method-name string below decide which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/ValidateOrder", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateOrder(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String) As cUpdateOrderResult
            ' Writing "UpdateOrder" here by mistake would still compile and deserialize, but it
            ' would call the wrong server operation. The name must stay "ValidateOrder".
            Dim results() As Object = Me.Invoke("ValidateOrder", New Object() {szToken, szLocation, iPosLocation, szOrderJSON})
            ' Returns a cUpdateOrderResult, the same type as UpdateOrder, so validation and update
            ' results can be read the same way.
            Return CType(results(0),cUpdateOrderResult)
        End Function
        
        Public Overloads Sub ValidateOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String)
            Me.ValidateOrderAsync(szToken, szLocation, iPosLocation, szOrderJSON, Nothing)
        End Sub
        
        Public Overloads Sub ValidateOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderJSON As String, ByVal userState As Object)
            If (Me.ValidateOrderOperationCompleted Is Nothing) Then
                Me.ValidateOrderOperationCompleted = AddressOf Me.OnValidateOrderOperationCompleted
            End If
            ' Uses its own cached callback, so a ValidateOrder completion is never reported
            ' through UpdateOrderCompleted.
            Me.InvokeAsync("ValidateOrder", New Object() {szToken, szLocation, iPosLocation, szOrderJSON}, Me.ValidateOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with ValidateOrderCompletedEventArgs, even though the result type is
                ' shared with UpdateOrder.
                RaiseEvent ValidateOrderCompleted(Me, New ValidateOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetTransaction. It adds iTransPOS and a training flag to the type and offset
        ''' that AddOrder uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetTransaction", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransaction(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal bIsTraining As Boolean) As cGetOrderResult
            ' bIsTraining is sent as an XML boolean. iTransPOS and iPosLocation are both Integer
            ' and are separated only by the type and offset, so check their order when editing.
            Dim results() As Object = Me.Invoke("GetTransaction", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, bIsTraining})
            ' Returns a cGetOrderResult, the type shared with GetOrder and
            ' GetTransactionFromOrderType.
            Return CType(results(0),cGetOrderResult)
        End Function
        
        Public Overloads Sub GetTransactionAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal bIsTraining As Boolean)
            Me.GetTransactionAsync(szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, bIsTraining, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal bIsTraining As Boolean, ByVal userState As Object)
            If (Me.GetTransactionOperationCompleted Is Nothing) Then
                Me.GetTransactionOperationCompleted = AddressOf Me.OnGetTransactionOperationCompleted
            End If
            ' The seven values follow the blocking form's order, with the training flag last.
            Me.InvokeAsync("GetTransaction", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, bIsTraining}, Me.GetTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetTransactionCompletedEventArgs wraps the reply array. On error or cancellation
                ' there is no transaction to read.
                RaiseEvent GetTransactionCompleted(Me, New GetTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetTransactionList. Its parameters are the first five of AddOrder, without
        ''' the order JSON.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetTransactionList", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionList(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long) As cGetTransactionListResult
            ' The offset is sent as a Long, which avoids overflow for values beyond the Integer
            ' range.
            Dim results() As Object = Me.Invoke("GetTransactionList", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset})
            ' Returns a cGetTransactionListResult. An empty list comes back as data rather than as
            ' an error.
            Return CType(results(0),cGetTransactionListResult)
        End Function
        
        Public Overloads Sub GetTransactionListAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long)
            Me.GetTransactionListAsync(szToken, szLocation, iPosLocation, eTransactionType, lOffset, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionListAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal userState As Object)
            If (Me.GetTransactionListOperationCompleted Is Nothing) Then
                Me.GetTransactionListOperationCompleted = AddressOf Me.OnGetTransactionListOperationCompleted
            End If
            ' The values keep the same order as the blocking call.
            Me.InvokeAsync("GetTransactionList", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset}, Me.GetTransactionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetTransactionListCompletedEventArgs built from the results array.
                RaiseEvent GetTransactionListCompleted(Me, New GetTransactionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetKioskOrdersList. It takes an order ID and a kiosk ID as strings and an
        ''' integer status.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetKioskOrdersList", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetKioskOrdersList(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String, ByVal iStatus As Integer) As cGetKioskOrdersListResult
            ' Empty or Nothing IDs are passed as is. Any filtering based on them happens on the
            ' server, not here.
            Dim results() As Object = Me.Invoke("GetKioskOrdersList", New Object() {szToken, szLocation, iPosLocation, szOrderID, szKioskID, iStatus})
            ' Returns a cGetKioskOrdersListResult.
            Return CType(results(0),cGetKioskOrdersListResult)
        End Function
        
        Public Overloads Sub GetKioskOrdersListAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String, ByVal iStatus As Integer)
            Me.GetKioskOrdersListAsync(szToken, szLocation, iPosLocation, szOrderID, szKioskID, iStatus, Nothing)
        End Sub
        
        Public Overloads Sub GetKioskOrdersListAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String, ByVal iStatus As Integer, ByVal userState As Object)
            If (Me.GetKioskOrdersListOperationCompleted Is Nothing) Then
                Me.GetKioskOrdersListOperationCompleted = AddressOf Me.OnGetKioskOrdersListOperationCompleted
            End If
            ' The state-taking overload shares this cached callback across calls.
            Me.InvokeAsync("GetKioskOrdersList", New Object() {szToken, szLocation, iPosLocation, szOrderID, szKioskID, iStatus}, Me.GetKioskOrdersListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetKioskOrdersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetKioskOrdersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetKioskOrdersListCompletedEventArgs receives the whole results array and the
                ' completion state.
                RaiseEvent GetKioskOrdersListCompleted(Me, New GetKioskOrdersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetKioskOrder. It has the same leading five values as GetKioskOrdersList but
        ''' no status.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetKioskOrder", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetKioskOrder(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String) As cGetKioskOrderResult
            ' The order ID and kiosk ID go in that order. Both are String, so swapping them
            ' compiles but asks for a different order.
            Dim results() As Object = Me.Invoke("GetKioskOrder", New Object() {szToken, szLocation, iPosLocation, szOrderID, szKioskID})
            ' Returns a cGetKioskOrderResult, or Nothing if the reply slot was empty.
            Return CType(results(0),cGetKioskOrderResult)
        End Function
        
        Public Overloads Sub GetKioskOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String)
            Me.GetKioskOrderAsync(szToken, szLocation, iPosLocation, szOrderID, szKioskID, Nothing)
        End Sub
        
        Public Overloads Sub GetKioskOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal szKioskID As String, ByVal userState As Object)
            If (Me.GetKioskOrderOperationCompleted Is Nothing) Then
                Me.GetKioskOrderOperationCompleted = AddressOf Me.OnGetKioskOrderOperationCompleted
            End If
            ' The five values follow the blocking method's order.
            Me.InvokeAsync("GetKioskOrder", New Object() {szToken, szLocation, iPosLocation, szOrderID, szKioskID}, Me.GetKioskOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetKioskOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetKioskOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetKioskOrderCompletedEventArgs.
                RaiseEvent GetKioskOrderCompleted(Me, New GetKioskOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for PayTransaction. It identifies the transaction with the same type, offset and
        ''' iTransPOS that GetTransaction uses, then adds a media number and an amount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/PayTransaction", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PayTransaction(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal lMediaNo As Long, ByVal dValue As Double) As cPayOrderResult
            ' dValue is a Double, so an amount such as 19.99 is not stored as an exact binary
            ' value. No rounding happens here, and the amount is sent as a double. lMediaNo is a
            ' Long.
            Dim results() As Object = Me.Invoke("PayTransaction", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, lMediaNo, dValue})
            ' Returns a cPayOrderResult. A declined payment comes back inside this object unless
            ' the server raises a SOAP fault.
            Return CType(results(0),cPayOrderResult)
        End Function
        
        Public Overloads Sub PayTransactionAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal lMediaNo As Long, ByVal dValue As Double)
            Me.PayTransactionAsync(szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, lMediaNo, dValue, Nothing)
        End Sub
        
        Public Overloads Sub PayTransactionAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal eTransactionType As eTransType, ByVal lOffset As Long, ByVal iTransPOS As Integer, ByVal lMediaNo As Long, ByVal dValue As Double, ByVal userState As Object)
            If (Me.PayTransactionOperationCompleted Is Nothing) Then
                Me.PayTransactionOperationCompleted = AddressOf Me.OnPayTransactionOperationCompleted
            End If
            ' Eight values are sent in declaration order. The media number and amount go last,
            ' after the transaction identifiers.
            Me.InvokeAsync("PayTransaction", New Object() {szToken, szLocation, iPosLocation, eTransactionType, lOffset, iTransPOS, lMediaNo, dValue}, Me.PayTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPayTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.PayTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with PayTransactionCompletedEventArgs. Check Cancelled as well as Error:
                ' the request may already have reached the server before a cancellation, so the
                ' outcome on the server side cannot be told from here.
                RaiseEvent PayTransactionCompleted(Me, New PayTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for AddVoucher. It takes an order ID, an order type, a voucher code and a voucher
        ''' system.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/AddVoucher", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVoucher(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType, ByVal szVoucherCode As String, ByVal eVoucherType As enumWebVoucherSystem) As cAddVoucherResult
            ' Both enums, enumOrderType and enumWebVoucherSystem, are written as member names by
            ' the serializer. The two strings sit on either side of eOrderType.
            Dim results() As Object = Me.Invoke("AddVoucher", New Object() {szToken, szLocation, iPosLocation, szOrderID, eOrderType, szVoucherCode, eVoucherType})
            ' Returns a cAddVoucherResult.
            Return CType(results(0),cAddVoucherResult)
        End Function
        
        Public Overloads Sub AddVoucherAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType, ByVal szVoucherCode As String, ByVal eVoucherType As enumWebVoucherSystem)
            Me.AddVoucherAsync(szToken, szLocation, iPosLocation, szOrderID, eOrderType, szVoucherCode, eVoucherType, Nothing)
        End Sub
        
        Public Overloads Sub AddVoucherAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType, ByVal szVoucherCode As String, ByVal eVoucherType As enumWebVoucherSystem, ByVal userState As Object)
            If (Me.AddVoucherOperationCompleted Is Nothing) Then
                Me.AddVoucherOperationCompleted = AddressOf Me.OnAddVoucherOperationCompleted
            End If
            ' The argument order matches the blocking form, with the voucher system last.
            Me.InvokeAsync("AddVoucher", New Object() {szToken, szLocation, iPosLocation, szOrderID, eOrderType, szVoucherCode, eVoucherType}, Me.AddVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with AddVoucherCompletedEventArgs built from the reply.
                RaiseEvent AddVoucherCompleted(Me, New AddVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetPrinters. It takes only the three values common to most operations: token,
        ''' location and POS location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetPrinters", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrinters(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer) As cGetPrintersResult
            ' The array holds exactly those three values in order.
            Dim results() As Object = Me.Invoke("GetPrinters", New Object() {szToken, szLocation, iPosLocation})
            ' Returns a cGetPrintersResult.
            Return CType(results(0),cGetPrintersResult)
        End Function
        
        Public Overloads Sub GetPrintersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer)
            Me.GetPrintersAsync(szToken, szLocation, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub GetPrintersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.GetPrintersOperationCompleted Is Nothing) Then
                Me.GetPrintersOperationCompleted = AddressOf Me.OnGetPrintersOperationCompleted
            End If
            ' Shares the three-value argument shape with GetPrinterGroups and GetMedias. Only the
            ' operation name differs.
            Me.InvokeAsync("GetPrinters", New Object() {szToken, szLocation, iPosLocation}, Me.GetPrintersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPrintersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrintersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetPrintersCompletedEventArgs.
                RaiseEvent GetPrintersCompleted(Me, New GetPrintersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for ValidateLoyaltyCustomer. iLoyaltySystem is a plain Integer rather than an
        ''' enum, so any integer value is sent without a range check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/ValidateLoyaltyCustomer", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateLoyaltyCustomer(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal iLoyaltySystem As Integer, ByVal szCardNo As String) As cValidateLoyaltyResult
            ' The card number is a string, so leading zeros survive. For example, 0012 is sent as
            ' 0012, not as 12.
            Dim results() As Object = Me.Invoke("ValidateLoyaltyCustomer", New Object() {szToken, szLocation, iPosLocation, iLoyaltySystem, szCardNo})
            ' Returns a cValidateLoyaltyResult.
            Return CType(results(0),cValidateLoyaltyResult)
        End Function
        
        Public Overloads Sub ValidateLoyaltyCustomerAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal iLoyaltySystem As Integer, ByVal szCardNo As String)
            Me.ValidateLoyaltyCustomerAsync(szToken, szLocation, iPosLocation, iLoyaltySystem, szCardNo, Nothing)
        End Sub
        
        Public Overloads Sub ValidateLoyaltyCustomerAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal iLoyaltySystem As Integer, ByVal szCardNo As String, ByVal userState As Object)
            If (Me.ValidateLoyaltyCustomerOperationCompleted Is Nothing) Then
                Me.ValidateLoyaltyCustomerOperationCompleted = AddressOf Me.OnValidateLoyaltyCustomerOperationCompleted
            End If
            ' The values go in declaration order, with the card number last.
            Me.InvokeAsync("ValidateLoyaltyCustomer", New Object() {szToken, szLocation, iPosLocation, iLoyaltySystem, szCardNo}, Me.ValidateLoyaltyCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateLoyaltyCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateLoyaltyCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with ValidateLoyaltyCustomerCompletedEventArgs.
                RaiseEvent ValidateLoyaltyCustomerCompleted(Me, New ValidateLoyaltyCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetPrinterGroups. Its parameters are the same as GetPrinters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetPrinterGroups", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrinterGroups(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer) As cGetPrinterGroupsResult
            ' The array shape matches GetPrinters, and only the operation name tells the two
            ' apart.
            Dim results() As Object = Me.Invoke("GetPrinterGroups", New Object() {szToken, szLocation, iPosLocation})
            ' Returns a cGetPrinterGroupsResult.
            Return CType(results(0),cGetPrinterGroupsResult)
        End Function
        
        Public Overloads Sub GetPrinterGroupsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer)
            Me.GetPrinterGroupsAsync(szToken, szLocation, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub GetPrinterGroupsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.GetPrinterGroupsOperationCompleted Is Nothing) Then
                Me.GetPrinterGroupsOperationCompleted = AddressOf Me.OnGetPrinterGroupsOperationCompleted
            End If
            ' Uses its own cached callback, so printer and printer-group replies raise separate
            ' events.
            Me.InvokeAsync("GetPrinterGroups", New Object() {szToken, szLocation, iPosLocation}, Me.GetPrinterGroupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPrinterGroupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrinterGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetPrinterGroupsCompletedEventArgs.
                RaiseEvent GetPrinterGroupsCompleted(Me, New GetPrinterGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetMedias. It takes the same three values as GetPrinters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetMedias", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMedias(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer) As cResult
            ' The three values are sent in the usual order.
            Dim results() As Object = Me.Invoke("GetMedias", New Object() {szToken, szLocation, iPosLocation})
            ' Returns the general cResult type, which PrintReceipt also returns, rather than a
            ' type specific to this operation.
            Return CType(results(0),cResult)
        End Function
        
        Public Overloads Sub GetMediasAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer)
            Me.GetMediasAsync(szToken, szLocation, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub GetMediasAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.GetMediasOperationCompleted Is Nothing) Then
                Me.GetMediasOperationCompleted = AddressOf Me.OnGetMediasOperationCompleted
            End If
            ' The argument order matches the blocking call.
            Me.InvokeAsync("GetMedias", New Object() {szToken, szLocation, iPosLocation}, Me.GetMediasOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMediasOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMediasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetMediasCompletedEventArgs, even though the result type is the
                ' shared cResult.
                RaiseEvent GetMediasCompleted(Me, New GetMediasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for PrintReceipt. It takes a GUID string, a transaction position and a printer
        ''' number after the common three values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/PrintReceipt", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrintReceipt(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szGuid As String, ByVal iTransPos As Integer, ByVal iPrinterNo As Integer) As cResult
            ' szGuid is a String, so its format is not checked here. iTransPos and iPrinterNo are
            ' adjacent Integers, so swapping them compiles but prints a different receipt or uses
            ' a different printer.
            Dim results() As Object = Me.Invoke("PrintReceipt", New Object() {szToken, szLocation, iPosLocation, szGuid, iTransPos, iPrinterNo})
            ' Returns a cResult, the same general type as GetMedias.
            Return CType(results(0),cResult)
        End Function
        
        Public Overloads Sub PrintReceiptAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szGuid As String, ByVal iTransPos As Integer, ByVal iPrinterNo As Integer)
            Me.PrintReceiptAsync(szToken, szLocation, iPosLocation, szGuid, iTransPos, iPrinterNo, Nothing)
        End Sub
        
        Public Overloads Sub PrintReceiptAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szGuid As String, ByVal iTransPos As Integer, ByVal iPrinterNo As Integer, ByVal userState As Object)
            If (Me.PrintReceiptOperationCompleted Is Nothing) Then
                Me.PrintReceiptOperationCompleted = AddressOf Me.OnPrintReceiptOperationCompleted
            End If
            ' The six values follow the blocking form's order.
            Me.InvokeAsync("PrintReceipt", New Object() {szToken, szLocation, iPosLocation, szGuid, iTransPos, iPrinterNo}, Me.PrintReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrintReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.PrintReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with PrintReceiptCompletedEventArgs. Whether printing succeeded has to be
                ' read from the result, or from Error on failure.
                RaiseEvent PrintReceiptCompleted(Me, New PrintReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for ValidateClerk. It takes a clerk code string and an enumSignOnType value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/ValidateClerk", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateClerk(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szCode As String, ByVal eSignOnType As enumSignOnType) As cValidateClerkResult
            ' The sign-on type is sent as its enum member name, after the code.
            Dim results() As Object = Me.Invoke("ValidateClerk", New Object() {szToken, szLocation, iPosLocation, szCode, eSignOnType})
            ' Returns a cValidateClerkResult.
            Return CType(results(0),cValidateClerkResult)
        End Function
        
        Public Overloads Sub ValidateClerkAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szCode As String, ByVal eSignOnType As enumSignOnType)
            Me.ValidateClerkAsync(szToken, szLocation, iPosLocation, szCode, eSignOnType, Nothing)
        End Sub
        
        Public Overloads Sub ValidateClerkAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szCode As String, ByVal eSignOnType As enumSignOnType, ByVal userState As Object)
            If (Me.ValidateClerkOperationCompleted Is Nothing) Then
                Me.ValidateClerkOperationCompleted = AddressOf Me.OnValidateClerkOperationCompleted
            End If
            ' The five values follow the order of the blocking method.
            Me.InvokeAsync("ValidateClerk", New Object() {szToken, szLocation, iPosLocation, szCode, eSignOnType}, Me.ValidateClerkOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateClerkOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateClerkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with ValidateClerkCompletedEventArgs.
                RaiseEvent ValidateClerkCompleted(Me, New ValidateClerkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetOrder. It looks an order up by its string ID alone, with no order type,
        ''' unlike GetTransactionFromOrderType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetOrder", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrder(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String) As cGetOrderResult
            ' Four values, with the order ID last.
            Dim results() As Object = Me.Invoke("GetOrder", New Object() {szToken, szLocation, iPosLocation, szOrderID})
            ' Returns a cGetOrderResult, the same type GetTransaction returns.
            Return CType(results(0),cGetOrderResult)
        End Function
        
        Public Overloads Sub GetOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String)
            Me.GetOrderAsync(szToken, szLocation, iPosLocation, szOrderID, Nothing)
        End Sub
        
        Public Overloads Sub GetOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal userState As Object)
            If (Me.GetOrderOperationCompleted Is Nothing) Then
                Me.GetOrderOperationCompleted = AddressOf Me.OnGetOrderOperationCompleted
            End If
            ' Uses the same argument order as the blocking call.
            Me.InvokeAsync("GetOrder", New Object() {szToken, szLocation, iPosLocation, szOrderID}, Me.GetOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetOrderCompletedEventArgs.
                RaiseEvent GetOrderCompleted(Me, New GetOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for GetTransactionFromOrderType. It takes GetOrder's parameters plus an
        ''' enumOrderType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/GetTransactionFromOrderType", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionFromOrderType(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType) As cGetOrderResult
            ' eOrderType goes last and is written as a member name.
            Dim results() As Object = Me.Invoke("GetTransactionFromOrderType", New Object() {szToken, szLocation, iPosLocation, szOrderID, eOrderType})
            ' Returns a cGetOrderResult, the type shared with GetOrder and GetTransaction.
            Return CType(results(0),cGetOrderResult)
        End Function
        
        Public Overloads Sub GetTransactionFromOrderTypeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType)
            Me.GetTransactionFromOrderTypeAsync(szToken, szLocation, iPosLocation, szOrderID, eOrderType, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionFromOrderTypeAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iPosLocation As Integer, ByVal szOrderID As String, ByVal eOrderType As enumOrderType, ByVal userState As Object)
            If (Me.GetTransactionFromOrderTypeOperationCompleted Is Nothing) Then
                Me.GetTransactionFromOrderTypeOperationCompleted = AddressOf Me.OnGetTransactionFromOrderTypeOperationCompleted
            End If
            ' The five values follow the blocking form's order.
            Me.InvokeAsync("GetTransactionFromOrderType", New Object() {szToken, szLocation, iPosLocation, szOrderID, eOrderType}, Me.GetTransactionFromOrderTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionFromOrderTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionFromOrderTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with GetTransactionFromOrderTypeCompletedEventArgs.
                RaiseEvent GetTransactionFromOrderTypeCompleted(Me, New GetTransactionFromOrderTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for ConnectedClients. Like StopServer, it takes only a token, but it returns a
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/ConnectedClients", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectedClients(ByVal szToken As String) As cConnectedClientsResult
            ' The array holds only the token.
            Dim results() As Object = Me.Invoke("ConnectedClients", New Object() {szToken})
            ' Returns a cConnectedClientsResult.
            Return CType(results(0),cConnectedClientsResult)
        End Function
        
        Public Overloads Sub ConnectedClientsAsync(ByVal szToken As String)
            Me.ConnectedClientsAsync(szToken, Nothing)
        End Sub
        
        Public Overloads Sub ConnectedClientsAsync(ByVal szToken As String, ByVal userState As Object)
            If (Me.ConnectedClientsOperationCompleted Is Nothing) Then
                Me.ConnectedClientsOperationCompleted = AddressOf Me.OnConnectedClientsOperationCompleted
            End If
            ' The single token is the whole argument list.
            Me.InvokeAsync("ConnectedClients", New Object() {szToken}, Me.ConnectedClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectedClientsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectedClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with ConnectedClientsCompletedEventArgs.
                RaiseEvent ConnectedClientsCompleted(Me, New ConnectedClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for PingTerminal. The terminal number comes before the POS location, the same
        ''' order as Status2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/PingTerminal", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PingTerminal(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer) As cPingTerminalResult
            ' iTerminalNo and iPosLocation are adjacent Integers, so keep this order when editing.
            Dim results() As Object = Me.Invoke("PingTerminal", New Object() {szToken, szLocation, iTerminalNo, iPosLocation})
            ' Returns a cPingTerminalResult. An unreachable terminal is reported in the result
            ' unless the server raises a SOAP fault.
            Return CType(results(0),cPingTerminalResult)
        End Function
        
        Public Overloads Sub PingTerminalAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer)
            Me.PingTerminalAsync(szToken, szLocation, iTerminalNo, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub PingTerminalAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.PingTerminalOperationCompleted Is Nothing) Then
                Me.PingTerminalOperationCompleted = AddressOf Me.OnPingTerminalOperationCompleted
            End If
            ' The four values follow the blocking call's order.
            Me.InvokeAsync("PingTerminal", New Object() {szToken, szLocation, iTerminalNo, iPosLocation}, Me.PingTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub OnPingTerminalOperationCompleted(ByVal arg As Object)
            If (Not (Me.PingTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with PingTerminalCompletedEventArgs.
                RaiseEvent PingTerminalCompleted(Me, New PingTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action for CloseClient. Its parameters match PingTerminal exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pos-provider.example/PosLinkService/CloseClient", RequestNamespace:="http://pos-provider.example/PosLinkService/", ResponseNamespace:="http://pos-provider.example/PosLinkService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseClient(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer) As cCloseClientResult
            ' The array shape is the same as PingTerminal's, and only the operation name differs.
            Dim results() As Object = Me.Invoke("CloseClient", New Object() {szToken, szLocation, iTerminalNo, iPosLocation})
            ' Returns a cCloseClientResult.
            Return CType(results(0),cCloseClientResult)
        End Function
        
        Public Overloads Sub CloseClientAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer)
            Me.CloseClientAsync(szToken, szLocation, iTerminalNo, iPosLocation, Nothing)
        End Sub
        
        Public Overloads Sub CloseClientAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal userState As Object)
            If (Me.CloseClientOperationCompleted Is Nothing) Then
                Me.CloseClientOperationCompleted = AddressOf Me.OnCloseClientOperationCompleted
            End If
            ' The four values are sent in declaration order.
            Me.InvokeAsync("CloseClient", New Object() {szToken, szLocation, iTerminalNo, iPosLocation}, Me.CloseClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloseClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with CloseClientCompletedEventArgs.
                RaiseEvent CloseClientCompleted(Me, New CloseClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base class cancellation callable from outside the class. Passing the same
        ''' userState given to an Async overload cancels that pending call, and its Completed event
        ''' then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local endpoint for the credential rule. It
        ''' returns true only when the host is localhost and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the shared String.Empty instance, is treated as not local without any
            ' parsing. That lets the constructor's first Url assignment pass this check before any
            ' base address exists.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed address. Because the
            ' constructor reaches this line, a bad settings value fails when the object is
            ' created, not on the first call.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
