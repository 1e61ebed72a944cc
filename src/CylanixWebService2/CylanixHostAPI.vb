' Wraps a remote SOAP service in a client class. The service's operations cover transactions,
' rewards, points, vouchers and stored-money amounts. Each operation gets a blocking call, two
' asynchronous starters and a private completion handler that raises a public event. Blocking
' calls pass their arguments in declaration order to the base Invoke and cast the returned object
' array back into typed values and ByRef outputs. Asynchronous calls go through InvokeAsync and
' arrive in the handler as InvokeCompletedEventArgs. All calls on one instance share its endpoint
' address, its credential setting and one cached completion delegate per operation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CylanixWebService2
    
    ''' <summary>
    ''' The binding attribute names the WSDL binding that every SoapDocumentMethod on this class
    ''' belongs to. DebuggerStepThrough makes Step Into pass over these members instead of entering
    ''' them. The designer category attribute makes the class open as code rather than on a
    ''' component design surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_ICylanixHostAPI", [Namespace]:="http://tempuri.org/")>  _
    Public Class CylanixHostAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each delegate field of this kind holds the completion callback for one operation. It
        ''' stays Nothing until the first asynchronous call of that operation binds it to the
        ''' matching On...OperationCompleted method. Later calls reuse it, so an instance holds at
        ''' most one delegate per operation.
        ''' </summary>
        Private BeginTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EndTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReverseTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AvailableVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AvailableServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssociateBookletOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EarnRewardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EarnRewardRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RedeemRewardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RedeemPointsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RedeemPointsRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyPurchaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyPurchaseRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyRedeemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyRedeemRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EMoneyDepositRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential choice should be left alone. The UseDefaultCredentials
        ''' setter sets it True, and so does the constructor for a non-local address. It is False
        ''' only after the constructor has turned default credentials on by itself for a local
        ''' address, which is the single case the Url setter may later undo.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from the application settings, then decides credentials from that
        ''' address. A localhost address on port 1024 or above turns default credentials on but
        ''' marks the choice as implicit. Any other address leaves them untouched and marks the
        ''' choice as explicit, so later Url changes never alter them.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter rather than writing the base
            ' property directly. The setter compares the old and the new address before storing
            ' the new one.
            Me.Url = My.MySettings.Default.PosLink_CylanixWebService2_CylanixHostAPI
            ' Worked case: a settings value naming localhost on port 8080 makes the check True, so
            ' default credentials go on. The same host without an explicit http port resolves to
            ' port 80, which is below 1024, so the Else branch runs instead.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the previous line. The shadowed UseDefaultCredentials
                ' setter has just set the flag to True. Swapping the two lines would leave the
                ' choice marked explicit, and the Url setter could then never undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the base credential setting is not changed, yet the
                ' choice is still recorded as explicit. Later Url assignments therefore leave the
                ' base setting exactly as it is.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can undo default credentials the
        ''' constructor enabled on its own. The getter only reads the base value.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address is local, the choice is
                ' implicit, and the new address is not local. Moving from localhost on port 8080
                ' to a remote host turns default credentials off. Moving to localhost on port 9000
                ' keeps them. If a caller ever assigned UseDefaultCredentials, nothing is reset.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the check, because the check reads the
                ' previous value from MyBase.Url. Nothing here turns default credentials back on,
                ' so returning to a local address after a reset keeps them off.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment through this class, True or False,
        ''' marks the credential choice as explicit. Because it shadows rather than overrides, code
        ''' holding the object as the base type writes the base property directly, and the flag then
        ''' keeps its old value.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From this point the Url setter no longer resets the base setting, whatever
                ' addresses are assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' There is one public event per operation, raised by the matching private completion
        ''' handler when an asynchronous call ends, whether it succeeded, failed or was cancelled.
        ''' It is raised only if at least one handler is attached. VB backs each event with a hidden
        ''' field named after it with Event appended, and the handlers test that field for Nothing.
        ''' </summary>
        Public Event BeginTransactionCompleted As BeginTransactionCompletedEventHandler
        
        Public Event EndTransactionCompleted As EndTransactionCompletedEventHandler
        
        Public Event ReverseTransactionCompleted As ReverseTransactionCompletedEventHandler
        
        Public Event AvailableVouchersCompleted As AvailableVouchersCompletedEventHandler
        
        Public Event AvailableServicesCompleted As AvailableServicesCompletedEventHandler
        
        Public Event AssociateBookletCompleted As AssociateBookletCompletedEventHandler
        
        Public Event BalanceCompleted As BalanceCompletedEventHandler
        
        Public Event EarnRewardCompleted As EarnRewardCompletedEventHandler
        
        Public Event EarnRewardRefundCompleted As EarnRewardRefundCompletedEventHandler
        
        Public Event RedeemRewardCompleted As RedeemRewardCompletedEventHandler
        
        Public Event RedeemPointsCompleted As RedeemPointsCompletedEventHandler
        
        Public Event RedeemPointsRefundCompleted As RedeemPointsRefundCompletedEventHandler
        
        Public Event EMoneyBalanceCompleted As EMoneyBalanceCompletedEventHandler
        
        Public Event EMoneyPurchaseCompleted As EMoneyPurchaseCompletedEventHandler
        
        Public Event EMoneyPurchaseRefundCompleted As EMoneyPurchaseRefundCompletedEventHandler
        
        Public Event EMoneyRedeemCompleted As EMoneyRedeemCompletedEventHandler
        
        Public Event EMoneyRedeemRefundCompleted As EMoneyRedeemRefundCompletedEventHandler
        
        Public Event EMoneyDepositCompleted As EMoneyDepositCompletedEventHandler
        
        Public Event EMoneyDepositRefundCompleted As EMoneyDepositRefundCompletedEventHandler
        
        ''' <summary>
        ''' Sends the signed terminal identity, the customer identity and the basket as wrapped,
        ''' literal SOAP elements under the action named in the attribute. Any of them may be
        ''' Nothing and is then sent as a nil element. Unlike most operations here, it has no ByRef
        ''' response parameter and yields only the returned host result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/BeginTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BeginTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basket As Basket) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            ' Invoke looks up this method's SOAP metadata by the name given, so the string must
            ' match the method's own name. The array slots must follow the parameter order. SOAP
            ' faults reach the caller as SoapException and transport failures as WebException.
            Dim results() As Object = Me.Invoke("BeginTransaction", New Object() {signedTerminalIdentity, identity, basket})
            ' Element 0 of the results is the return value. CType yields Nothing for a nil body
            ' and throws InvalidCastException if the deserialized object has another type.
            Return CType(results(0),CylanixHostResult)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state. The base class tracks pending calls by user state,
        ''' so a second call started this way while one without state is still running throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Overloads Sub BeginTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket)
            Me.BeginTransactionAsync(signedTerminalIdentity, identity, basket, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The request runs in the background and its outcome arrives through
        ''' BeginTransactionCompleted. Giving each concurrent call a distinct userState lets
        ''' CancelAsync target a single call and lets handlers tell the results apart.
        ''' </summary>
        Public Overloads Sub BeginTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused afterwards. The
            ' same lazy step appears in every asynchronous starter below.
            If (Me.BeginTransactionOperationCompleted Is Nothing) Then
                Me.BeginTransactionOperationCompleted = AddressOf Me.OnBeginTransactionOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. When started on a UI
            ' thread, the callback below therefore runs back on that thread; without such a
            ' context it runs on a pool thread.
            Me.InvokeAsync("BeginTransaction", New Object() {signedTerminalIdentity, identity, basket}, Me.BeginTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs, typed as Object, and turns it into
        ''' the typed event arguments that subscribers see. Every handler below follows the same two
        ''' steps.
        ''' </summary>
        Private Sub OnBeginTransactionOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field of the event. With no subscriber, the outcome of the
            ' call, including any error, is dropped without notice.
            If (Not (Me.BeginTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the whole Results array, where this operation's host result sits at
                ' index 0, together with the error, the cancelled flag and the caller's userState,
                ' all unchanged.
                RaiseEvent BeginTransactionCompleted(Me, New BeginTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Closes a transaction with a status code and an optional final amount, and returns
        ''' nothing. Each value has a companion Specified flag that is itself excluded from the XML.
        ''' Under the XmlSerializer convention, False omits the matching element, so
        ''' statusCodeSpecified set to False sends no status at all. A finalAmount of Nothing with
        ''' its flag True goes out as a nil element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EndTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EndTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal statusCode As Integer, <System.Xml.Serialization.XmlIgnoreAttribute()> ByVal statusCodeSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal finalAmount As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal finalAmountSpecified As Boolean)
            ' All five values go into the array, flags included, because Invoke maps array slots
            ' to parameters by position. No result is read back.
            Me.Invoke("EndTransaction", New Object() {signedTerminalIdentity, statusCode, statusCodeSpecified, finalAmount, finalAmountSpecified})
        End Sub
        
        Public Overloads Sub EndTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal statusCode As Integer, ByVal statusCodeSpecified As Boolean, ByVal finalAmount As System.Nullable(Of Integer), ByVal finalAmountSpecified As Boolean)
            Me.EndTransactionAsync(signedTerminalIdentity, statusCode, statusCodeSpecified, finalAmount, finalAmountSpecified, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order here matches the blocking call exactly, flags included, since
        ''' InvokeAsync also maps the array by position.
        ''' </summary>
        Public Overloads Sub EndTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal statusCode As Integer, ByVal statusCodeSpecified As Boolean, ByVal finalAmount As System.Nullable(Of Integer), ByVal finalAmountSpecified As Boolean, ByVal userState As Object)
            If (Me.EndTransactionOperationCompleted Is Nothing) Then
                Me.EndTransactionOperationCompleted = AddressOf Me.OnEndTransactionOperationCompleted
            End If
            Me.InvokeAsync("EndTransaction", New Object() {signedTerminalIdentity, statusCode, statusCodeSpecified, finalAmount, finalAmountSpecified}, Me.EndTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other handlers, this one has no typed result to wrap.
        ''' </summary>
        Private Sub OnEndTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.EndTransactionCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, so the cast
                ' matches what InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, this operation raises plain AsyncCompletedEventArgs rather
                ' than a typed class. Subscribers get only the error, the cancelled flag and the
                ' user state.
                RaiseEvent EndTransactionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reverses a transaction by its numeric id and returns an array of host responses.
        ''' transactionIdSpecified follows the same omit-when-False rule, so a False flag sends no
        ''' id, whatever transactionId holds. The item attribute reads the array items in a
        ''' different XML namespace from the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/ReverseTransaction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal transactionId As Long, <System.Xml.Serialization.XmlIgnoreAttribute()> ByVal transactionIdSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")> CylanixHostResponse()
            Dim results() As Object = Me.Invoke("ReverseTransaction", New Object() {signedTerminalIdentity, transactionId, transactionIdSpecified})
            ' Element 0 is cast straight to the array type. An empty reply element gives a
            ' zero-length array, and a nil one gives Nothing.
            Return CType(results(0),CylanixHostResponse())
        End Function
        
        Public Overloads Sub ReverseTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal transactionId As Long, ByVal transactionIdSpecified As Boolean)
            Me.ReverseTransactionAsync(signedTerminalIdentity, transactionId, transactionIdSpecified, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the reversal without blocking. Subscribers of ReverseTransactionCompleted receive
        ''' the response array at index 0 of Results.
        ''' </summary>
        Public Overloads Sub ReverseTransactionAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal transactionId As Long, ByVal transactionIdSpecified As Boolean, ByVal userState As Object)
            If (Me.ReverseTransactionOperationCompleted Is Nothing) Then
                Me.ReverseTransactionOperationCompleted = AddressOf Me.OnReverseTransactionOperationCompleted
            End If
            Me.InvokeAsync("ReverseTransaction", New Object() {signedTerminalIdentity, transactionId, transactionIdSpecified}, Me.ReverseTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnReverseTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReverseTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReverseTransactionCompleted(Me, New ReverseTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists the vouchers for an identity. Besides the returned Voucher array, the service
        ''' fills the ByRef response parameter. Only the terminal identity and the customer identity
        ''' are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/AvailableVouchers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvailableVouchers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")> Voucher()
            ' The response argument is not in this array because it is an output only. Invoke
            ' serializes just the input parameters.
            Dim results() As Object = Me.Invoke("AvailableVouchers", New Object() {signedTerminalIdentity, identity})
            ' Output values follow the return value in the results array: index 0 holds the
            ' voucher list and index 1 the response. The response is assigned before the return,
            ' so the caller's variable is set whenever the call succeeds. If Invoke throws, the
            ' variable keeps its earlier value.
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),Voucher())
        End Function
        
        Public Overloads Sub AvailableVouchersAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity)
            Me.AvailableVouchersAsync(signedTerminalIdentity, identity, Nothing)
        End Sub
        
        Public Overloads Sub AvailableVouchersAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal userState As Object)
            If (Me.AvailableVouchersOperationCompleted Is Nothing) Then
                Me.AvailableVouchersOperationCompleted = AddressOf Me.OnAvailableVouchersOperationCompleted
            End If
            Me.InvokeAsync("AvailableVouchers", New Object() {signedTerminalIdentity, identity}, Me.AvailableVouchersOperationCompleted, userState)
        End Sub
        
        Private Sub OnAvailableVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.AvailableVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The asynchronous path has no ByRef parameter. The response reaches subscribers
                ' as element 1 of the forwarded Results array, next to the vouchers at element 0.
                RaiseEvent AvailableVouchersCompleted(Me, New AvailableVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the terminal identity, with no customer identity. It returns the services
        ''' response and fills the ByRef response, using the same index 0 and index 1 layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/AvailableServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvailableServices(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> AvailableServicesResponse
            Dim results() As Object = Me.Invoke("AvailableServices", New Object() {signedTerminalIdentity})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),AvailableServicesResponse)
        End Function
        
        Public Overloads Sub AvailableServicesAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity)
            Me.AvailableServicesAsync(signedTerminalIdentity, Nothing)
        End Sub
        
        Public Overloads Sub AvailableServicesAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal userState As Object)
            If (Me.AvailableServicesOperationCompleted Is Nothing) Then
                Me.AvailableServicesOperationCompleted = AddressOf Me.OnAvailableServicesOperationCompleted
            End If
            ' Only the terminal identity goes into the request array, matching the single input of
            ' the blocking call.
            Me.InvokeAsync("AvailableServices", New Object() {signedTerminalIdentity}, Me.AvailableServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAvailableServicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AvailableServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AvailableServicesCompleted(Me, New AvailableServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends identity and basket as BeginTransaction does. It also hands back the response
        ''' output from index 1 alongside the host result at index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/AssociateBooklet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssociateBooklet(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("AssociateBooklet", New Object() {signedTerminalIdentity, identity, basket})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub AssociateBookletAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket)
            Me.AssociateBookletAsync(signedTerminalIdentity, identity, basket, Nothing)
        End Sub
        
        Public Overloads Sub AssociateBookletAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal userState As Object)
            If (Me.AssociateBookletOperationCompleted Is Nothing) Then
                Me.AssociateBookletOperationCompleted = AddressOf Me.OnAssociateBookletOperationCompleted
            End If
            ' The three inputs keep the blocking call's order; the response output is not part of
            ' the request.
            Me.InvokeAsync("AssociateBooklet", New Object() {signedTerminalIdentity, identity, basket}, Me.AssociateBookletOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssociateBookletOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssociateBookletCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssociateBookletCompleted(Me, New AssociateBookletCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Balance object for the identity and fills the ByRef response from index 1 of
        ''' the results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/Balance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Balance(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> Balance
            Dim results() As Object = Me.Invoke("Balance", New Object() {signedTerminalIdentity, identity})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),Balance)
        End Function
        
        Public Overloads Sub BalanceAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity)
            Me.BalanceAsync(signedTerminalIdentity, identity, Nothing)
        End Sub
        
        Public Overloads Sub BalanceAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal userState As Object)
            If (Me.BalanceOperationCompleted Is Nothing) Then
                Me.BalanceOperationCompleted = AddressOf Me.OnBalanceOperationCompleted
            End If
            ' Subscribers of BalanceCompleted find the Balance at index 0 of Results and the
            ' response at index 1.
            Me.InvokeAsync("Balance", New Object() {signedTerminalIdentity, identity}, Me.BalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.BalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BalanceCompleted(Me, New BalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a basket for an identity and returns the host result, with the response output set
        ''' as in the other operations that take one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EarnReward", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EarnReward(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EarnReward", New Object() {signedTerminalIdentity, identity, basket})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EarnRewardAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket)
            Me.EarnRewardAsync(signedTerminalIdentity, identity, basket, Nothing)
        End Sub
        
        Public Overloads Sub EarnRewardAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal userState As Object)
            If (Me.EarnRewardOperationCompleted Is Nothing) Then
                Me.EarnRewardOperationCompleted = AddressOf Me.OnEarnRewardOperationCompleted
            End If
            Me.InvokeAsync("EarnReward", New Object() {signedTerminalIdentity, identity, basket}, Me.EarnRewardOperationCompleted, userState)
        End Sub
        
        Private Sub OnEarnRewardOperationCompleted(ByVal arg As Object)
            If (Not (Me.EarnRewardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EarnRewardCompleted(Me, New EarnRewardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Refund counterpart that takes a Points value in place of a basket. The order is terminal
        ''' identity, identity, points, and the array given to Invoke must keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EarnRewardRefund", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EarnRewardRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EarnRewardRefund", New Object() {signedTerminalIdentity, identity, points})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EarnRewardRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal points As Points)
            Me.EarnRewardRefundAsync(signedTerminalIdentity, identity, points, Nothing)
        End Sub
        
        Public Overloads Sub EarnRewardRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal points As Points, ByVal userState As Object)
            If (Me.EarnRewardRefundOperationCompleted Is Nothing) Then
                Me.EarnRewardRefundOperationCompleted = AddressOf Me.OnEarnRewardRefundOperationCompleted
            End If
            Me.InvokeAsync("EarnRewardRefund", New Object() {signedTerminalIdentity, identity, points}, Me.EarnRewardRefundOperationCompleted, userState)
        End Sub
        
        Private Sub OnEarnRewardRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.EarnRewardRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EarnRewardRefundCompleted(Me, New EarnRewardRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this class that sends both a basket and a Points value. They
        ''' travel in the third and fourth array slots, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/RedeemReward", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RedeemReward(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("RedeemReward", New Object() {signedTerminalIdentity, identity, basket, points})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub RedeemRewardAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal points As Points)
            Me.RedeemRewardAsync(signedTerminalIdentity, identity, basket, points, Nothing)
        End Sub
        
        Public Overloads Sub RedeemRewardAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal points As Points, ByVal userState As Object)
            If (Me.RedeemRewardOperationCompleted Is Nothing) Then
                Me.RedeemRewardOperationCompleted = AddressOf Me.OnRedeemRewardOperationCompleted
            End If
            Me.InvokeAsync("RedeemReward", New Object() {signedTerminalIdentity, identity, basket, points}, Me.RedeemRewardOperationCompleted, userState)
        End Sub
        
        Private Sub OnRedeemRewardOperationCompleted(ByVal arg As Object)
            If (Not (Me.RedeemRewardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RedeemRewardCompleted(Me, New RedeemRewardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an EMoney value named spend together with a Points value. The spend slot comes
        ''' before points, matching the parameter order, and the host result and response come back
        ''' at index 0 and index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/RedeemPoints", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RedeemPoints(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal spend As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("RedeemPoints", New Object() {signedTerminalIdentity, identity, spend, points})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub RedeemPointsAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal spend As EMoney, ByVal points As Points)
            Me.RedeemPointsAsync(signedTerminalIdentity, identity, spend, points, Nothing)
        End Sub
        
        Public Overloads Sub RedeemPointsAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal spend As EMoney, ByVal points As Points, ByVal userState As Object)
            If (Me.RedeemPointsOperationCompleted Is Nothing) Then
                Me.RedeemPointsOperationCompleted = AddressOf Me.OnRedeemPointsOperationCompleted
            End If
            Me.InvokeAsync("RedeemPoints", New Object() {signedTerminalIdentity, identity, spend, points}, Me.RedeemPointsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRedeemPointsOperationCompleted(ByVal arg As Object)
            If (Not (Me.RedeemPointsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RedeemPointsCompleted(Me, New RedeemPointsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same layout as EarnRewardRefund: a Points value in the third slot, the host result at
        ''' index 0 and the response at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/RedeemPointsRefund", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RedeemPointsRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("RedeemPointsRefund", New Object() {signedTerminalIdentity, identity, points})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub RedeemPointsRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal points As Points)
            Me.RedeemPointsRefundAsync(signedTerminalIdentity, identity, points, Nothing)
        End Sub
        
        Public Overloads Sub RedeemPointsRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal points As Points, ByVal userState As Object)
            If (Me.RedeemPointsRefundOperationCompleted Is Nothing) Then
                Me.RedeemPointsRefundOperationCompleted = AddressOf Me.OnRedeemPointsRefundOperationCompleted
            End If
            Me.InvokeAsync("RedeemPointsRefund", New Object() {signedTerminalIdentity, identity, points}, Me.RedeemPointsRefundOperationCompleted, userState)
        End Sub
        
        Private Sub OnRedeemPointsRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.RedeemPointsRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RedeemPointsRefundCompleted(Me, New RedeemPointsRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the stored-money balance as an EMoney value, not a CylanixHostResult. The body
        ''' may be Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyBalance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyBalance(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> EMoney
            ' The ByRef response is filled from index 1 first, then index 0 is cast to EMoney and
            ' returned.
            Dim results() As Object = Me.Invoke("EMoneyBalance", New Object() {signedTerminalIdentity, identity})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),EMoney)
        End Function
        
        Public Overloads Sub EMoneyBalanceAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity)
            Me.EMoneyBalanceAsync(signedTerminalIdentity, identity, Nothing)
        End Sub
        
        ''' <summary>
        ''' Subscribers of EMoneyBalanceCompleted find the EMoney value at index 0 of Results and
        ''' the response at index 1.
        ''' </summary>
        Public Overloads Sub EMoneyBalanceAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal userState As Object)
            If (Me.EMoneyBalanceOperationCompleted Is Nothing) Then
                Me.EMoneyBalanceOperationCompleted = AddressOf Me.OnEMoneyBalanceOperationCompleted
            End If
            Me.InvokeAsync("EMoneyBalance", New Object() {signedTerminalIdentity, identity}, Me.EMoneyBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyBalanceCompleted(Me, New EMoneyBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a basket, where the other stored-money operations that change an amount take an
        ''' EMoney value. It returns the host result and sets the response output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyPurchase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyPurchase(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EMoneyPurchase", New Object() {signedTerminalIdentity, identity, basket})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EMoneyPurchaseAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket)
            Me.EMoneyPurchaseAsync(signedTerminalIdentity, identity, basket, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyPurchaseAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal basket As Basket, ByVal userState As Object)
            If (Me.EMoneyPurchaseOperationCompleted Is Nothing) Then
                Me.EMoneyPurchaseOperationCompleted = AddressOf Me.OnEMoneyPurchaseOperationCompleted
            End If
            Me.InvokeAsync("EMoneyPurchase", New Object() {signedTerminalIdentity, identity, basket}, Me.EMoneyPurchaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyPurchaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyPurchaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyPurchaseCompleted(Me, New EMoneyPurchaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Refunds a purchase with an EMoney value and returns the host result. The parameter
        ''' eMoney differs from its type only in case, which VB treats as the same identifier, so
        ''' inside the body the name means the parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyPurchaseRefund", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyPurchaseRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EMoneyPurchaseRefund", New Object() {signedTerminalIdentity, identity, eMoney})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EMoneyPurchaseRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney)
            Me.EMoneyPurchaseRefundAsync(signedTerminalIdentity, identity, eMoney, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyPurchaseRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney, ByVal userState As Object)
            If (Me.EMoneyPurchaseRefundOperationCompleted Is Nothing) Then
                Me.EMoneyPurchaseRefundOperationCompleted = AddressOf Me.OnEMoneyPurchaseRefundOperationCompleted
            End If
            Me.InvokeAsync("EMoneyPurchaseRefund", New Object() {signedTerminalIdentity, identity, eMoney}, Me.EMoneyPurchaseRefundOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyPurchaseRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyPurchaseRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyPurchaseRefundCompleted(Me, New EMoneyPurchaseRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an EMoney value for the identity and returns the host result at index 0, with the
        ''' response at index 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyRedeem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyRedeem(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EMoneyRedeem", New Object() {signedTerminalIdentity, identity, eMoney})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EMoneyRedeemAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney)
            Me.EMoneyRedeemAsync(signedTerminalIdentity, identity, eMoney, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyRedeemAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney, ByVal userState As Object)
            If (Me.EMoneyRedeemOperationCompleted Is Nothing) Then
                Me.EMoneyRedeemOperationCompleted = AddressOf Me.OnEMoneyRedeemOperationCompleted
            End If
            Me.InvokeAsync("EMoneyRedeem", New Object() {signedTerminalIdentity, identity, eMoney}, Me.EMoneyRedeemOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyRedeemOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyRedeemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyRedeemCompleted(Me, New EMoneyRedeemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and reply shape as EMoneyRedeem: three inputs, the host result returned and
        ''' the response output filled.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyRedeemRefund", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyRedeemRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> CylanixHostResult
            Dim results() As Object = Me.Invoke("EMoneyRedeemRefund", New Object() {signedTerminalIdentity, identity, eMoney})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),CylanixHostResult)
        End Function
        
        Public Overloads Sub EMoneyRedeemRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney)
            Me.EMoneyRedeemRefundAsync(signedTerminalIdentity, identity, eMoney, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyRedeemRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney, ByVal userState As Object)
            If (Me.EMoneyRedeemRefundOperationCompleted Is Nothing) Then
                Me.EMoneyRedeemRefundOperationCompleted = AddressOf Me.OnEMoneyRedeemRefundOperationCompleted
            End If
            Me.InvokeAsync("EMoneyRedeemRefund", New Object() {signedTerminalIdentity, identity, eMoney}, Me.EMoneyRedeemRefundOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyRedeemRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyRedeemRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyRedeemRefundCompleted(Me, New EMoneyRedeemRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tops up stored money. Unlike Purchase and Redeem, it returns an EMoney value rather than
        ''' a CylanixHostResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyDeposit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyDeposit(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> EMoney
            ' The response is copied into the ByRef parameter before the EMoney value is returned,
            ' as in every operation with an output.
            Dim results() As Object = Me.Invoke("EMoneyDeposit", New Object() {signedTerminalIdentity, identity, eMoney})
            response = CType(results(1),CylanixHostResponse)
            ' The return type is EMoney, so a cast to CylanixHostResult here would fail at run
            ' time.
            Return CType(results(0),EMoney)
        End Function
        
        Public Overloads Sub EMoneyDepositAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney)
            Me.EMoneyDepositAsync(signedTerminalIdentity, identity, eMoney, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyDepositAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney, ByVal userState As Object)
            If (Me.EMoneyDepositOperationCompleted Is Nothing) Then
                Me.EMoneyDepositOperationCompleted = AddressOf Me.OnEMoneyDepositOperationCompleted
            End If
            ' The deposit result that subscribers receive sits at index 0 of Results as an EMoney
            ' value.
            Me.InvokeAsync("EMoneyDeposit", New Object() {signedTerminalIdentity, identity, eMoney}, Me.EMoneyDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EMoneyDepositCompleted(Me, New EMoneyDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like EMoneyDeposit, and unlike the purchase and redeem refunds, this returns an EMoney
        ''' value rather than the host result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ICylanixHostAPI/EMoneyDepositRefund", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EMoneyDepositRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> EMoney
            Dim results() As Object = Me.Invoke("EMoneyDepositRefund", New Object() {signedTerminalIdentity, identity, eMoney})
            response = CType(results(1),CylanixHostResponse)
            Return CType(results(0),EMoney)
        End Function
        
        Public Overloads Sub EMoneyDepositRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney)
            Me.EMoneyDepositRefundAsync(signedTerminalIdentity, identity, eMoney, Nothing)
        End Sub
        
        Public Overloads Sub EMoneyDepositRefundAsync(ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal identity As Identity, ByVal eMoney As EMoney, ByVal userState As Object)
            If (Me.EMoneyDepositRefundOperationCompleted Is Nothing) Then
                Me.EMoneyDepositRefundOperationCompleted = AddressOf Me.OnEMoneyDepositRefundOperationCompleted
            End If
            ' Uses the same three inputs in the same order as the blocking call.
            Me.InvokeAsync("EMoneyDepositRefund", New Object() {signedTerminalIdentity, identity, eMoney}, Me.EMoneyDepositRefundOperationCompleted, userState)
        End Sub
        
        Private Sub OnEMoneyDepositRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.EMoneyDepositRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the EMoney value at index 0 and the response at index 1,
                ' forwarded unchanged.
                RaiseEvent EMoneyDepositRefundCompleted(Me, New EMoneyDepositRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call registered under this userState, and its
        ''' completion handler still runs with the cancelled flag set. Passing Nothing targets the
        ''' call started without state. Shadowing here only forwards to the base method.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local server: the host must be localhost,
        ''' compared without regard to case, on port 1024 or above. Nothing and the empty string
        ''' give False. Any other string is parsed as an absolute Uri, so a relative or malformed
        ''' address throws UriFormatException, which surfaces from the constructor or the Url
        ''' setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port comes from the parsed Uri, so an address without an explicit port uses the
            ' scheme default: 80 for http or 443 for https, both below 1024, giving False. A
            ' numeric loopback address also gives False, because only the host name is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
