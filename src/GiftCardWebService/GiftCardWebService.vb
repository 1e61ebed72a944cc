' Client-side proxy that calls a remote SOAP gift card service. Each operation has a blocking
' method that sends its arguments through the inherited Invoke and casts the first result. Each
' also has a pair of Async overloads that hand the same arguments to InvokeAsync with a callback
' that is created once and cached. That callback unpacks the InvokeCompletedEventArgs and raises
' the matching Completed event, so asynchronous results, errors and cancellation reach callers
' only through those events. The constructor reads the endpoint from application settings, and the
' shadowed Url and UseDefaultCredentials properties share a flag that decides whether leaving a
' local endpoint turns default credentials back off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GiftCardWebService
    
    ''' <summary>
    ''' The binding name and namespace here, together with the per-method SOAP action attributes
    ''' below, decide the XML element names and SOAPAction header that the inherited
    ''' SoapHttpClientProtocol writes, so any change must be matched by the service.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="GiftCardWebServiceSoap", [Namespace]:="http://server1.posgateway.example/GiftCardWebService")>  _
    Public Class GiftCardWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one callback field like this, created on its first Async call and
        ''' reused after that; it stays Nothing until then.
        ''' </summary>
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RequestTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckCompanyCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GiftCardProcOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PartnerCheckBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PartnerTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PartnerReverseTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has set UseDefaultCredentials through this class, or when the
        ''' constructor found a non-local endpoint. While it is False, the Url setter may turn
        ''' default credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, so the same local-endpoint
            ' check applies here as to any later change.
            Me.Url = My.MySettings.Default.PosLink_GiftCardWebService_GiftCardWebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' For a local endpoint, default credentials are switched on through the shadowed
                ' property, which also marks them explicit.
                Me.UseDefaultCredentials = true
                ' This must follow the line above to clear the explicit mark it set, so a later
                ' move to a non-local URL can still switch default credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, and nothing later
                ' sets the flag back to False, so the Url setter never changes credentials for
                ' this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only for calls made through this type; code holding the
        ''' object as SoapHttpClientProtocol reaches the base property and skips the credential
        ''' check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The old URL is read from MyBase.Url before the assignment below, and all three
                ' conditions must hold. For example, moving from a localHost port-8080 endpoint to
                ' a remote host with the flag False turns default credentials off, while a
                ' local-to-local move leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, not the shadowed one, so the explicit
                    ' flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new value is stored only after the check, because the check needs the
                ' previous URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any write, even of the current value, marks the setting explicit, which disables the
        ''' automatic reset in the Url setter for the life of the object.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from its private callback below once InvokeAsync
        ''' finishes. The event args carry the results, any error, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event RequestTokenCompleted As RequestTokenCompletedEventHandler
        
        Public Event CheckCompanyCodeCompleted As CheckCompanyCodeCompletedEventHandler
        
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        Public Event GiftCardProcCompleted As GiftCardProcCompletedEventHandler
        
        Public Event PartnerCheckBalanceCompleted As PartnerCheckBalanceCompletedEventHandler
        
        Public Event PartnerTransactionCompleted As PartnerTransactionCompletedEventHandler
        
        Public Event PartnerReverseTransactionCompleted As PartnerReverseTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Literal use with Wrapped style puts the parameters inside an element named after the
        ''' operation; the action and namespaces must match the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/KeepAlive", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' Invoke finds this method by the name string, so the string must equal the method
            ' name. New Object(-1) {} is an empty argument array because the operation takes no
            ' parameters.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' Element 0 of the results array holds the return value. A SOAP fault from the service
            ' is thrown by Invoke as an exception before this line runs.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed handler receives no caller token for this
        ''' call.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels with the call and comes back in the event args; passing the same
        ''' object to CancelAsync targets this pending call.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            ' The delegate is created only on the first call, so repeated calls do not allocate a
            ' new callback each time.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' InvokeAsync returns at once, and the cached callback runs later with an
            ' InvokeCompletedEventArgs as its argument.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous KeepAlive finishes and wraps the library args in the typed
        ''' KeepAliveCompletedEventArgs.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' KeepAliveCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' event. When no handler is attached, the result is dropped and nothing is raised.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed through unchanged, so a failed call
                ' still raises the event, and handlers must check Error before reading the result.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/RequestToken", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestToken(ByVal szData As String, ByVal iEcm As Integer) As cRequestTokenResult
            ' Invoke matches the arguments by position to the method's parameters. Reordering this
            ' array without changing the signature would send values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("RequestToken", New Object() {szData, iEcm})
            Return CType(results(0),cRequestTokenResult)
        End Function
        
        Public Overloads Sub RequestTokenAsync(ByVal szData As String, ByVal iEcm As Integer)
            Me.RequestTokenAsync(szData, iEcm, Nothing)
        End Sub
        
        Public Overloads Sub RequestTokenAsync(ByVal szData As String, ByVal iEcm As Integer, ByVal userState As Object)
            If (Me.RequestTokenOperationCompleted Is Nothing) Then
                Me.RequestTokenOperationCompleted = AddressOf Me.OnRequestTokenOperationCompleted
            End If
            ' Builds the same argument array as the blocking call, so both paths send identical
            ' requests.
            Me.InvokeAsync("RequestToken", New Object() {szData, iEcm}, Me.RequestTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.RequestTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with KeepAlive, the event is raised even when Error is set, so handlers must
                ' check it before reading the token result.
                RaiseEvent RequestTokenCompleted(Me, New RequestTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/CheckCompanyCode", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCompanyCode(ByVal sCompanyCode As String) As Boolean
            ' Sends the single company code argument; the Boolean answer comes back as element 0.
            Dim results() As Object = Me.Invoke("CheckCompanyCode", New Object() {sCompanyCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckCompanyCodeAsync(ByVal sCompanyCode As String)
            Me.CheckCompanyCodeAsync(sCompanyCode, Nothing)
        End Sub
        
        Public Overloads Sub CheckCompanyCodeAsync(ByVal sCompanyCode As String, ByVal userState As Object)
            If (Me.CheckCompanyCodeOperationCompleted Is Nothing) Then
                Me.CheckCompanyCodeOperationCompleted = AddressOf Me.OnCheckCompanyCodeOperationCompleted
            End If
            Me.InvokeAsync("CheckCompanyCode", New Object() {sCompanyCode}, Me.CheckCompanyCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCompanyCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckCompanyCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCompanyCodeCompleted(Me, New CheckCompanyCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/ServiceTest", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer) As cServiceTestResult
            ' Sends three values in signature order. The cast to cServiceTestResult relies on the
            ' response element the service returns for this operation.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey, szData, iEcm})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer)
            Me.ServiceTestAsync(szKey, szData, iEcm, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szKey, szData, iEcm}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/GiftCardProc", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GiftCardProc(ByVal eGiftCardProcType As eNumGiftCardProcType, ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer) As cWebServiceResult
            ' XmlSerializer writes the enum argument by its XML enum name, not its number, so enum
            ' members must match the names the service expects.
            Dim results() As Object = Me.Invoke("GiftCardProc", New Object() {eGiftCardProcType, szKey, szData, iEcm})
            Return CType(results(0),cWebServiceResult)
        End Function
        
        Public Overloads Sub GiftCardProcAsync(ByVal eGiftCardProcType As eNumGiftCardProcType, ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer)
            Me.GiftCardProcAsync(eGiftCardProcType, szKey, szData, iEcm, Nothing)
        End Sub
        
        Public Overloads Sub GiftCardProcAsync(ByVal eGiftCardProcType As eNumGiftCardProcType, ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer, ByVal userState As Object)
            If (Me.GiftCardProcOperationCompleted Is Nothing) Then
                Me.GiftCardProcOperationCompleted = AddressOf Me.OnGiftCardProcOperationCompleted
            End If
            ' The asynchronous path packs the four arguments in the same order as the blocking
            ' GiftCardProc.
            Me.InvokeAsync("GiftCardProc", New Object() {eGiftCardProcType, szKey, szData, iEcm}, Me.GiftCardProcOperationCompleted, userState)
        End Sub
        
        Private Sub OnGiftCardProcOperationCompleted(ByVal arg As Object)
            If (Not (Me.GiftCardProcCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GiftCardProcCompleted(Me, New GiftCardProcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/PartnerCheckBalance", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PartnerCheckBalance(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal szCardPin As String, ByVal lClerkID As Long) As cPartnerCheckBalanceResult
            ' Packs seven arguments in signature order, with the card number and PIN as strings
            ' and the clerk ID as Long.
            Dim results() As Object = Me.Invoke("PartnerCheckBalance", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, szCardPin, lClerkID})
            Return CType(results(0),cPartnerCheckBalanceResult)
        End Function
        
        Public Overloads Sub PartnerCheckBalanceAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal szCardPin As String, ByVal lClerkID As Long)
            Me.PartnerCheckBalanceAsync(szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, szCardPin, lClerkID, Nothing)
        End Sub
        
        Public Overloads Sub PartnerCheckBalanceAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal szCardPin As String, ByVal lClerkID As Long, ByVal userState As Object)
            If (Me.PartnerCheckBalanceOperationCompleted Is Nothing) Then
                Me.PartnerCheckBalanceOperationCompleted = AddressOf Me.OnPartnerCheckBalanceOperationCompleted
            End If
            ' Uses the same seven-element array as the blocking call, so both paths send identical
            ' requests.
            Me.InvokeAsync("PartnerCheckBalance", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, szCardPin, lClerkID}, Me.PartnerCheckBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnPartnerCheckBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.PartnerCheckBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PartnerCheckBalanceCompleted(Me, New PartnerCheckBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/PartnerTransaction", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PartnerTransaction(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal eTransLineType As eGiftLineType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String, ByVal szUPC As String) As cPartnerTransactionResult
            ' Packs eleven arguments in signature order. dValue is a Double, so the amount travels
            ' as a floating-point value.
            Dim results() As Object = Me.Invoke("PartnerTransaction", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, eTransLineType, szCardNo, dValue, szCardPin, lClerkID, szBaseCurrency, szUPC})
            Return CType(results(0),cPartnerTransactionResult)
        End Function
        
        Public Overloads Sub PartnerTransactionAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal eTransLineType As eGiftLineType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String, ByVal szUPC As String)
            Me.PartnerTransactionAsync(szKey, szLocation, iTerminalNo, ePartnerType, eTransLineType, szCardNo, dValue, szCardPin, lClerkID, szBaseCurrency, szUPC, Nothing)
        End Sub
        
        Public Overloads Sub PartnerTransactionAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal eTransLineType As eGiftLineType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String, ByVal szUPC As String, ByVal userState As Object)
            If (Me.PartnerTransactionOperationCompleted Is Nothing) Then
                Me.PartnerTransactionOperationCompleted = AddressOf Me.OnPartnerTransactionOperationCompleted
            End If
            ' Passes the same eleven arguments as the blocking PartnerTransaction, and the result
            ' arrives only through PartnerTransactionCompleted.
            Me.InvokeAsync("PartnerTransaction", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, eTransLineType, szCardNo, dValue, szCardPin, lClerkID, szBaseCurrency, szUPC}, Me.PartnerTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPartnerTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.PartnerTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PartnerTransactionCompleted(Me, New PartnerTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posgateway.example/GiftCardWebService/PartnerReverseTransaction", RequestNamespace:="http://server1.posgateway.example/GiftCardWebService", ResponseNamespace:="http://server1.posgateway.example/GiftCardWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PartnerReverseTransaction(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal szTransRef1 As String, ByVal szTransRef2 As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String) As cPartnerReverseTransactionResult
            ' Eleven arguments, with the two transaction references placed between the PIN and the
            ' clerk ID exactly as the signature lists them.
            Dim results() As Object = Me.Invoke("PartnerReverseTransaction", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, dValue, szCardPin, szTransRef1, szTransRef2, lClerkID, szBaseCurrency})
            Return CType(results(0),cPartnerReverseTransactionResult)
        End Function
        
        Public Overloads Sub PartnerReverseTransactionAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal szTransRef1 As String, ByVal szTransRef2 As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String)
            Me.PartnerReverseTransactionAsync(szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, dValue, szCardPin, szTransRef1, szTransRef2, lClerkID, szBaseCurrency, Nothing)
        End Sub
        
        Public Overloads Sub PartnerReverseTransactionAsync(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal szTransRef1 As String, ByVal szTransRef2 As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String, ByVal userState As Object)
            If (Me.PartnerReverseTransactionOperationCompleted Is Nothing) Then
                Me.PartnerReverseTransactionOperationCompleted = AddressOf Me.OnPartnerReverseTransactionOperationCompleted
            End If
            ' Uses the same argument order as the blocking reverse call, so the references reach
            ' the service under the same element names.
            Me.InvokeAsync("PartnerReverseTransaction", New Object() {szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, dValue, szCardPin, szTransRef1, szTransRef2, lClerkID, szBaseCurrency}, Me.PartnerReverseTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPartnerReverseTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.PartnerReverseTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other callbacks, this one raises the event whenever a handler is
                ' attached, whether the call succeeded, failed or was cancelled.
                RaiseEvent PartnerReverseTransactionCompleted(Me, New PartnerReverseTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base CancelAsync, which cancels a pending Async call started with the
        ''' same userState unless it has already completed.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only for an absolute URL whose host is localHost in any letter case and whose port
        ''' is 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance, returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string, so every Url
            ' value reaching this check must be absolute.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A localHost URL on port 8080 returns True. The same host with no port uses the
            ' scheme default of 80 and returns False, as does any other host name.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
