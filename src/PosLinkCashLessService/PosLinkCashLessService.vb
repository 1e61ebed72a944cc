' Acts as an HTTP client proxy for a remote SOAP service with eight operations, whose endpoint
' address is read from application settings when an instance is built. Each operation has a
' blocking method that hands its arguments to Invoke and casts the first returned value to the
' result type. Each also has a pair of Async methods that hand the same arguments to InvokeAsync
' and later raise a matching Completed event through a private callback. The callback delegates
' are created on first use and kept in fields, so repeated async calls share them. Url and
' UseDefaultCredentials hide the base properties and share one flag that records whether the
' caller chose the credential setting; that flag decides whether moving off a localhost address
' turns default credentials off.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkCashLessService
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding and namespace that every operation below
    ''' belongs to, and DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkCashLessServiceSoap", [Namespace]:="http://server1.cashlesshost.example/PosLinkCashLessService")>  _
    Public Class PosLinkCashLessService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached SendOrPostCallback per operation. Each is filled lazily by its Async overload
        ''' and reused on every later call, so each instance creates each delegate at most once.
        ''' </summary>
        Private RequestTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTransactionDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditDebitFundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditDebitMultiFundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditDebitFundByCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCardDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller, or the constructor for a non-local address, has decided the
        ''' credential setting. While it is False, the Url setter may switch default credentials off
        ''' again on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order of steps matters here: the address must be assigned before it is tested, and
        ''' the flag must be written after the UseDefaultCredentials assignment.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter. MyBase.Url is still Nothing at this
            ' point, so IsLocalFileSystemWebService returns False for it and the setter only
            ' stores the address.
            Me.Url = My.MySettings.Default.PosLink_PosLinkCashLessService_PosLinkCashLessService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed UseDefaultCredentials setter also sets
                ' useDefaultCredentialsSetExplicitly to True, which is why the next line must run
                ' after it to mark the choice as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the default credential setting is treated as the
                ' caller's choice, so later Url changes never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that a change of address can undo the automatic default-credential
        ''' choice before the new address is stored.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is a localhost one,
                ' credentials were switched on automatically, and the new address is not a
                ' localhost one. Because of AndAlso, the new value is only parsed when the first
                ' two conditions are true. Example: moving from a localhost address on port 8080
                ' to a remote host turns default credentials off. Moving to another localhost
                ' address on port 9000 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing MyBase directly here leaves the explicit flag False, so the
                    ' credential setting stays under automatic control.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any write through this property counts as an explicit choice, even when it writes the
        ''' same value. After that, Url changes no longer alter the credential setting.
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
        ''' Each event is raised only by its matching private completion handler, and only after an
        ''' Async call finishes, fails or is cancelled. It is never raised by the blocking methods.
        ''' </summary>
        Public Event RequestTokenCompleted As RequestTokenCompletedEventHandler
        
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event AddTransactionDetailsCompleted As AddTransactionDetailsCompletedEventHandler
        
        Public Event CreditDebitFundCompleted As CreditDebitFundCompletedEventHandler
        
        Public Event CreditDebitMultiFundCompleted As CreditDebitMultiFundCompletedEventHandler
        
        Public Event CreditDebitFundByCardCompleted As CreditDebitFundByCardCompletedEventHandler
        
        Public Event GetCardDetailsCompleted As GetCardDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style: the arguments become child elements of a request element
        ''' named after the operation, and the SOAPAction header is taken from the first attribute
        ''' argument. The same pattern is used on every operation below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/RequestToken", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestToken(ByVal szData As String) As cRequestCashLessTokenResult
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly. The object array must also list the arguments in the
            ' declared parameter order. A SOAP fault or transport failure is thrown from here as
            ' an exception.
            Dim results() As Object = Me.Invoke("RequestToken", New Object() {szData})
            ' The deserialized return value comes back as element zero of the results array.
            Return CType(results(0),cRequestCashLessTokenResult)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so the completion event gets Nothing in UserState
        ''' and the call cannot be told apart from other calls made without a state.
        ''' </summary>
        Public Overloads Sub RequestTokenAsync(ByVal szData As String)
            Me.RequestTokenAsync(szData, Nothing)
        End Sub
        
        Public Overloads Sub RequestTokenAsync(ByVal szData As String, ByVal userState As Object)
            ' Lazily binds the completion handler once and keeps it for every later RequestToken
            ' async call on this instance.
            If (Me.RequestTokenOperationCompleted Is Nothing) Then
                Me.RequestTokenOperationCompleted = AddressOf Me.OnRequestTokenOperationCompleted
            End If
            ' Returns without waiting. The reply, an error or a cancellation later arrives at the
            ' cached callback through the synchronization context captured for this call.
            Me.InvokeAsync("RequestToken", New Object() {szData}, Me.RequestTokenOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestTokenOperationCompleted(ByVal arg As Object)
            ' RequestTokenCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the event. With no subscriber, the result and any error are dropped without
            ' notice.
            If (Not (Me.RequestTokenCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands the callback an InvokeCompletedEventArgs, so this cast
                ' matches what the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown on this path; they arrive in the Error property of the
                ' event arguments, next to Cancelled and the caller's UserState.
                RaiseEvent RequestTokenCompleted(Me, New RequestTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/ServiceTest", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szToken As String, ByVal szUserName As String, ByVal szPassword As String) As cServiceTestResult
            ' The token, user name and password travel as three plain string elements of the SOAP
            ' body, in that order.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szToken, szUserName, szPassword})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szToken As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Same forwarding pattern as RequestTokenAsync, with a Nothing user state.
            Me.ServiceTestAsync(szToken, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szToken As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Lazily creates the ServiceTest callback once per instance.
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szToken, szUserName, szPassword}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            ' Raises ServiceTestCompleted only when a handler is attached; otherwise the outcome
            ' is dropped.
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/KeepAlive", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' New Object(-1) {} is an empty array (upper bound -1), because KeepAlive sends no
            ' arguments.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' The single Boolean reply is unboxed from element zero of the results array.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            ' Creates the KeepAlive callback on first use.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Uses the same empty argument array as the blocking call.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to KeepAliveCompleted.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary data type makes arrBuff travel as base64 text inside its element.
        ''' lDataLength is sent as a separate value, and nothing here checks it against the array
        ''' length.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/AddTransactionDetails", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTransactionDetails(ByVal szToken As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long) As cAddTransactionDetailsResult
            ' The date goes out as three separate integers (day, month, year), followed by the
            ' file name, the buffer and the length.
            Dim results() As Object = Me.Invoke("AddTransactionDetails", New Object() {szToken, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength})
            Return CType(results(0),cAddTransactionDetailsResult)
        End Function
        
        Public Overloads Sub AddTransactionDetailsAsync(ByVal szToken As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long)
            Me.AddTransactionDetailsAsync(szToken, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, Nothing)
        End Sub
        
        Public Overloads Sub AddTransactionDetailsAsync(ByVal szToken As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal userState As Object)
            ' Creates the AddTransactionDetails callback on first use.
            If (Me.AddTransactionDetailsOperationCompleted Is Nothing) Then
                Me.AddTransactionDetailsOperationCompleted = AddressOf Me.OnAddTransactionDetailsOperationCompleted
            End If
            ' The argument order here must match the blocking call and the method signature.
            Me.InvokeAsync("AddTransactionDetails", New Object() {szToken, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength}, Me.AddTransactionDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTransactionDetailsOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to AddTransactionDetailsCompleted.
            If (Not (Me.AddTransactionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTransactionDetailsCompleted(Me, New AddTransactionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seventeen arguments identify one fund movement: a transaction GUID and sub-number, a
        ''' fund number, the date and time as five integers, customer and sub-customer numbers, two
        ''' enum codes, a reason code, a Double amount, a media number and a linked GUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/CreditDebitFund", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditDebitFund(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String) As cCreditDebitFundResult
            ' The enum values are serialized by the XML serializer, and the order of the array
            ' must match the parameter list.
            Dim results() As Object = Me.Invoke("CreditDebitFund", New Object() {szToken, szTransGUID, iSubTransNo, iFundNo, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID})
            Return CType(results(0),cCreditDebitFundResult)
        End Function
        
        Public Overloads Sub CreditDebitFundAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String)
            Me.CreditDebitFundAsync(szToken, szTransGUID, iSubTransNo, iFundNo, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID, Nothing)
        End Sub
        
        Public Overloads Sub CreditDebitFundAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String, ByVal userState As Object)
            ' Creates the CreditDebitFund callback on first use.
            If (Me.CreditDebitFundOperationCompleted Is Nothing) Then
                Me.CreditDebitFundOperationCompleted = AddressOf Me.OnCreditDebitFundOperationCompleted
            End If
            ' Sends the same seventeen values as the blocking call, in the same order.
            Me.InvokeAsync("CreditDebitFund", New Object() {szToken, szTransGUID, iSubTransNo, iFundNo, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID}, Me.CreditDebitFundOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditDebitFundOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to CreditDebitFundCompleted.
            If (Not (Me.CreditDebitFundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditDebitFundCompleted(Me, New CreditDebitFundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike CreditDebitFund, this takes an array of cUseFundRec in place of a single fund
        ''' number and sends no media number. Its sixteen arguments have their own order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/CreditDebitMultiFund", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditDebitMultiFund(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal arrFunds() As cUseFundRec, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal szLinkedTransGUID As String) As cCreditDebitMultiFundResult
            ' arrFunds is serialized as a repeated element; passing Nothing or an empty array is
            ' left to the serializer and the service.
            Dim results() As Object = Me.Invoke("CreditDebitMultiFund", New Object() {szToken, szTransGUID, iSubTransNo, arrFunds, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, szLinkedTransGUID})
            Return CType(results(0),cCreditDebitMultiFundResult)
        End Function
        
        Public Overloads Sub CreditDebitMultiFundAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal arrFunds() As cUseFundRec, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal szLinkedTransGUID As String)
            Me.CreditDebitMultiFundAsync(szToken, szTransGUID, iSubTransNo, arrFunds, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, szLinkedTransGUID, Nothing)
        End Sub
        
        Public Overloads Sub CreditDebitMultiFundAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal arrFunds() As cUseFundRec, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal szLinkedTransGUID As String, ByVal userState As Object)
            ' Creates the CreditDebitMultiFund callback on first use.
            If (Me.CreditDebitMultiFundOperationCompleted Is Nothing) Then
                Me.CreditDebitMultiFundOperationCompleted = AddressOf Me.OnCreditDebitMultiFundOperationCompleted
            End If
            ' Sends the sixteen values in the same order as the blocking call.
            Me.InvokeAsync("CreditDebitMultiFund", New Object() {szToken, szTransGUID, iSubTransNo, arrFunds, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, szLinkedTransGUID}, Me.CreditDebitMultiFundOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditDebitMultiFundOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to CreditDebitMultiFundCompleted.
            If (Not (Me.CreditDebitMultiFundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditDebitMultiFundCompleted(Me, New CreditDebitMultiFundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the account by the card number string instead of customer and sub-customer
        ''' numbers. The result type is the same cCreditDebitFundResult as CreditDebitFund, but its
        ''' async path uses its own event and arguments class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/CreditDebitFundByCard", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditDebitFundByCard(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransID As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCardno As String, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String) As cCreditDebitFundResult
            ' The sub-transaction parameter is named iSubTransID here rather than iSubTransNo. Its
            ' element name in the request follows the parameter name.
            Dim results() As Object = Me.Invoke("CreditDebitFundByCard", New Object() {szToken, szTransGUID, iSubTransID, iFundNo, iDay, iMonth, iYear, iHour, iMin, szCardno, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID})
            Return CType(results(0),cCreditDebitFundResult)
        End Function
        
        Public Overloads Sub CreditDebitFundByCardAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransID As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCardno As String, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String)
            Me.CreditDebitFundByCardAsync(szToken, szTransGUID, iSubTransID, iFundNo, iDay, iMonth, iYear, iHour, iMin, szCardno, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID, Nothing)
        End Sub
        
        Public Overloads Sub CreditDebitFundByCardAsync(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransID As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCardno As String, ByVal eTransType As enumTransType, ByVal eTransSource As enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String, ByVal userState As Object)
            ' Creates the CreditDebitFundByCard callback on first use.
            If (Me.CreditDebitFundByCardOperationCompleted Is Nothing) Then
                Me.CreditDebitFundByCardOperationCompleted = AddressOf Me.OnCreditDebitFundByCardOperationCompleted
            End If
            ' Sends the sixteen values in the same order as the blocking call.
            Me.InvokeAsync("CreditDebitFundByCard", New Object() {szToken, szTransGUID, iSubTransID, iFundNo, iDay, iMonth, iYear, iHour, iMin, szCardno, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID}, Me.CreditDebitFundByCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditDebitFundByCardOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to CreditDebitFundByCardCompleted.
            If (Not (Me.CreditDebitFundByCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditDebitFundByCardCompleted(Me, New CreditDebitFundByCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up a card for one business date, which is passed as three integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.cashlesshost.example/PosLinkCashLessService/GetCardDetails", RequestNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", ResponseNamespace:="http://server1.cashlesshost.example/PosLinkCashLessService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCardDetails(ByVal szToken As String, ByVal szCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer) As cGetCardDetailsResult
            ' Sends the token, the card number and the business day, month and year, in that
            ' order.
            Dim results() As Object = Me.Invoke("GetCardDetails", New Object() {szToken, szCardNo, iBusDay, iBusMonth, iBusYear})
            Return CType(results(0),cGetCardDetailsResult)
        End Function
        
        Public Overloads Sub GetCardDetailsAsync(ByVal szToken As String, ByVal szCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer)
            Me.GetCardDetailsAsync(szToken, szCardNo, iBusDay, iBusMonth, iBusYear, Nothing)
        End Sub
        
        Public Overloads Sub GetCardDetailsAsync(ByVal szToken As String, ByVal szCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal userState As Object)
            ' Creates the GetCardDetails callback on first use.
            If (Me.GetCardDetailsOperationCompleted Is Nothing) Then
                Me.GetCardDetailsOperationCompleted = AddressOf Me.OnGetCardDetailsOperationCompleted
            End If
            ' Sends the same five values as the blocking call.
            Me.InvokeAsync("GetCardDetails", New Object() {szToken, szCardNo, iBusDay, iBusMonth, iBusYear}, Me.GetCardDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCardDetailsOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached to GetCardDetailsCompleted.
            If (Not (Me.GetCardDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCardDetailsCompleted(Me, New GetCardDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call that was started with this userState object. Its
        ''' Completed event then reports Cancelled as True, if a handler is attached.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute address whose host is localhost in any letter case and
        ''' whose port is 1024 or higher. Example: localhost on port 8080 gives True; localhost on
        ''' the default HTTP port 80 gives False, as does any other host.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' The empty-string test compares references with Is, not string contents.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string that is not an absolute URI makes the Uri constructor throw, so the
            ' exception reaches the constructor or the Url setter that called this function.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port check uses the explicit or scheme-default port that Uri reports, so an
            ' address that names no port takes the default port of its scheme.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Namespace
