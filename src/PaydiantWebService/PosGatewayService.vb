' Wraps a remote SOAP service in a client object. Each remote operation gets a blocking method
' that serializes one request object, posts it to Url and casts the single deserialized result to
' the matching response type, plus an event-based asynchronous form. The asynchronous path runs
' from InvokeAsync through a lazily created per-operation SendOrPostCallback field and a private
' On...OperationCompleted handler to a public ...Completed event, which carries the results, the
' error, the cancellation flag and the caller's userState. Url and UseDefaultCredentials are
' shadowed so a shared flag records whether credentials were chosen deliberately. A move from a
' localhost endpoint to another endpoint then withdraws default credentials only when nobody set
' them explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PaydiantWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosGatewaySoap11", [Namespace]:="http://www.paydiant.com/pos-gateway")>  _
    Partial Public Class PosGatewayService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync for retrieveRefundReceipt. It stays Nothing until the
        ''' first asynchronous call creates it, and that same delegate is reused for later calls.
        ''' </summary>
        Private retrieveRefundReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for refreshCheckoutToken. It targets
        ''' OnrefreshCheckoutTokenOperationCompleted once the first asynchronous call has set it.
        ''' </summary>
        Private refreshCheckoutTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for retrieveConsumerInformation, built on first asynchronous
        ''' use.
        ''' </summary>
        Private retrieveConsumerInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for processTransactionAndConfirmation. While it is Nothing,
        ''' no asynchronous call of that operation has started yet.
        ''' </summary>
        Private processTransactionAndConfirmationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for updatePurchaseTicket, filled by the two-argument Async
        ''' overload.
        ''' </summary>
        Private updatePurchaseTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for voidTransactionByTenderId, filled on first asynchronous
        ''' use.
        ''' </summary>
        Private voidTransactionByTenderIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for processRefundAndConfirmation, shared by all later
        ''' asynchronous calls of that operation.
        ''' </summary>
        Private processRefundAndConfirmationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for releaseCheckoutToken.
        ''' </summary>
        Private releaseCheckoutTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for retrieveTransactionConfirmations. It is separate from the
        ''' slot for the singular retrieveTransactionConfirmation further down.
        ''' </summary>
        Private retrieveTransactionConfirmationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for cancelTransaction. It has nothing to do with CancelAsync,
        ''' which cancels pending calls rather than invoking a remote operation.
        ''' </summary>
        Private cancelTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for RetrieveTransactionMetadata. The capital R matches the
        ''' remote operation name passed to InvokeAsync.
        ''' </summary>
        Private RetrieveTransactionMetadataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for obtainCheckoutToken.
        ''' </summary>
        Private obtainCheckoutTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for processTransaction. It is distinct from the slot for
        ''' processTransactionAndConfirmation.
        ''' </summary>
        Private processTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for fullTransactionReversal.
        ''' </summary>
        Private fullTransactionReversalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for UpdateTransaction.
        ''' </summary>
        Private UpdateTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for fullTransactionReversalByTenderId.
        ''' </summary>
        Private fullTransactionReversalByTenderIdOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for RetrieveDataAccessAndFlowRuleSpecifications.
        ''' </summary>
        Private RetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for retrieveTransactionConfirmation, the singular form.
        ''' </summary>
        Private retrieveTransactionConfirmationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for processReceiptData.
        ''' </summary>
        Private processReceiptDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for voidTransaction. It is distinct from the slot for
        ''' voidTransactionByTenderId.
        ''' </summary>
        Private voidTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback slot for pingPosGatewayConnectivity.
        ''' </summary>
        Private pingPosGatewayConnectivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once UseDefaultCredentials counts as chosen, either by an assignment through the
        ''' shadowed property or by the constructor for a non-local endpoint. False means the
        ''' current value was set automatically for a localhost endpoint, so the Url setter may
        ''' still withdraw it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs before any endpoint is assigned, so MyBase.Url holds no
            ' address when the shadowed Url setter compares the old endpoint with the new one.
            MyBase.New
            ' The endpoint comes from application settings and goes through the shadowed Url
            ' setter. The old base Url is still empty at this point, so
            ' IsLocalFileSystemWebService returns False for it and the setter leaves credentials
            ' untouched.
            Me.Url = My.MySettings.Default.PosLink_PaydiantWebService_PosGatewayService
            ' A localhost endpoint on port 1024 or higher, for example port 8080, takes this
            ' branch. Localhost on port 80, or any other host, goes to Else.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Undoes that side effect so the credentials just chosen count as automatic.
                ' Without this reset, the Url setter would never withdraw them when the endpoint
                ' later moves off localhost.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential setting counts as settled, so later Url
                ' changes never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this object through a
        ''' SoapHttpClientProtocol reference reaches the base Url directly and skips the credential
        ''' bookkeeping in the setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads the base value, so the getter and the base class never disagree about the
                ' endpoint.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. The endpoint being left is localhost on port
                ' 1024 or higher, credentials were set automatically, and the new endpoint is not
                ' such an address. Example: moving from localhost:8080 to a remote host clears
                ' default credentials, while moving from localhost:8080 to localhost:9090 keeps
                ' them. The old value is read here, before the assignment below replaces it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through the shadowed property would mark the value as caller-chosen.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the old endpoint has been inspected. Swapping the order
                ' would make the check compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url, so an assignment through a base-typed reference does not update
        ''' useDefaultCredentialsSetExplicitly.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Stores the value in the base class, which is what requests actually use.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, even one that repeats the current value. From
                ' then on the Url setter never changes credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event retrieveRefundReceiptCompleted As retrieveRefundReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event refreshCheckoutTokenCompleted As refreshCheckoutTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveConsumerInformationCompleted As retrieveConsumerInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event processTransactionAndConfirmationCompleted As processTransactionAndConfirmationCompletedEventHandler
        
        '''<remarks/>
        Public Event updatePurchaseTicketCompleted As updatePurchaseTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event voidTransactionByTenderIdCompleted As voidTransactionByTenderIdCompletedEventHandler
        
        '''<remarks/>
        Public Event processRefundAndConfirmationCompleted As processRefundAndConfirmationCompletedEventHandler
        
        '''<remarks/>
        Public Event releaseCheckoutTokenCompleted As releaseCheckoutTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveTransactionConfirmationsCompleted As retrieveTransactionConfirmationsCompletedEventHandler
        
        '''<remarks/>
        Public Event cancelTransactionCompleted As cancelTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveTransactionMetadataCompleted As RetrieveTransactionMetadataCompletedEventHandler
        
        '''<remarks/>
        Public Event obtainCheckoutTokenCompleted As obtainCheckoutTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event processTransactionCompleted As processTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event fullTransactionReversalCompleted As fullTransactionReversalCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateTransactionCompleted As UpdateTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event fullTransactionReversalByTenderIdCompleted As fullTransactionReversalByTenderIdCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveDataAccessAndFlowRuleSpecificationsCompleted As RetrieveDataAccessAndFlowRuleSpecificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveTransactionConfirmationCompleted As retrieveTransactionConfirmationCompletedEventHandler
        
        '''<remarks/>
        Public Event processReceiptDataCompleted As processReceiptDataCompletedEventHandler
        
        '''<remarks/>
        Public Event voidTransactionCompleted As voidTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event pingPosGatewayConnectivityCompleted As pingPosGatewayConnectivityCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveRefundReceipt(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal retrieveRefundReceiptRequest As retrieveRefundReceiptRequest) As <System.Xml.Serialization.XmlElementAttribute("retrieveRefundReceiptResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> retrieveRefundReceiptResponse
            ' Invoke blocks the calling thread. It serializes the request as the bare SOAP body
            ' element, posts it to Url and returns the deserialized response parts. A SOAP fault
            ' or transport failure surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("retrieveRefundReceipt", New Object() {retrieveRefundReceiptRequest})
            ' The response element is the only returned part, so index 0 holds it. A Nothing entry
            ' comes back as Nothing, and an object of another type raises InvalidCastException.
            Return CType(results(0),retrieveRefundReceiptResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveRefundReceiptAsync(ByVal retrieveRefundReceiptRequest As retrieveRefundReceiptRequest)
            ' Passes Nothing as userState, so handlers of retrieveRefundReceiptCompleted see a
            ' Nothing UserState and cannot tell overlapping calls of this form apart.
            Me.retrieveRefundReceiptAsync(retrieveRefundReceiptRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveRefundReceiptAsync(ByVal retrieveRefundReceiptRequest As retrieveRefundReceiptRequest, ByVal userState As Object)
            ' The delegate is created only on first use. Later calls skip the assignment and reuse
            ' the cached callback.
            If (Me.retrieveRefundReceiptOperationCompleted Is Nothing) Then
                ' Binds the callback to this instance's handler, which turns the untyped
                ' completion object into the typed event.
                Me.retrieveRefundReceiptOperationCompleted = AddressOf Me.OnretrieveRefundReceiptOperationCompleted
            End If
            ' Returns at once. The outcome arrives later through
            ' OnretrieveRefundReceiptOperationCompleted, posted to the synchronization context
            ' that was current when this call started.
            Me.InvokeAsync("retrieveRefundReceipt", New Object() {retrieveRefundReceiptRequest}, Me.retrieveRefundReceiptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class passes through the callback.
        ''' </summary>
        Private Sub OnretrieveRefundReceiptOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing delegate that Visual Basic creates for the event. With no
            ' subscribers, the result is dropped and no event args are built.
            If (Not (Me.retrieveRefundReceiptCompletedEvent) Is Nothing) Then
                ' The cast is strict, so any argument type other than InvokeCompletedEventArgs
                ' throws here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel inside the event args instead of being thrown, so
                ' handlers must check them before they read the result.
                RaiseEvent retrieveRefundReceiptCompleted(Me, New retrieveRefundReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function refreshCheckoutToken(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal refreshCheckoutTokenRequest As refreshCheckoutTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("refreshCheckoutTokenResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> refreshCheckoutTokenResponse
            ' Sends refreshCheckoutTokenRequest synchronously. The element name and namespace come
            ' from the attributes on the signature, and the SOAP action is empty.
            Dim results() As Object = Me.Invoke("refreshCheckoutToken", New Object() {refreshCheckoutTokenRequest})
            ' Index 0 is the refreshCheckoutTokenResponse element. The cast fails with
            ' InvalidCastException if the deserialized part has another type.
            Return CType(results(0),refreshCheckoutTokenResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub refreshCheckoutTokenAsync(ByVal refreshCheckoutTokenRequest As refreshCheckoutTokenRequest)
            ' Delegates to the overload below with userState Nothing.
            Me.refreshCheckoutTokenAsync(refreshCheckoutTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub refreshCheckoutTokenAsync(ByVal refreshCheckoutTokenRequest As refreshCheckoutTokenRequest, ByVal userState As Object)
            ' Lazy creation means the first asynchronous refreshCheckoutToken call pays for the
            ' delegate and later calls share it.
            If (Me.refreshCheckoutTokenOperationCompleted Is Nothing) Then
                Me.refreshCheckoutTokenOperationCompleted = AddressOf Me.OnrefreshCheckoutTokenOperationCompleted
            End If
            ' Non-blocking. Completion is reported through the callback with the same userState
            ' that was passed in.
            Me.InvokeAsync("refreshCheckoutToken", New Object() {refreshCheckoutTokenRequest}, Me.refreshCheckoutTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnrefreshCheckoutTokenOperationCompleted(ByVal arg As Object)
            ' Without refreshCheckoutTokenCompleted subscribers, a finished call leaves no trace,
            ' including any error it carried.
            If (Not (Me.refreshCheckoutTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results array together with the error, the cancellation flag and
                ' the userState in the typed args for refreshCheckoutTokenCompleted.
                RaiseEvent refreshCheckoutTokenCompleted(Me, New refreshCheckoutTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveConsumerInformation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal retrieveConsumerInformationRequest As retrieveConsumerInformationRequest) As <System.Xml.Serialization.XmlElementAttribute("retrieveConsumerInformationResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> retrieveConsumerInformationResponse
            ' Sends the request object as the whole SOAP body and waits for
            ' retrieveConsumerInformationResponse. Faults are raised as exceptions to the caller.
            Dim results() As Object = Me.Invoke("retrieveConsumerInformation", New Object() {retrieveConsumerInformationRequest})
            ' Takes the first and only result part. Option Strict Off does not loosen this
            ' explicit CType.
            Return CType(results(0),retrieveConsumerInformationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveConsumerInformationAsync(ByVal retrieveConsumerInformationRequest As retrieveConsumerInformationRequest)
            ' Convenience overload. Cancelling this call later by userState is not possible,
            ' because none is supplied.
            Me.retrieveConsumerInformationAsync(retrieveConsumerInformationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveConsumerInformationAsync(ByVal retrieveConsumerInformationRequest As retrieveConsumerInformationRequest, ByVal userState As Object)
            ' The check-then-assign is unsynchronized. Two threads starting the first call
            ' together may each create a delegate, and both target the same handler.
            If (Me.retrieveConsumerInformationOperationCompleted Is Nothing) Then
                Me.retrieveConsumerInformationOperationCompleted = AddressOf Me.OnretrieveConsumerInformationOperationCompleted
            End If
            ' The operation name string must match the remote operation exactly. It also selects
            ' the method metadata used for serialization.
            Me.InvokeAsync("retrieveConsumerInformation", New Object() {retrieveConsumerInformationRequest}, Me.retrieveConsumerInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when retrieveConsumerInformationAsync was called, which is
        ''' a UI thread when the call started from one.
        ''' </summary>
        Private Sub OnretrieveConsumerInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.retrieveConsumerInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises retrieveConsumerInformationCompleted. A handler that throws propagates
                ' the exception back into this callback.
                RaiseEvent retrieveConsumerInformationCompleted(Me, New retrieveConsumerInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processTransactionAndConfirmation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal processTransactionAndConfirmationRequest As processTransactionAndConfirmationRequest) As <System.Xml.Serialization.XmlElementAttribute("processTransactionAndConfirmationResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> processTransactionAndConfirmationResponse
            ' Synchronous round trip for processTransactionAndConfirmation. The caller's thread
            ' waits until the response is deserialized or an exception is thrown.
            Dim results() As Object = Me.Invoke("processTransactionAndConfirmation", New Object() {processTransactionAndConfirmationRequest})
            ' Returns the deserialized processTransactionAndConfirmationResponse, or Nothing if
            ' the first part came back empty.
            Return CType(results(0),processTransactionAndConfirmationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processTransactionAndConfirmationAsync(ByVal processTransactionAndConfirmationRequest As processTransactionAndConfirmationRequest)
            ' Supplies Nothing as the user state for the shared overload.
            Me.processTransactionAndConfirmationAsync(processTransactionAndConfirmationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processTransactionAndConfirmationAsync(ByVal processTransactionAndConfirmationRequest As processTransactionAndConfirmationRequest, ByVal userState As Object)
            ' The callback is built once per instance, on the first asynchronous
            ' processTransactionAndConfirmation call.
            If (Me.processTransactionAndConfirmationOperationCompleted Is Nothing) Then
                Me.processTransactionAndConfirmationOperationCompleted = AddressOf Me.OnprocessTransactionAndConfirmationOperationCompleted
            End If
            ' Queues the call and returns. The request object should not be changed until
            ' serialization has happened.
            Me.InvokeAsync("processTransactionAndConfirmation", New Object() {processTransactionAndConfirmationRequest}, Me.processTransactionAndConfirmationOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessTransactionAndConfirmationOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to
            ' processTransactionAndConfirmationCompleted.
            If (Not (Me.processTransactionAndConfirmationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the error and cancellation state here instead of through an
                ' exception.
                RaiseEvent processTransactionAndConfirmationCompleted(Me, New processTransactionAndConfirmationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function updatePurchaseTicket(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal updatePurchaseTicketRequest As updatePurchaseTicketRequest) As <System.Xml.Serialization.XmlElementAttribute("updatePurchaseTicketResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> updatePurchaseTicketResponse
            ' Blocking updatePurchaseTicket call with literal, bare serialization, so the request
            ' type itself forms the body element.
            Dim results() As Object = Me.Invoke("updatePurchaseTicket", New Object() {updatePurchaseTicketRequest})
            ' A single response part is expected, and index 0 is cast to
            ' updatePurchaseTicketResponse.
            Return CType(results(0),updatePurchaseTicketResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updatePurchaseTicketAsync(ByVal updatePurchaseTicketRequest As updatePurchaseTicketRequest)
            ' Forwards with a Nothing state object.
            Me.updatePurchaseTicketAsync(updatePurchaseTicketRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updatePurchaseTicketAsync(ByVal updatePurchaseTicketRequest As updatePurchaseTicketRequest, ByVal userState As Object)
            ' Caches the updatePurchaseTicket completion callback on first asynchronous use.
            If (Me.updatePurchaseTicketOperationCompleted Is Nothing) Then
                Me.updatePurchaseTicketOperationCompleted = AddressOf Me.OnupdatePurchaseTicketOperationCompleted
            End If
            ' Starts the asynchronous call. Results come back through
            ' OnupdatePurchaseTicketOperationCompleted.
            Me.InvokeAsync("updatePurchaseTicket", New Object() {updatePurchaseTicketRequest}, Me.updatePurchaseTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePurchaseTicketOperationCompleted(ByVal arg As Object)
            ' Subscriber check against the event's backing field.
            If (Not (Me.updatePurchaseTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds updatePurchaseTicketCompletedEventArgs from the raw results and status,
                ' then raises the event with this proxy as sender.
                RaiseEvent updatePurchaseTicketCompleted(Me, New updatePurchaseTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function voidTransactionByTenderId(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal voidTransactionByTenderIdRequest As voidTransactionByTenderIdRequest) As <System.Xml.Serialization.XmlElementAttribute("voidTransactionByTenderIdResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> voidTransactionByTenderIdResponse
            ' Synchronous call of voidTransactionByTenderId. Network or SOAP errors throw from
            ' this line.
            Dim results() As Object = Me.Invoke("voidTransactionByTenderId", New Object() {voidTransactionByTenderIdRequest})
            ' The first result part is the response element declared on the return type.
            Return CType(results(0),voidTransactionByTenderIdResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub voidTransactionByTenderIdAsync(ByVal voidTransactionByTenderIdRequest As voidTransactionByTenderIdRequest)
            ' Single-argument form. Completion still raises voidTransactionByTenderIdCompleted,
            ' with a Nothing UserState.
            Me.voidTransactionByTenderIdAsync(voidTransactionByTenderIdRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub voidTransactionByTenderIdAsync(ByVal voidTransactionByTenderIdRequest As voidTransactionByTenderIdRequest, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled once here.
            If (Me.voidTransactionByTenderIdOperationCompleted Is Nothing) Then
                Me.voidTransactionByTenderIdOperationCompleted = AddressOf Me.OnvoidTransactionByTenderIdOperationCompleted
            End If
            ' The userState is stored with the pending call, so CancelAsync with the same object
            ' can target it.
            Me.InvokeAsync("voidTransactionByTenderId", New Object() {voidTransactionByTenderIdRequest}, Me.voidTransactionByTenderIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnvoidTransactionByTenderIdOperationCompleted(ByVal arg As Object)
            ' No subscribers means no args are constructed and the outcome is discarded.
            If (Not (Me.voidTransactionByTenderIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs results, error, cancellation and state into
                ' voidTransactionByTenderIdCompletedEventArgs for handlers.
                RaiseEvent voidTransactionByTenderIdCompleted(Me, New voidTransactionByTenderIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processRefundAndConfirmation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal processRefundAndConfirmationRequest As processRefundAndConfirmationRequest) As <System.Xml.Serialization.XmlElementAttribute("processRefundAndConfirmationResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> processRefundAndConfirmationResponse
            ' Blocks until processRefundAndConfirmationResponse arrives or an exception is thrown.
            Dim results() As Object = Me.Invoke("processRefundAndConfirmation", New Object() {processRefundAndConfirmationRequest})
            ' Casts the first deserialized part. An empty response body yields Nothing rather than
            ' an exception.
            Return CType(results(0),processRefundAndConfirmationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processRefundAndConfirmationAsync(ByVal processRefundAndConfirmationRequest As processRefundAndConfirmationRequest)
            ' Overload without user state.
            Me.processRefundAndConfirmationAsync(processRefundAndConfirmationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processRefundAndConfirmationAsync(ByVal processRefundAndConfirmationRequest As processRefundAndConfirmationRequest, ByVal userState As Object)
            ' Lazily binds OnprocessRefundAndConfirmationOperationCompleted.
            If (Me.processRefundAndConfirmationOperationCompleted Is Nothing) Then
                Me.processRefundAndConfirmationOperationCompleted = AddressOf Me.OnprocessRefundAndConfirmationOperationCompleted
            End If
            ' Begins the asynchronous exchange and returns without waiting.
            Me.InvokeAsync("processRefundAndConfirmation", New Object() {processRefundAndConfirmationRequest}, Me.processRefundAndConfirmationOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessRefundAndConfirmationOperationCompleted(ByVal arg As Object)
            ' Handler runs only if processRefundAndConfirmationCompleted has subscribers.
            If (Not (Me.processRefundAndConfirmationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures reach subscribers through the Error property of the args.
                RaiseEvent processRefundAndConfirmationCompleted(Me, New processRefundAndConfirmationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function releaseCheckoutToken(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal releaseCheckoutTokenRequest As releaseCheckoutTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("releaseCheckoutTokenResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> releaseCheckoutTokenResponse
            ' Synchronous releaseCheckoutToken exchange using the element names from the
            ' attributes.
            Dim results() As Object = Me.Invoke("releaseCheckoutToken", New Object() {releaseCheckoutTokenRequest})
            ' Returns the response cast from result index 0.
            Return CType(results(0),releaseCheckoutTokenResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub releaseCheckoutTokenAsync(ByVal releaseCheckoutTokenRequest As releaseCheckoutTokenRequest)
            ' Forwards with Nothing as userState.
            Me.releaseCheckoutTokenAsync(releaseCheckoutTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub releaseCheckoutTokenAsync(ByVal releaseCheckoutTokenRequest As releaseCheckoutTokenRequest, ByVal userState As Object)
            ' The callback for releaseCheckoutToken is created on demand and then cached in its
            ' field.
            If (Me.releaseCheckoutTokenOperationCompleted Is Nothing) Then
                Me.releaseCheckoutTokenOperationCompleted = AddressOf Me.OnreleaseCheckoutTokenOperationCompleted
            End If
            ' Returns immediately. The base class invokes the cached callback when the call ends,
            ' whether it succeeded, failed or was cancelled.
            Me.InvokeAsync("releaseCheckoutToken", New Object() {releaseCheckoutTokenRequest}, Me.releaseCheckoutTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnreleaseCheckoutTokenOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate before doing any work.
            If (Not (Me.releaseCheckoutTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the outcome to releaseCheckoutTokenCompleted subscribers.
                RaiseEvent releaseCheckoutTokenCompleted(Me, New releaseCheckoutTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveTransactionConfirmations(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal retrieveTransactionConfirmationsRequest As retrieveTransactionConfirmationsRequest) As <System.Xml.Serialization.XmlElementAttribute("retrieveTransactionConfirmationsResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> retrieveTransactionConfirmationsResponse
            ' Blocking call for the plural retrieveTransactionConfirmations operation, separate
            ' from the singular one below.
            Dim results() As Object = Me.Invoke("retrieveTransactionConfirmations", New Object() {retrieveTransactionConfirmationsRequest})
            ' Index 0 holds retrieveTransactionConfirmationsResponse.
            Return CType(results(0),retrieveTransactionConfirmationsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveTransactionConfirmationsAsync(ByVal retrieveTransactionConfirmationsRequest As retrieveTransactionConfirmationsRequest)
            ' Supplies a Nothing user state.
            Me.retrieveTransactionConfirmationsAsync(retrieveTransactionConfirmationsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveTransactionConfirmationsAsync(ByVal retrieveTransactionConfirmationsRequest As retrieveTransactionConfirmationsRequest, ByVal userState As Object)
            ' First asynchronous use creates the delegate, and later uses reuse it.
            If (Me.retrieveTransactionConfirmationsOperationCompleted Is Nothing) Then
                Me.retrieveTransactionConfirmationsOperationCompleted = AddressOf Me.OnretrieveTransactionConfirmationsOperationCompleted
            End If
            ' Passes the operation name, the request array, the cached callback and the caller's
            ' state to the base class.
            Me.InvokeAsync("retrieveTransactionConfirmations", New Object() {retrieveTransactionConfirmationsRequest}, Me.retrieveTransactionConfirmationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrieveTransactionConfirmationsOperationCompleted(ByVal arg As Object)
            ' Drops the result silently if nobody listens.
            If (Not (Me.retrieveTransactionConfirmationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises retrieveTransactionConfirmationsCompleted with typed args built from the
                ' base-class outcome.
                RaiseEvent retrieveTransactionConfirmationsCompleted(Me, New retrieveTransactionConfirmationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function cancelTransaction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal cancelTransactionRequest As cancelTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute("cancelTransactionResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> cancelTransactionResponse
            ' Sends a cancelTransaction request and waits. This is a remote call, not the local
            ' CancelAsync.
            Dim results() As Object = Me.Invoke("cancelTransaction", New Object() {cancelTransactionRequest})
            ' Returns the cancelTransactionResponse element from the first part.
            Return CType(results(0),cancelTransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cancelTransactionAsync(ByVal cancelTransactionRequest As cancelTransactionRequest)
            ' Forwards with Nothing as userState.
            Me.cancelTransactionAsync(cancelTransactionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cancelTransactionAsync(ByVal cancelTransactionRequest As cancelTransactionRequest, ByVal userState As Object)
            ' Lazy delegate creation for cancelTransaction.
            If (Me.cancelTransactionOperationCompleted Is Nothing) Then
                Me.cancelTransactionOperationCompleted = AddressOf Me.OncancelTransactionOperationCompleted
            End If
            ' Starts the remote cancelTransaction call asynchronously. Aborting it locally would
            ' need CancelAsync with the same userState.
            Me.InvokeAsync("cancelTransaction", New Object() {cancelTransactionRequest}, Me.cancelTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelTransactionOperationCompleted(ByVal arg As Object)
            ' Subscriber check on cancelTransactionCompleted.
            If (Not (Me.cancelTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged into the typed args.
                RaiseEvent cancelTransactionCompleted(Me, New cancelTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function RetrieveTransactionMetadata(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal RetrieveTransactionMetadataRequest As RetrieveTransactionMetadataRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrieveTransactionMetadataResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> RetrieveTransactionMetadataResponse
            ' Blocking RetrieveTransactionMetadata call. The operation name keeps its leading
            ' capital, as the remote service expects.
            Dim results() As Object = Me.Invoke("RetrieveTransactionMetadata", New Object() {RetrieveTransactionMetadataRequest})
            ' Casts the first part to RetrieveTransactionMetadataResponse.
            Return CType(results(0),RetrieveTransactionMetadataResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveTransactionMetadataAsync(ByVal RetrieveTransactionMetadataRequest As RetrieveTransactionMetadataRequest)
            ' Overload without user state.
            Me.RetrieveTransactionMetadataAsync(RetrieveTransactionMetadataRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveTransactionMetadataAsync(ByVal RetrieveTransactionMetadataRequest As RetrieveTransactionMetadataRequest, ByVal userState As Object)
            ' Creates the RetrieveTransactionMetadata callback once per proxy instance.
            If (Me.RetrieveTransactionMetadataOperationCompleted Is Nothing) Then
                Me.RetrieveTransactionMetadataOperationCompleted = AddressOf Me.OnRetrieveTransactionMetadataOperationCompleted
            End If
            ' Non-blocking start. The completion handler below receives the result.
            Me.InvokeAsync("RetrieveTransactionMetadata", New Object() {RetrieveTransactionMetadataRequest}, Me.RetrieveTransactionMetadataOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveTransactionMetadataOperationCompleted(ByVal arg As Object)
            ' No work is done unless RetrieveTransactionMetadataCompleted has handlers.
            If (Not (Me.RetrieveTransactionMetadataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps and forwards the outcome to handlers.
                RaiseEvent RetrieveTransactionMetadataCompleted(Me, New RetrieveTransactionMetadataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function obtainCheckoutToken(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal obtainCheckoutTokenRequest As obtainCheckoutTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("obtainCheckoutTokenResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> obtainCheckoutTokenResponse
            ' Synchronous obtainCheckoutToken call. The result is available only after the full
            ' response has been received and deserialized.
            Dim results() As Object = Me.Invoke("obtainCheckoutToken", New Object() {obtainCheckoutTokenRequest})
            ' Index 0 carries obtainCheckoutTokenResponse.
            Return CType(results(0),obtainCheckoutTokenResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obtainCheckoutTokenAsync(ByVal obtainCheckoutTokenRequest As obtainCheckoutTokenRequest)
            ' Forwards with Nothing as userState.
            Me.obtainCheckoutTokenAsync(obtainCheckoutTokenRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obtainCheckoutTokenAsync(ByVal obtainCheckoutTokenRequest As obtainCheckoutTokenRequest, ByVal userState As Object)
            ' The delegate is cached after the first asynchronous obtainCheckoutToken call.
            If (Me.obtainCheckoutTokenOperationCompleted Is Nothing) Then
                Me.obtainCheckoutTokenOperationCompleted = AddressOf Me.OnobtainCheckoutTokenOperationCompleted
            End If
            ' Begins the call. Completion is marshalled to the captured synchronization context.
            Me.InvokeAsync("obtainCheckoutToken", New Object() {obtainCheckoutTokenRequest}, Me.obtainCheckoutTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnobtainCheckoutTokenOperationCompleted(ByVal arg As Object)
            ' Skips raising when there are no subscribers.
            If (Not (Me.obtainCheckoutTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args let handlers read the response once Error is Nothing and Cancelled is
                ' False.
                RaiseEvent obtainCheckoutTokenCompleted(Me, New obtainCheckoutTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processTransaction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal processTransactionRequest As processTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute("processTransactionResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> processTransactionResponse
            ' Blocking processTransaction call, distinct from processTransactionAndConfirmation
            ' above.
            Dim results() As Object = Me.Invoke("processTransaction", New Object() {processTransactionRequest})
            ' Casts result index 0 to processTransactionResponse.
            Return CType(results(0),processTransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processTransactionAsync(ByVal processTransactionRequest As processTransactionRequest)
            ' Supplies a Nothing state.
            Me.processTransactionAsync(processTransactionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processTransactionAsync(ByVal processTransactionRequest As processTransactionRequest, ByVal userState As Object)
            ' Lazily creates and caches the processTransaction callback.
            If (Me.processTransactionOperationCompleted Is Nothing) Then
                Me.processTransactionOperationCompleted = AddressOf Me.OnprocessTransactionOperationCompleted
            End If
            ' Returns immediately after queuing the request.
            Me.InvokeAsync("processTransaction", New Object() {processTransactionRequest}, Me.processTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessTransactionOperationCompleted(ByVal arg As Object)
            ' Checks the backing delegate of processTransactionCompleted.
            If (Not (Me.processTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures and cancellation arrive in the args, not as exceptions.
                RaiseEvent processTransactionCompleted(Me, New processTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function fullTransactionReversal(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal fullTransactionReversalRequest As fullTransactionReversalRequest) As <System.Xml.Serialization.XmlElementAttribute("fullTransactionReversalResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> fullTransactionReversalResponse
            ' Synchronous fullTransactionReversal round trip. SOAP faults surface as exceptions.
            Dim results() As Object = Me.Invoke("fullTransactionReversal", New Object() {fullTransactionReversalRequest})
            ' First part cast to fullTransactionReversalResponse.
            Return CType(results(0),fullTransactionReversalResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fullTransactionReversalAsync(ByVal fullTransactionReversalRequest As fullTransactionReversalRequest)
            ' Forwards with Nothing as userState.
            Me.fullTransactionReversalAsync(fullTransactionReversalRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fullTransactionReversalAsync(ByVal fullTransactionReversalRequest As fullTransactionReversalRequest, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.fullTransactionReversalOperationCompleted Is Nothing) Then
                Me.fullTransactionReversalOperationCompleted = AddressOf Me.OnfullTransactionReversalOperationCompleted
            End If
            ' Starts the asynchronous fullTransactionReversal call with the caller's state
            ' attached.
            Me.InvokeAsync("fullTransactionReversal", New Object() {fullTransactionReversalRequest}, Me.fullTransactionReversalOperationCompleted, userState)
        End Sub
        
        Private Sub OnfullTransactionReversalOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are allocated.
            If (Not (Me.fullTransactionReversalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises fullTransactionReversalCompleted with the outcome.
                RaiseEvent fullTransactionReversalCompleted(Me, New fullTransactionReversalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function UpdateTransaction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal UpdateTransactionRequest As UpdateTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdateTransactionResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> UpdateTransactionResponse
            ' Blocking UpdateTransaction call, unrelated to updatePurchaseTicket despite the
            ' similar naming.
            Dim results() As Object = Me.Invoke("UpdateTransaction", New Object() {UpdateTransactionRequest})
            ' Returns the UpdateTransactionResponse found at index 0.
            Return CType(results(0),UpdateTransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal UpdateTransactionRequest As UpdateTransactionRequest)
            ' Single-argument overload with a Nothing state.
            Me.UpdateTransactionAsync(UpdateTransactionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTransactionAsync(ByVal UpdateTransactionRequest As UpdateTransactionRequest, ByVal userState As Object)
            ' UpdateTransaction callback created lazily.
            If (Me.UpdateTransactionOperationCompleted Is Nothing) Then
                Me.UpdateTransactionOperationCompleted = AddressOf Me.OnUpdateTransactionOperationCompleted
            End If
            ' Queues the call and returns to the caller at once.
            Me.InvokeAsync("UpdateTransaction", New Object() {UpdateTransactionRequest}, Me.UpdateTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTransactionOperationCompleted(ByVal arg As Object)
            ' Subscriber check for UpdateTransactionCompleted.
            If (Not (Me.UpdateTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Converts the untyped outcome into UpdateTransactionCompletedEventArgs.
                RaiseEvent UpdateTransactionCompleted(Me, New UpdateTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function fullTransactionReversalByTenderId(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal fullTransactionReversalByTenderIdRequest As fullTransactionReversalByTenderIdRequest) As <System.Xml.Serialization.XmlElementAttribute("fullTransactionReversalByTenderIdResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> fullTransactionReversalByTenderIdResponse
            ' Synchronous fullTransactionReversalByTenderId call. The waiting thread is blocked
            ' for the whole round trip.
            Dim results() As Object = Me.Invoke("fullTransactionReversalByTenderId", New Object() {fullTransactionReversalByTenderIdRequest})
            ' Casts the first part to fullTransactionReversalByTenderIdResponse.
            Return CType(results(0),fullTransactionReversalByTenderIdResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fullTransactionReversalByTenderIdAsync(ByVal fullTransactionReversalByTenderIdRequest As fullTransactionReversalByTenderIdRequest)
            ' Forwards with Nothing as the user state.
            Me.fullTransactionReversalByTenderIdAsync(fullTransactionReversalByTenderIdRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fullTransactionReversalByTenderIdAsync(ByVal fullTransactionReversalByTenderIdRequest As fullTransactionReversalByTenderIdRequest, ByVal userState As Object)
            ' Builds the delegate once and stores it for reuse.
            If (Me.fullTransactionReversalByTenderIdOperationCompleted Is Nothing) Then
                Me.fullTransactionReversalByTenderIdOperationCompleted = AddressOf Me.OnfullTransactionReversalByTenderIdOperationCompleted
            End If
            ' Starts the asynchronous call. The result is delivered via
            ' OnfullTransactionReversalByTenderIdOperationCompleted.
            Me.InvokeAsync("fullTransactionReversalByTenderId", New Object() {fullTransactionReversalByTenderIdRequest}, Me.fullTransactionReversalByTenderIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnfullTransactionReversalByTenderIdOperationCompleted(ByVal arg As Object)
            ' Returns early, leaving the result unused, when there are no handlers.
            If (Not (Me.fullTransactionReversalByTenderIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the results array wrapped in typed args.
                RaiseEvent fullTransactionReversalByTenderIdCompleted(Me, New fullTransactionReversalByTenderIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function RetrieveDataAccessAndFlowRuleSpecifications(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal RetrieveDataAccessAndFlowRuleSpecificationsRequest As RetrieveDataAccessAndFlowRuleSpecificationsRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrieveDataAccessAndFlowRuleSpecificationsResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> RetrieveDataAccessAndFlowRuleSpecificationsResponse
            ' Blocking call of RetrieveDataAccessAndFlowRuleSpecifications with bare literal
            ' serialization.
            Dim results() As Object = Me.Invoke("RetrieveDataAccessAndFlowRuleSpecifications", New Object() {RetrieveDataAccessAndFlowRuleSpecificationsRequest})
            ' Result index 0 is the declared response element.
            Return CType(results(0),RetrieveDataAccessAndFlowRuleSpecificationsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveDataAccessAndFlowRuleSpecificationsAsync(ByVal RetrieveDataAccessAndFlowRuleSpecificationsRequest As RetrieveDataAccessAndFlowRuleSpecificationsRequest)
            ' Overload passing Nothing as userState.
            Me.RetrieveDataAccessAndFlowRuleSpecificationsAsync(RetrieveDataAccessAndFlowRuleSpecificationsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveDataAccessAndFlowRuleSpecificationsAsync(ByVal RetrieveDataAccessAndFlowRuleSpecificationsRequest As RetrieveDataAccessAndFlowRuleSpecificationsRequest, ByVal userState As Object)
            ' The callback is created on first asynchronous use.
            If (Me.RetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted Is Nothing) Then
                Me.RetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted = AddressOf Me.OnRetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted
            End If
            ' Non-blocking start of RetrieveDataAccessAndFlowRuleSpecifications.
            Me.InvokeAsync("RetrieveDataAccessAndFlowRuleSpecifications", New Object() {RetrieveDataAccessAndFlowRuleSpecificationsRequest}, Me.RetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveDataAccessAndFlowRuleSpecificationsOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building args.
            If (Not (Me.RetrieveDataAccessAndFlowRuleSpecificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the completion event with the outcome and the caller's state.
                RaiseEvent RetrieveDataAccessAndFlowRuleSpecificationsCompleted(Me, New RetrieveDataAccessAndFlowRuleSpecificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveTransactionConfirmation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal retrieveTransactionConfirmationRequest As retrieveTransactionConfirmationRequest) As <System.Xml.Serialization.XmlElementAttribute("retrieveTransactionConfirmationResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> retrieveTransactionConfirmationResponse
            ' Synchronous singular retrieveTransactionConfirmation call. Its request and response
            ' types differ from the plural operation above.
            Dim results() As Object = Me.Invoke("retrieveTransactionConfirmation", New Object() {retrieveTransactionConfirmationRequest})
            ' Casts index 0 to retrieveTransactionConfirmationResponse.
            Return CType(results(0),retrieveTransactionConfirmationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveTransactionConfirmationAsync(ByVal retrieveTransactionConfirmationRequest As retrieveTransactionConfirmationRequest)
            ' Forwards with a Nothing state.
            Me.retrieveTransactionConfirmationAsync(retrieveTransactionConfirmationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveTransactionConfirmationAsync(ByVal retrieveTransactionConfirmationRequest As retrieveTransactionConfirmationRequest, ByVal userState As Object)
            ' Lazily assigns the singular-operation callback.
            If (Me.retrieveTransactionConfirmationOperationCompleted Is Nothing) Then
                Me.retrieveTransactionConfirmationOperationCompleted = AddressOf Me.OnretrieveTransactionConfirmationOperationCompleted
            End If
            ' Begins the call and returns. The handler below reports the outcome.
            Me.InvokeAsync("retrieveTransactionConfirmation", New Object() {retrieveTransactionConfirmationRequest}, Me.retrieveTransactionConfirmationOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrieveTransactionConfirmationOperationCompleted(ByVal arg As Object)
            ' Nothing happens on completion if retrieveTransactionConfirmationCompleted has no
            ' handlers.
            If (Not (Me.retrieveTransactionConfirmationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and state to handlers.
                RaiseEvent retrieveTransactionConfirmationCompleted(Me, New retrieveTransactionConfirmationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processReceiptData(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal processReceiptDataRequest As processReceiptDataRequest) As <System.Xml.Serialization.XmlElementAttribute("processReceiptDataResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> processReceiptDataResponse
            ' Blocking processReceiptData exchange. Exceptions reach the caller directly.
            Dim results() As Object = Me.Invoke("processReceiptData", New Object() {processReceiptDataRequest})
            ' Returns processReceiptDataResponse from result index 0.
            Return CType(results(0),processReceiptDataResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processReceiptDataAsync(ByVal processReceiptDataRequest As processReceiptDataRequest)
            ' Overload without a state object.
            Me.processReceiptDataAsync(processReceiptDataRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processReceiptDataAsync(ByVal processReceiptDataRequest As processReceiptDataRequest, ByVal userState As Object)
            ' Creates the processReceiptData callback once.
            If (Me.processReceiptDataOperationCompleted Is Nothing) Then
                Me.processReceiptDataOperationCompleted = AddressOf Me.OnprocessReceiptDataOperationCompleted
            End If
            ' Queues the asynchronous call.
            Me.InvokeAsync("processReceiptData", New Object() {processReceiptDataRequest}, Me.processReceiptDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessReceiptDataOperationCompleted(ByVal arg As Object)
            ' Backing-delegate check for processReceiptDataCompleted.
            If (Not (Me.processReceiptDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in processReceiptDataCompletedEventArgs.
                RaiseEvent processReceiptDataCompleted(Me, New processReceiptDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function voidTransaction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal voidTransactionRequest As voidTransactionRequest) As <System.Xml.Serialization.XmlElementAttribute("voidTransactionResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> voidTransactionResponse
            ' Synchronous voidTransaction call, distinct from voidTransactionByTenderId.
            Dim results() As Object = Me.Invoke("voidTransaction", New Object() {voidTransactionRequest})
            ' Casts the first part to voidTransactionResponse.
            Return CType(results(0),voidTransactionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub voidTransactionAsync(ByVal voidTransactionRequest As voidTransactionRequest)
            ' Forwards with Nothing as userState.
            Me.voidTransactionAsync(voidTransactionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub voidTransactionAsync(ByVal voidTransactionRequest As voidTransactionRequest, ByVal userState As Object)
            ' Lazily creates the voidTransaction callback.
            If (Me.voidTransactionOperationCompleted Is Nothing) Then
                Me.voidTransactionOperationCompleted = AddressOf Me.OnvoidTransactionOperationCompleted
            End If
            ' Starts the call without waiting for it.
            Me.InvokeAsync("voidTransaction", New Object() {voidTransactionRequest}, Me.voidTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnvoidTransactionOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.voidTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the outcome through voidTransactionCompleted.
                RaiseEvent voidTransactionCompleted(Me, New voidTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function pingPosGatewayConnectivity(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.paydiant.com/pos-gateway")> ByVal pingPosGatewayConnectivityRequest As pingPosGatewayConnectivityRequest) As <System.Xml.Serialization.XmlElementAttribute("pingPosGatewayConnectivityResponse", [Namespace]:="http://www.paydiant.com/pos-gateway")> pingPosGatewayConnectivityResponse
            ' Blocking pingPosGatewayConnectivity call. An unreachable endpoint shows up as an
            ' exception thrown here, not as a response value.
            Dim results() As Object = Me.Invoke("pingPosGatewayConnectivity", New Object() {pingPosGatewayConnectivityRequest})
            ' Casts index 0 to pingPosGatewayConnectivityResponse.
            Return CType(results(0),pingPosGatewayConnectivityResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pingPosGatewayConnectivityAsync(ByVal pingPosGatewayConnectivityRequest As pingPosGatewayConnectivityRequest)
            ' Forwards with a Nothing state object.
            Me.pingPosGatewayConnectivityAsync(pingPosGatewayConnectivityRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pingPosGatewayConnectivityAsync(ByVal pingPosGatewayConnectivityRequest As pingPosGatewayConnectivityRequest, ByVal userState As Object)
            ' Caches the ping callback after first use.
            If (Me.pingPosGatewayConnectivityOperationCompleted Is Nothing) Then
                Me.pingPosGatewayConnectivityOperationCompleted = AddressOf Me.OnpingPosGatewayConnectivityOperationCompleted
            End If
            ' Starts the ping asynchronously. A connection failure is reported later through Error
            ' in the completion event.
            Me.InvokeAsync("pingPosGatewayConnectivity", New Object() {pingPosGatewayConnectivityRequest}, Me.pingPosGatewayConnectivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnpingPosGatewayConnectivityOperationCompleted(ByVal arg As Object)
            ' Checks for handlers of pingPosGatewayConnectivityCompleted.
            If (Not (Me.pingPosGatewayConnectivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the ping completion event with the typed args.
                RaiseEvent pingPosGatewayConnectivityCompleted(Me, New pingPosGatewayConnectivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which cancels the pending asynchronous call registered
            ' with this userState. Its completion event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the automatic credential rule. It is
        ''' consulted by the constructor and by the Url setter for both the old and the new address.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or the empty string counts as not local. This is the case seen for the old
            ' endpoint while the constructor assigns the first Url.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for malformed or relative text, so a bad endpoint
            ' setting fails in the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. The port must be at least 1024, and the host must equal
            ' localhost ignoring case. Example: localhost:8080 gives True, while localhost on
            ' default port 80 or a numeric loopback address gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host or a port below 1024 ends here as not local.
            Return false
        End Function
    End Class
    
End Namespace
