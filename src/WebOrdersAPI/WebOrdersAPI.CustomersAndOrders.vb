' Sends customer, delivery-location, order and location-status requests to a SOAP web service and
' returns typed result objects, either by blocking or through completion events. Operations share
' one pattern. A synchronous method marked with SoapDocumentMethodAttribute calls Invoke with its
' own name and an argument array. An Async overload forwards Nothing as user state to a fuller
' overload, which lazily stores a callback delegate in a per-operation instance field and calls
' InvokeAsync. A private handler receives that callback and repackages the
' InvokeCompletedEventArgs into the operation's event. The Async methods carry no SOAP attributes
' because InvokeAsync looks up the synchronous method by the name string, so that method's name,
' parameter order and attributes govern serialization on both paths.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for asynchronous GetCompanyAccountDetails calls. InvokeAsync passes
        ''' an InvokeCompletedEventArgs boxed as Object, which is why it is cast back before its
        ''' parts are copied into the operation's typed event args.
        ''' </summary>
        Private Sub OnGetCompanyAccountDetailsOperationCompleted(ByVal arg As Object)
            ' GetCompanyAccountDetailsCompletedEvent is the backing field VB generates for the
            ' event. When no handler is attached it is Nothing, and the finished response is
            ' dropped without building any event args.
            If (Not (Me.GetCompanyAccountDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised for failed or cancelled calls too, with Error or Cancelled
                ' set instead of an exception being thrown, so subscribers must check those before
                ' using the result.
                RaiseEvent GetCompanyAccountDetailsCompleted(Me, New GetCompanyAccountDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the SOAPAction header value, and the named namespaces apply to the
        ''' request and response wrapper elements. Literal use with the Wrapped style sends the
        ''' parameters as child elements of a single element named after the method, so renaming a
        ''' parameter here changes the element name the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/GetCustomer", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomer(ByVal szToken As String, ByVal szEmailAddress As String) As cGetCustomerResult
            ' Invoke finds this method's metadata by the string name, serializes the array by
            ' position against this method's parameters, and blocks until the response arrives. A
            ' SOAP fault from the service surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("GetCustomer", New Object() {szToken, szEmailAddress})
            ' The return value is element 0 of the results array; with no ByRef parameters it is
            ' the only element. For example, GetCustomer(token, email) yields a one-element array
            ' holding the deserialized cGetCustomerResult.
            Return CType(results(0),cGetCustomerResult)
        End Function
        
        ''' <summary>
        ''' Because this overload passes Nothing as user state, the completed event's UserState is
        ''' Nothing. Several concurrent GetCustomer calls made through it cannot be told apart by
        ''' that value.
        ''' </summary>
        Public Overloads Sub GetCustomerAsync(ByVal szToken As String, ByVal szEmailAddress As String)
            Me.GetCustomerAsync(szToken, szEmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetCustomer without blocking. The outcome is reported only through
        ''' GetCustomerCompleted, which is raised via OnGetCustomerOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetCustomerAsync(ByVal szToken As String, ByVal szEmailAddress As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the instance field, so later
            ' calls reuse the same delegate instead of creating one per call.
            If (Me.GetCustomerOperationCompleted Is Nothing) Then
                Me.GetCustomerOperationCompleted = AddressOf Me.OnGetCustomerOperationCompleted
            End If
            ' userState rides along with the call and is handed back unchanged in the event args'
            ' UserState, letting a handler match a completion to the request that started it.
            Me.InvokeAsync("GetCustomer", New Object() {szToken, szEmailAddress}, Me.GetCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous GetCustomer call finishes. It turns the generic
        ''' InvokeCompletedEventArgs into GetCustomerCompletedEventArgs, carrying the raw Results
        ''' array so the typed args can expose the customer result.
        ''' </summary>
        Private Sub OnGetCustomerOperationCompleted(ByVal arg As Object)
            ' If nothing has subscribed to GetCustomerCompleted, the response is discarded
            ' silently; attaching a handler after the call has started still works as long as it
            ' is attached before completion.
            If (Not (Me.GetCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerCompleted(Me, New GetCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateCustomerFields identifies the customer by number rather than by e-mail address.
        ''' Its arrUpdateFields array is serialized as one XML element holding the entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/UpdateCustomerFields", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateCustomerFields(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal arrUpdateFields() As cCustomerUpdateFields) As cUpdateCustomerFieldsResult
            ' The array order must match the declared parameters, because serialization maps
            ' element 0 to szToken, 1 to lCustomerNo and 2 to arrUpdateFields. Reordering one side
            ' without the other breaks the request.
            Dim results() As Object = Me.Invoke("UpdateCustomerFields", New Object() {szToken, lCustomerNo, arrUpdateFields})
            ' The cast assumes the response deserialized into cUpdateCustomerFieldsResult, which
            ' the return type of this method declares to the serializer.
            Return CType(results(0),cUpdateCustomerFieldsResult)
        End Function
        
        ''' <summary>
        ''' Shorthand for the four-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub UpdateCustomerFieldsAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal arrUpdateFields() As cCustomerUpdateFields)
            Me.UpdateCustomerFieldsAsync(szToken, lCustomerNo, arrUpdateFields, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same three arguments, in the same order, are packed for InvokeAsync, which reuses
        ''' the serialization rules attached to UpdateCustomerFields.
        ''' </summary>
        Public Overloads Sub UpdateCustomerFieldsAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal arrUpdateFields() As cCustomerUpdateFields, ByVal userState As Object)
            If (Me.UpdateCustomerFieldsOperationCompleted Is Nothing) Then
                Me.UpdateCustomerFieldsOperationCompleted = AddressOf Me.OnUpdateCustomerFieldsOperationCompleted
            End If
            ' The method name string must exactly match the synchronous method's name. InvokeAsync
            ' uses it to find the SOAP metadata, so a typo fails at run time rather than at
            ' compile time.
            Me.InvokeAsync("UpdateCustomerFields", New Object() {szToken, lCustomerNo, arrUpdateFields}, Me.UpdateCustomerFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into UpdateCustomerFieldsCompletedEventArgs, carrying Results so
        ''' a handler can reach the cUpdateCustomerFieldsResult.
        ''' </summary>
        Private Sub OnUpdateCustomerFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomerFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCustomerFieldsCompleted(Me, New UpdateCustomerFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateCustomer sends two complex records, customer details and loyalty card details,
        ''' each serialized as a nested element under the wrapper, keyed by e-mail address.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/UpdateCustomer", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateCustomer(ByVal szToken As String, ByVal szEmailAddress As String, ByVal objCustomer As cUpdateCustomerRec, ByVal objLoyaltyCard As cLoyaltyCardRec) As cUpdateCustomerResult
            ' Four arguments in declared order: token, e-mail address, customer record and loyalty
            ' card record.
            Dim results() As Object = Me.Invoke("UpdateCustomer", New Object() {szToken, szEmailAddress, objCustomer, objLoyaltyCard})
            Return CType(results(0),cUpdateCustomerResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub UpdateCustomerAsync(ByVal szToken As String, ByVal szEmailAddress As String, ByVal objCustomer As cUpdateCustomerRec, ByVal objLoyaltyCard As cLoyaltyCardRec)
            Me.UpdateCustomerAsync(szToken, szEmailAddress, objCustomer, objLoyaltyCard, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts UpdateCustomer asynchronously; the delegate field is filled once per instance and
        ''' then reused.
        ''' </summary>
        Public Overloads Sub UpdateCustomerAsync(ByVal szToken As String, ByVal szEmailAddress As String, ByVal objCustomer As cUpdateCustomerRec, ByVal objLoyaltyCard As cLoyaltyCardRec, ByVal userState As Object)
            If (Me.UpdateCustomerOperationCompleted Is Nothing) Then
                Me.UpdateCustomerOperationCompleted = AddressOf Me.OnUpdateCustomerOperationCompleted
            End If
            ' The record objects are placed in the argument array by reference and serialized
            ' later, when the request is built. Changing them after this call but before the
            ' request is sent could change what is sent.
            Me.InvokeAsync("UpdateCustomer", New Object() {szToken, szEmailAddress, objCustomer, objLoyaltyCard}, Me.UpdateCustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateCustomerCompleted with the results, error, cancel flag and user state taken
        ''' from the finished call.
        ''' </summary>
        Private Sub OnUpdateCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCustomerCompleted(Me, New UpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CleanDeliveryLocationDuplicates takes only the token and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/CleanDeliveryLocationDuplicates", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CleanDeliveryLocationDuplicates(ByVal szToken As String)
            ' The results array from Invoke is ignored because the operation declares no return
            ' value. Success is signalled by returning normally and failure by an exception.
            Me.Invoke("CleanDeliveryLocationDuplicates", New Object() {szToken})
        End Sub
        
        ''' <summary>
        ''' Shorthand for the overload that takes a user state, passing Nothing.
        ''' </summary>
        Public Overloads Sub CleanDeliveryLocationDuplicatesAsync(ByVal szToken As String)
            Me.CleanDeliveryLocationDuplicatesAsync(szToken, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the clean-up call asynchronously, creating its completion delegate on first use.
        ''' </summary>
        Public Overloads Sub CleanDeliveryLocationDuplicatesAsync(ByVal szToken As String, ByVal userState As Object)
            If (Me.CleanDeliveryLocationDuplicatesOperationCompleted Is Nothing) Then
                Me.CleanDeliveryLocationDuplicatesOperationCompleted = AddressOf Me.OnCleanDeliveryLocationDuplicatesOperationCompleted
            End If
            ' The argument array holds just the token, matching the synchronous method's single
            ' parameter.
            Me.InvokeAsync("CleanDeliveryLocationDuplicates", New Object() {szToken}, Me.CleanDeliveryLocationDuplicatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the clean-up call; as with the other handlers, it is a no-op when
        ''' the event has no subscribers.
        ''' </summary>
        Private Sub OnCleanDeliveryLocationDuplicatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CleanDeliveryLocationDuplicatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to expose, so
                ' invokeArgs.Results is not passed on; handlers see only Error, Cancelled and
                ' UserState.
                RaiseEvent CleanDeliveryLocationDuplicatesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddDeliveryLocation attaches a cDeliveryAddressInfo record to the customer identified by
        ''' lCustomerNo and returns a cAddDeliveryLocationResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/AddDeliveryLocation", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDeliveryLocation(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal objDeliveryAddress As cDeliveryAddressInfo) As cAddDeliveryLocationResult
            ' Three arguments in declared order: token, customer number, then the address record
            ' as a nested element.
            Dim results() As Object = Me.Invoke("AddDeliveryLocation", New Object() {szToken, lCustomerNo, objDeliveryAddress})
            Return CType(results(0),cAddDeliveryLocationResult)
        End Function
        
        ''' <summary>
        ''' Shorthand for the four-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub AddDeliveryLocationAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal objDeliveryAddress As cDeliveryAddressInfo)
            Me.AddDeliveryLocationAsync(szToken, lCustomerNo, objDeliveryAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts AddDeliveryLocation asynchronously; the result arrives through
        ''' AddDeliveryLocationCompleted.
        ''' </summary>
        Public Overloads Sub AddDeliveryLocationAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal objDeliveryAddress As cDeliveryAddressInfo, ByVal userState As Object)
            If (Me.AddDeliveryLocationOperationCompleted Is Nothing) Then
                Me.AddDeliveryLocationOperationCompleted = AddressOf Me.OnAddDeliveryLocationOperationCompleted
            End If
            ' The argument order here must stay in step with AddDeliveryLocation's parameter list.
            Me.InvokeAsync("AddDeliveryLocation", New Object() {szToken, lCustomerNo, objDeliveryAddress}, Me.AddDeliveryLocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished call into AddDeliveryLocationCompletedEventArgs, passing Results so
        ''' the typed result can be read by subscribers.
        ''' </summary>
        Private Sub OnAddDeliveryLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDeliveryLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDeliveryLocationCompleted(Me, New AddDeliveryLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddOrder takes 34 parameters. The XmlElementAttribute on arrPhotoBytes makes the byte
        ''' array travel as base64 text inside its element. The Async overloads depend on this
        ''' attribute as well, since InvokeAsync serializes through this method's metadata.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/AddOrder", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddOrder(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean) As cAddOrderResult
            ' The array has 34 elements in parameter order. Counting from zero, arrPhotoBytes sits
            ' at position 17 and bConfirmOnPOS at 33. Adding a parameter means inserting it at the
            ' same position here, in the signature, and in both Async overloads.
            Dim results() As Object = Me.Invoke("AddOrder", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS})
            ' All three order-adding operations return cAddOrderResult, so callers can handle
            ' their outcomes with the same code.
            Return CType(results(0),cAddOrderResult)
        End Function
        
        ''' <summary>
        ''' Forwards all 34 order arguments plus Nothing as user state, a 35-argument call to the
        ''' overload below.
        ''' </summary>
        Public Overloads Sub AddOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean)
            Me.AddOrderAsync(szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of AddOrder. It has no attribute on arrPhotoBytes because the
        ''' base64 rule is read from the synchronous AddOrder when InvokeAsync serializes.
        ''' </summary>
        Public Overloads Sub AddOrderAsync(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal userState As Object)
            ' The AddOrder callback delegate is created on first use and shared by every later
            ' AddOrderAsync call on this instance.
            If (Me.AddOrderOperationCompleted Is Nothing) Then
                Me.AddOrderOperationCompleted = AddressOf Me.OnAddOrderOperationCompleted
            End If
            ' This array must list the same 34 values in the same order as the synchronous
            ' AddOrder call; a mismatch would send values under the wrong element names.
            Me.InvokeAsync("AddOrder", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS}, Me.AddOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddOrderCompleted with AddOrderCompletedEventArgs built from the finished call's
        ''' results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OnAddOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddOrderCompleted(Me, New AddOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddOrderV1 is a separate SOAP operation with its own action. It takes the same 34
        ''' leading parameters as AddOrder, with iPriceLevel, iSeatingArea and iTerminalNo appended.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/AddOrderV1", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddOrderV1(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer) As cAddOrderResult
            ' The array has 37 elements: the 34 AddOrder values at positions 0 to 33, then
            ' iPriceLevel at 34, iSeatingArea at 35 and iTerminalNo at 36.
            Dim results() As Object = Me.Invoke("AddOrderV1", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo})
            ' Returns the same cAddOrderResult type as AddOrder, taken from element 0 of the
            ' response.
            Return CType(results(0),cAddOrderResult)
        End Function
        
        ''' <summary>
        ''' Forwards the 37 arguments with Nothing appended as user state, a 38-argument call.
        ''' </summary>
        Public Overloads Sub AddOrderV1Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer)
            Me.AddOrderV1Async(szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts AddOrderV1 asynchronously, using a delegate field separate from AddOrder's, so
        ''' completions of the two operations are routed to different events.
        ''' </summary>
        Public Overloads Sub AddOrderV1Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal userState As Object)
            If (Me.AddOrderV1OperationCompleted Is Nothing) Then
                Me.AddOrderV1OperationCompleted = AddressOf Me.OnAddOrderV1OperationCompleted
            End If
            ' The operation name "AddOrderV1" selects the synchronous method's metadata, including
            ' its base64 rule for arrPhotoBytes and its SOAP action.
            Me.InvokeAsync("AddOrderV1", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo}, Me.AddOrderV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AddOrderV1; it reports through AddOrderV1Completed, not
        ''' AddOrderCompleted, even though both operations yield a cAddOrderResult.
        ''' </summary>
        Private Sub OnAddOrderV1OperationCompleted(ByVal arg As Object)
            If (Not (Me.AddOrderV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AddOrderV1CompletedEventArgs receives the raw Results array; element 0 holds the
                ' cAddOrderResult when the call succeeded.
                RaiseEvent AddOrderV1Completed(Me, New AddOrderV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SetLocationStatus sends a location name, one enumLocationStatus value and a Boolean.
        ''' XmlSerializer writes the enum as its member name text, so renaming an enum member
        ''' changes the value sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/SetLocationStatus", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLocationStatus(ByVal szToken As String, ByVal szLocation As String, ByVal eStatusVal As enumLocationStatus, ByVal bVal As Boolean) As cSetLocationStatusResult
            ' Four arguments in declared order: token, location, status kind and flag value.
            Dim results() As Object = Me.Invoke("SetLocationStatus", New Object() {szToken, szLocation, eStatusVal, bVal})
            Return CType(results(0),cSetLocationStatusResult)
        End Function
        
        ''' <summary>
        ''' Shorthand for the five-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SetLocationStatusAsync(ByVal szToken As String, ByVal szLocation As String, ByVal eStatusVal As enumLocationStatus, ByVal bVal As Boolean)
            Me.SetLocationStatusAsync(szToken, szLocation, eStatusVal, bVal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SetLocationStatus asynchronously, creating its completion delegate only once per
        ''' instance.
        ''' </summary>
        Public Overloads Sub SetLocationStatusAsync(ByVal szToken As String, ByVal szLocation As String, ByVal eStatusVal As enumLocationStatus, ByVal bVal As Boolean, ByVal userState As Object)
            If (Me.SetLocationStatusOperationCompleted Is Nothing) Then
                Me.SetLocationStatusOperationCompleted = AddressOf Me.OnSetLocationStatusOperationCompleted
            End If
            ' The argument order matches SetLocationStatus; eStatusVal and bVal go out as separate
            ' sibling elements.
            Me.InvokeAsync("SetLocationStatus", New Object() {szToken, szLocation, eStatusVal, bVal}, Me.SetLocationStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished call into SetLocationStatusCompletedEventArgs and raises
        ''' SetLocationStatusCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSetLocationStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetLocationStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLocationStatusCompleted(Me, New SetLocationStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddOrderV2 extends AddOrderV1's 37 parameters with dMinCookingTimeMins, a Double, and
        ''' iWebOrderNamePrintFlags, for 39 in all, and still returns cAddOrderResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/WebOrdersAPI/AddOrderV2", RequestNamespace:="http://vendor.example/WebOrdersAPI/", ResponseNamespace:="http://vendor.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddOrderV2(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer) As cAddOrderResult
            ' The array has 39 elements; positions 0 to 36 match AddOrderV1, and
            ' dMinCookingTimeMins and iWebOrderNamePrintFlags sit at 37 and 38.
            Dim results() As Object = Me.Invoke("AddOrderV2", New Object() {szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags})
            ' As with the earlier order operations, the cAddOrderResult is element 0 of the
            ' response array.
            Return CType(results(0),cAddOrderResult)
        End Function
        
        ''' <summary>
        ''' Shorthand overload for starting AddOrderV2 asynchronously without a user state.
        ''' </summary>
        Public Overloads Sub AddOrderV2Async(ByVal szToken As String, ByVal szLocation As String, ByVal bCommit As Boolean, ByVal eNumOrderType As eOrderType, ByVal iDeliveryCollectDay As Integer, ByVal iDeliveryCollectMonth As Integer, ByVal iDeliveryCollectYear As Integer, ByVal iDeliveryCollectFromTime As Integer, ByVal iDeliveryCollectToTime As Integer, ByVal lCustomerNo As Long, ByVal objCustomerDetails As cOrderCustomerDetails, ByVal iLocationTimeCat As Integer, ByVal szDeliveryInstructions As String, ByVal szRef As String, ByVal szCostCentre As String, ByVal iCovers As Integer, ByVal arrItems() As cWebTransItem, ByVal arrPhotoBytes() As Byte, ByVal lTableNo As Long, ByVal szEFTTransactionID As String, ByVal iOrderDay As Integer, ByVal iOrderMonth As Integer, ByVal iOrderYear As Integer, ByVal iOrderHour As Integer, ByVal iOrderMin As Integer, ByVal iRoomSelection As Integer, ByVal iAreaSelection As Integer, ByVal bSendEmails As Boolean, ByVal szLoyCardNo As String, ByVal bPayOnCollectionDelivery As Boolean, ByVal eNumPrintOrderStatus As ePrintOrderStatus, ByVal enumProductionType As eProductionType, ByVal bIsTraining As Boolean, ByVal bConfirmOnPOS As Boolean, ByVal iPriceLevel As Integer, ByVal iSeatingArea As Integer, ByVal iTerminalNo As Integer, ByVal dMinCookingTimeMins As Double, ByVal iWebOrderNamePrintFlags As Integer)
            ' Passes the 39 order arguments and Nothing as the 40th, the user state, so the
            ' completion event's UserState is Nothing.
            Me.AddOrderV2Async(szToken, szLocation, bCommit, eNumOrderType, iDeliveryCollectDay, iDeliveryCollectMonth, iDeliveryCollectYear, iDeliveryCollectFromTime, iDeliveryCollectToTime, lCustomerNo, objCustomerDetails, iLocationTimeCat, szDeliveryInstructions, szRef, szCostCentre, iCovers, arrItems, arrPhotoBytes, lTableNo, szEFTTransactionID, iOrderDay, iOrderMonth, iOrderYear, iOrderHour, iOrderMin, iRoomSelection, iAreaSelection, bSendEmails, szLoyCardNo, bPayOnCollectionDelivery, eNumPrintOrderStatus, enumProductionType, bIsTraining, bConfirmOnPOS, iPriceLevel, iSeatingArea, iTerminalNo, dMinCookingTimeMins, iWebOrderNamePrintFlags, Nothing)
        End Sub
        
    End Class
    
End Namespace
