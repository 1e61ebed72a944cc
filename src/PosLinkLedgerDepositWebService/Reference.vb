' Client proxy that calls a SOAP service for ledger deposits and Ixvorix operations over HTTP,
' built on SoapHttpClientProtocol. Each remote operation appears three ways. A blocking method
' passes its arguments in order to Invoke and casts the first returned object. Two Async overloads
' start the same call through InvokeAsync, and a private completion method turns the framework's
' InvokeCompletedEventArgs into a typed Completed event. The constructor reads the endpoint from
' application settings, and the shadowed Url and UseDefaultCredentials properties share one flag,
' so default credentials switched on automatically for a localhost endpoint are dropped when the
' address moves elsewhere, unless a caller set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLedgerDepositWebService
    
    ''' <summary>
    ''' The binding name and namespace here, together with each method's
    ''' SoapDocumentMethodAttribute, fix the SOAPAction header and the XML element namespaces of
    ''' every request, so they must agree with what the service expects. DebuggerStepThrough makes
    ''' the debugger step over these members rather than into them, and DesignerCategory("code")
    ''' opens the class in code view instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkLedgerDepositServiceSoap", [Namespace]:="http://poslinkledgerdepositservice.example/")>  _
    Public Class PosLinkLedgerDepositService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for KeepAliveAsync, created on the first asynchronous KeepAlive call
        ''' and reused by every later one on this instance; the other OperationCompleted fields
        ''' below follow the same pattern, one per remote operation.
        ''' </summary>
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each of these callback fields is assigned only inside its matching Async method, so a
        ''' Nothing value just means that operation has not yet been started asynchronously on this
        ''' instance.
        ''' </summary>
        Private AutoFixIxvorixDifferencesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReSendOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EnableIxvorixAPIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalcIxvorixDifferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FixIxvorixDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IxvorixAPIRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateLedgerForCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLedgerDepositListByCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLedgerDepositListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLedgerDepositListByDescriptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveLedgerDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddNewLedgerDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PosLinkAddTransactionDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor has enabled default credentials for a localhost
        ''' endpoint and no caller has set UseDefaultCredentials through this class since; the Url
        ''' setter may turn credentials off only in that state.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint is not passed in but read from settings, and the assignment goes through
        ''' the shadowed Url setter below, so the credentials check there runs even during
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The property name is tied to the setting's name in the application's settings, so
            ' renaming that setting requires changing this line.
            Me.Url = My.MySettings.Default.PosLink_PosLinkLedgerDepositWebService_PosLinkLedgerDepositService
            ' A localhost endpoint on port 1024 or higher gets the process's default credentials.
            ' For example, a setting naming localhost on port 8080 takes this branch, while one
            ' naming localhost with no port (port 80 for http) takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, whose setter marks the choice as
                ' explicit; the next line must come after it to set the flag back to false, or
                ' later Url changes could never undo the automatic credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credentials setting counts as chosen, and since the
                ' flag is never reset, the Url setter will not change credentials for the life of
                ' this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: this logic runs only when the proxy is used through this class's
        ''' type, while code holding it as a base-class reference reaches the base Url directly and
        ''' skips the credentials check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are turned off only when all three conditions hold: the old address
                ' is local, credentials were enabled automatically, and the new address is not
                ' local. Moving from localhost:8080 to another host clears them; moving from
                ' localhost:8080 to localhost:9090 keeps them. The old address must be tested
                ' before the assignment below replaces it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays false. Nothing here
                    ' switches credentials back on if the address later returns to localhost.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also shadowed; any assignment through this class, even of the current value, marks the
        ''' choice as explicit so later Url changes leave credentials alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once set true the flag is never cleared anywhere in this class.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' InvokeAsync posts completion through the synchronization context captured when the call
        ''' started, so the handler runs there, for example on the UI thread of a forms caller. The
        ''' same holds for every Completed event below.
        ''' </summary>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event AutoFixIxvorixDifferencesCompleted As AutoFixIxvorixDifferencesCompletedEventHandler
        
        ''' <summary>
        ''' ReSend returns nothing, so this event's arguments carry only the error, the cancellation
        ''' state and userState.
        ''' </summary>
        Public Event ReSendCompleted As ReSendCompletedEventHandler
        
        Public Event EnableIxvorixAPICompleted As EnableIxvorixAPICompletedEventHandler
        
        Public Event CalcIxvorixDifferenceCompleted As CalcIxvorixDifferenceCompletedEventHandler
        
        ''' <summary>
        ''' FixIxvorixDepositCompleted and CalcIxvorixDifferenceCompleted are separate events even
        ''' though both operations return CalcIxvorixDifferenceResult, so a handler on one never
        ''' sees the other's replies.
        ''' </summary>
        Public Event FixIxvorixDepositCompleted As FixIxvorixDepositCompletedEventHandler
        
        Public Event IxvorixAPIRequestCompleted As IxvorixAPIRequestCompletedEventHandler
        
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        Public Event CreateLedgerForCustomerCompleted As CreateLedgerForCustomerCompletedEventHandler
        
        Public Event GetLedgerDepositListByCustomerCompleted As GetLedgerDepositListByCustomerCompletedEventHandler
        
        Public Event GetLedgerDepositListCompleted As GetLedgerDepositListCompletedEventHandler
        
        Public Event GetLedgerDepositListByDescriptionCompleted As GetLedgerDepositListByDescriptionCompletedEventHandler
        
        Public Event RemoveLedgerDepositCompleted As RemoveLedgerDepositCompletedEventHandler
        
        Public Event AddNewLedgerDepositCompleted As AddNewLedgerDepositCompletedEventHandler
        
        ''' <summary>
        ''' Each Completed event is raised only from its own private On…OperationCompleted method.
        ''' </summary>
        Public Event PosLinkAddTransactionDetailsCompleted As PosLinkAddTransactionDetailsCompletedEventHandler
        
        ''' <summary>
        ''' KeepAlive takes no arguments, so an empty array (upper bound -1, no elements) is passed,
        ''' and results(0) is the Boolean reply. A failed call comes back as an exception from
        ''' Invoke, a SoapException for a server fault or a WebException for a transport failure,
        ''' rather than as False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/KeepAlive", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as userState, so handlers cannot use userState to tell such
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            ' Creating the delegate once and caching it lets repeated asynchronous calls reuse the
            ' same callback instead of allocating a new one each time.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through OnKeepAliveOperationCompleted.
            ' The name string must match the blocking method's name, because the base class looks
            ' up that method's SOAP attributes by name to build the request.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' KeepAliveCompletedEvent is the hidden field Visual Basic creates behind the event.
            ' It is Nothing when no handler is attached, and then the outcome, including any
            ' error, is dropped without notice.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                ' The argument is typed Object because SendOrPostCallback takes Object; it is cast
                ' back to the InvokeCompletedEventArgs that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged, so a handler
                ' should check Error and Cancelled before using the results.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the five arguments in declaration order, with iRecordsToProcess written as an XML
        ''' integer, and reads the reply as AutoFixIxvorixDifferencesResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/AutoFixIxvorixDifferences", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoFixIxvorixDifferences(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iRecordsToProcess As Integer) As AutoFixIxvorixDifferencesResult
            ' The array order is the wire order: swapping two string arguments here would still
            ' compile and would send the wrong values without any error.
            Dim results() As Object = Me.Invoke("AutoFixIxvorixDifferences", New Object() {szCompanyCode, szUserName, szPassword, szLocation, iRecordsToProcess})
            Return CType(results(0),AutoFixIxvorixDifferencesResult)
        End Function
        
        Public Overloads Sub AutoFixIxvorixDifferencesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iRecordsToProcess As Integer)
            Me.AutoFixIxvorixDifferencesAsync(szCompanyCode, szUserName, szPassword, szLocation, iRecordsToProcess, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState never goes to the service; it is kept locally and comes back in the completion
        ''' arguments so the caller can match replies to requests.
        ''' </summary>
        Public Overloads Sub AutoFixIxvorixDifferencesAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iRecordsToProcess As Integer, ByVal userState As Object)
            If (Me.AutoFixIxvorixDifferencesOperationCompleted Is Nothing) Then
                Me.AutoFixIxvorixDifferencesOperationCompleted = AddressOf Me.OnAutoFixIxvorixDifferencesOperationCompleted
            End If
            Me.InvokeAsync("AutoFixIxvorixDifferences", New Object() {szCompanyCode, szUserName, szPassword, szLocation, iRecordsToProcess}, Me.AutoFixIxvorixDifferencesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutoFixIxvorixDifferencesOperationCompleted(ByVal arg As Object)
            ' Without a handler, the reply is still received and read but then dropped, so the
            ' call's only lasting effect is what the service did.
            If (Not (Me.AutoFixIxvorixDifferencesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AutoFixIxvorixDifferencesCompleted(Me, New AutoFixIxvorixDifferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReSend has no return value, so the array from Invoke is ignored and success is known
        ''' only from the absence of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/ReSend", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReSend(ByVal szCompany As String, ByVal szKey As String)
            Me.Invoke("ReSend", New Object() {szCompany, szKey})
        End Sub
        
        Public Overloads Sub ReSendAsync(ByVal szCompany As String, ByVal szKey As String)
            Me.ReSendAsync(szCompany, szKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy callback caching as KeepAliveAsync, with the two string arguments passed
        ''' in the blocking call's order.
        ''' </summary>
        Public Overloads Sub ReSendAsync(ByVal szCompany As String, ByVal szKey As String, ByVal userState As Object)
            If (Me.ReSendOperationCompleted Is Nothing) Then
                Me.ReSendOperationCompleted = AddressOf Me.OnReSendOperationCompleted
            End If
            Me.InvokeAsync("ReSend", New Object() {szCompany, szKey}, Me.ReSendOperationCompleted, userState)
        End Sub
        
        Private Sub OnReSendOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReSendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because there is no result, plain AsyncCompletedEventArgs is used and
                ' invokeArgs.Results is not passed on.
                RaiseEvent ReSendCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is an array of EnableIxvorixAPIResult, so results(0) holds the whole array and
        ''' is cast to an array type, not to a single element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/EnableIxvorixAPI", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EnableIxvorixAPI(ByVal szCompany As String, ByVal szKey As String) As EnableIxvorixAPIResult()
            Dim results() As Object = Me.Invoke("EnableIxvorixAPI", New Object() {szCompany, szKey})
            Return CType(results(0),EnableIxvorixAPIResult())
        End Function
        
        Public Overloads Sub EnableIxvorixAPIAsync(ByVal szCompany As String, ByVal szKey As String)
            Me.EnableIxvorixAPIAsync(szCompany, szKey, Nothing)
        End Sub
        
        Public Overloads Sub EnableIxvorixAPIAsync(ByVal szCompany As String, ByVal szKey As String, ByVal userState As Object)
            If (Me.EnableIxvorixAPIOperationCompleted Is Nothing) Then
                Me.EnableIxvorixAPIOperationCompleted = AddressOf Me.OnEnableIxvorixAPIOperationCompleted
            End If
            Me.InvokeAsync("EnableIxvorixAPI", New Object() {szCompany, szKey}, Me.EnableIxvorixAPIOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnableIxvorixAPIOperationCompleted(ByVal arg As Object)
            If (Not (Me.EnableIxvorixAPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EnableIxvorixAPICompleted(Me, New EnableIxvorixAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The date range goes as six separate integers, day, month and year for each end, rather
        ''' than as DateTime values, and nothing on this side checks that they form real dates or
        ''' that the range runs forward.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/CalcIxvorixDifference", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalcIxvorixDifference(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szDMNRef As String) As CalcIxvorixDifferenceResult
            ' Eleven values in parameter order, with the three "from" parts before the three "to"
            ' parts and szDMNRef last.
            Dim results() As Object = Me.Invoke("CalcIxvorixDifference", New Object() {szCompanyCode, szUserName, szPassword, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szDMNRef})
            Return CType(results(0),CalcIxvorixDifferenceResult)
        End Function
        
        Public Overloads Sub CalcIxvorixDifferenceAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szDMNRef As String)
            Me.CalcIxvorixDifferenceAsync(szCompanyCode, szUserName, szPassword, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szDMNRef, Nothing)
        End Sub
        
        ''' <summary>
        ''' The overload with userState is the one that does the work; the shorter one above
        ''' forwards Nothing.
        ''' </summary>
        Public Overloads Sub CalcIxvorixDifferenceAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal szDMNRef As String, ByVal userState As Object)
            If (Me.CalcIxvorixDifferenceOperationCompleted Is Nothing) Then
                Me.CalcIxvorixDifferenceOperationCompleted = AddressOf Me.OnCalcIxvorixDifferenceOperationCompleted
            End If
            Me.InvokeAsync("CalcIxvorixDifference", New Object() {szCompanyCode, szUserName, szPassword, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, szDMNRef}, Me.CalcIxvorixDifferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalcIxvorixDifferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalcIxvorixDifferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalcIxvorixDifferenceCompleted(Me, New CalcIxvorixDifferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same result type as CalcIxvorixDifference. The parameter name fixIncomming
        ''' becomes the element name in the message, so it must keep this spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/FixIxvorixDeposit", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixIxvorixDeposit(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szDMNRef As String, ByVal fixIncomming As Boolean) As CalcIxvorixDifferenceResult
            ' Only five values are sent: unlike CalcIxvorixDifference, the request has szDMNRef
            ' but no location and no date range.
            Dim results() As Object = Me.Invoke("FixIxvorixDeposit", New Object() {szCompanyCode, szUserName, szPassword, szDMNRef, fixIncomming})
            Return CType(results(0),CalcIxvorixDifferenceResult)
        End Function
        
        Public Overloads Sub FixIxvorixDepositAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szDMNRef As String, ByVal fixIncomming As Boolean)
            Me.FixIxvorixDepositAsync(szCompanyCode, szUserName, szPassword, szDMNRef, fixIncomming, Nothing)
        End Sub
        
        Public Overloads Sub FixIxvorixDepositAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szDMNRef As String, ByVal fixIncomming As Boolean, ByVal userState As Object)
            If (Me.FixIxvorixDepositOperationCompleted Is Nothing) Then
                Me.FixIxvorixDepositOperationCompleted = AddressOf Me.OnFixIxvorixDepositOperationCompleted
            End If
            ' fixIncomming follows szDMNRef in the array, the same order as in the blocking
            ' method.
            Me.InvokeAsync("FixIxvorixDeposit", New Object() {szCompanyCode, szUserName, szPassword, szDMNRef, fixIncomming}, Me.FixIxvorixDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnFixIxvorixDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.FixIxvorixDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Although the reply type matches CalcIxvorixDifference, the result is wrapped in
                ' FixIxvorixDepositCompletedEventArgs and raised only on
                ' FixIxvorixDepositCompleted.
                RaiseEvent FixIxvorixDepositCompleted(Me, New FixIxvorixDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lLedgerDepositDetId is a Long, serialized as an XML long, so identifiers beyond the
        ''' Integer range pass intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/IxvorixAPIRequest", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IxvorixAPIRequest(ByVal szCompanyCode As String, ByVal szKey As String, ByVal lLedgerDepositDetId As Long) As IxvorixAPIRequestResult
            ' Three values in parameter order: szCompanyCode, szKey and then the deposit detail
            ' id.
            Dim results() As Object = Me.Invoke("IxvorixAPIRequest", New Object() {szCompanyCode, szKey, lLedgerDepositDetId})
            Return CType(results(0),IxvorixAPIRequestResult)
        End Function
        
        Public Overloads Sub IxvorixAPIRequestAsync(ByVal szCompanyCode As String, ByVal szKey As String, ByVal lLedgerDepositDetId As Long)
            Me.IxvorixAPIRequestAsync(szCompanyCode, szKey, lLedgerDepositDetId, Nothing)
        End Sub
        
        Public Overloads Sub IxvorixAPIRequestAsync(ByVal szCompanyCode As String, ByVal szKey As String, ByVal lLedgerDepositDetId As Long, ByVal userState As Object)
            If (Me.IxvorixAPIRequestOperationCompleted Is Nothing) Then
                Me.IxvorixAPIRequestOperationCompleted = AddressOf Me.OnIxvorixAPIRequestOperationCompleted
            End If
            Me.InvokeAsync("IxvorixAPIRequest", New Object() {szCompanyCode, szKey, lLedgerDepositDetId}, Me.IxvorixAPIRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnIxvorixAPIRequestOperationCompleted(ByVal arg As Object)
            If (Not (Me.IxvorixAPIRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IxvorixAPIRequestCompleted(Me, New IxvorixAPIRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like KeepAlive it takes no business data, but its request carries szKey, and its reply
        ''' is a cServiceTestResult rather than a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/ServiceTest", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The date parts here come in year, month, day order, the reverse of the day, month, year
        ''' order used by the list and deposit calls below. Since all three are Integers, a caller
        ''' using the wrong order gets no compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/CreateLedgerForCustomer", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateLedgerForCustomer(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer) As cCreateLedgerForCustomerResult
            Dim results() As Object = Me.Invoke("CreateLedgerForCustomer", New Object() {szKey, lCustomerNo, iYear, iMonth, iDay})
            Return CType(results(0),cCreateLedgerForCustomerResult)
        End Function
        
        Public Overloads Sub CreateLedgerForCustomerAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer)
            Me.CreateLedgerForCustomerAsync(szKey, lCustomerNo, iYear, iMonth, iDay, Nothing)
        End Sub
        
        ''' <summary>
        ''' The year-first order of the blocking method carries over unchanged to both async
        ''' overloads.
        ''' </summary>
        Public Overloads Sub CreateLedgerForCustomerAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal userState As Object)
            If (Me.CreateLedgerForCustomerOperationCompleted Is Nothing) Then
                Me.CreateLedgerForCustomerOperationCompleted = AddressOf Me.OnCreateLedgerForCustomerOperationCompleted
            End If
            Me.InvokeAsync("CreateLedgerForCustomer", New Object() {szKey, lCustomerNo, iYear, iMonth, iDay}, Me.CreateLedgerForCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateLedgerForCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateLedgerForCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateLedgerForCustomerCompleted(Me, New CreateLedgerForCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The enum arguments are written as their XML text names (from XmlEnum attributes where
        ''' present, otherwise the member names), not as numbers, so renaming an enum member on
        ''' either side breaks the call even when the numbers still agree.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/GetLedgerDepositListByCustomer", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLedgerDepositListByCustomer(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection) As cGetLedgerDepositListResult
            ' lCustomerNo sits between the minute and the enums; it is the only value this request
            ' adds to GetLedgerDepositList's.
            Dim results() As Object = Me.Invoke("GetLedgerDepositListByCustomer", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, eLedgerListMode, eEnabledOnPos, eShowComplete})
            Return CType(results(0),cGetLedgerDepositListResult)
        End Function
        
        Public Overloads Sub GetLedgerDepositListByCustomerAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection)
            Me.GetLedgerDepositListByCustomerAsync(szKey, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, eLedgerListMode, eEnabledOnPos, eShowComplete, Nothing)
        End Sub
        
        ''' <summary>
        ''' All ten request values plus userState, with the three enums boxed into the Object array
        ''' and serialized by name as in the blocking call.
        ''' </summary>
        Public Overloads Sub GetLedgerDepositListByCustomerAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection, ByVal userState As Object)
            If (Me.GetLedgerDepositListByCustomerOperationCompleted Is Nothing) Then
                Me.GetLedgerDepositListByCustomerOperationCompleted = AddressOf Me.OnGetLedgerDepositListByCustomerOperationCompleted
            End If
            Me.InvokeAsync("GetLedgerDepositListByCustomer", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, eLedgerListMode, eEnabledOnPos, eShowComplete}, Me.GetLedgerDepositListByCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLedgerDepositListByCustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLedgerDepositListByCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLedgerDepositListByCustomerCompleted(Me, New GetLedgerDepositListByCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same request shape as the by-customer call without lCustomerNo, and the same
        ''' cGetLedgerDepositListResult reply type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/GetLedgerDepositList", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLedgerDepositList(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection) As cGetLedgerDepositListResult
            Dim results() As Object = Me.Invoke("GetLedgerDepositList", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, eLedgerListMode, eEnabledOnPos, eShowComplete})
            Return CType(results(0),cGetLedgerDepositListResult)
        End Function
        
        Public Overloads Sub GetLedgerDepositListAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection)
            Me.GetLedgerDepositListAsync(szKey, iDay, iMonth, iYear, iHour, iMin, eLedgerListMode, eEnabledOnPos, eShowComplete, Nothing)
        End Sub
        
        Public Overloads Sub GetLedgerDepositListAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal eShowComplete As eNumShowCompleteSelection, ByVal userState As Object)
            If (Me.GetLedgerDepositListOperationCompleted Is Nothing) Then
                Me.GetLedgerDepositListOperationCompleted = AddressOf Me.OnGetLedgerDepositListOperationCompleted
            End If
            Me.InvokeAsync("GetLedgerDepositList", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, eLedgerListMode, eEnabledOnPos, eShowComplete}, Me.GetLedgerDepositListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLedgerDepositListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLedgerDepositListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLedgerDepositListCompleted(Me, New GetLedgerDepositListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no hour, minute or show-complete arguments; szDescription is sent last instead.
        ''' Returns the same list result type as the other two list calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/GetLedgerDepositListByDescription", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLedgerDepositListByDescription(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal szDescription As String) As cGetLedgerDepositListResult
            Dim results() As Object = Me.Invoke("GetLedgerDepositListByDescription", New Object() {szKey, iDay, iMonth, iYear, eLedgerListMode, eEnabledOnPos, szDescription})
            Return CType(results(0),cGetLedgerDepositListResult)
        End Function
        
        Public Overloads Sub GetLedgerDepositListByDescriptionAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal szDescription As String)
            Me.GetLedgerDepositListByDescriptionAsync(szKey, iDay, iMonth, iYear, eLedgerListMode, eEnabledOnPos, szDescription, Nothing)
        End Sub
        
        Public Overloads Sub GetLedgerDepositListByDescriptionAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eLedgerListMode As enumLedgerDepositListMode, ByVal eEnabledOnPos As eNumEnabledOnPosSelection, ByVal szDescription As String, ByVal userState As Object)
            If (Me.GetLedgerDepositListByDescriptionOperationCompleted Is Nothing) Then
                Me.GetLedgerDepositListByDescriptionOperationCompleted = AddressOf Me.OnGetLedgerDepositListByDescriptionOperationCompleted
            End If
            Me.InvokeAsync("GetLedgerDepositListByDescription", New Object() {szKey, iDay, iMonth, iYear, eLedgerListMode, eEnabledOnPos, szDescription}, Me.GetLedgerDepositListByDescriptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLedgerDepositListByDescriptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLedgerDepositListByDescriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLedgerDepositListByDescriptionCompleted(Me, New GetLedgerDepositListByDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Names the deposit by lDetID and sends a date and time down to the minute plus
        ''' szCurrency. The reply type is the cLedgerDepositResult that AddNewLedgerDeposit also
        ''' returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/RemoveLedgerDeposit", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveLedgerDeposit(ByVal szKey As String, ByVal lDetID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCurrency As String) As cLedgerDepositResult
            Dim results() As Object = Me.Invoke("RemoveLedgerDeposit", New Object() {szKey, lDetID, iDay, iMonth, iYear, iHour, iMin, szCurrency})
            Return CType(results(0),cLedgerDepositResult)
        End Function
        
        Public Overloads Sub RemoveLedgerDepositAsync(ByVal szKey As String, ByVal lDetID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCurrency As String)
            Me.RemoveLedgerDepositAsync(szKey, lDetID, iDay, iMonth, iYear, iHour, iMin, szCurrency, Nothing)
        End Sub
        
        ''' <summary>
        ''' Nothing here tracks pending calls per deposit, so a second removal of the same lDetID
        ''' started before the first completes goes out as a separate request.
        ''' </summary>
        Public Overloads Sub RemoveLedgerDepositAsync(ByVal szKey As String, ByVal lDetID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCurrency As String, ByVal userState As Object)
            If (Me.RemoveLedgerDepositOperationCompleted Is Nothing) Then
                Me.RemoveLedgerDepositOperationCompleted = AddressOf Me.OnRemoveLedgerDepositOperationCompleted
            End If
            Me.InvokeAsync("RemoveLedgerDeposit", New Object() {szKey, lDetID, iDay, iMonth, iYear, iHour, iMin, szCurrency}, Me.RemoveLedgerDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveLedgerDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveLedgerDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveLedgerDepositCompleted(Me, New RemoveLedgerDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The largest request, with fifteen values. objRec, a cLedgerDepositListRec, is written by
        ''' the XmlSerializer as a nested element built from that type's public members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/AddNewLedgerDeposit", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewLedgerDeposit(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lClerkID As Long, ByVal szClerkDesc As String, ByVal dValue As Double, ByVal objRec As cLedgerDepositListRec, ByVal eUseType As eLedgerDepositTakeUseType, ByVal iMediaNo As Integer, ByVal bFromPos As Boolean, ByVal bRefund As Boolean, ByVal szCurrency As String) As cLedgerDepositResult
            ' bFromPos and bRefund are adjacent Booleans; swapping them in this array would
            ' compile and invert their meaning on the service.
            Dim results() As Object = Me.Invoke("AddNewLedgerDeposit", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, lClerkID, szClerkDesc, dValue, objRec, eUseType, iMediaNo, bFromPos, bRefund, szCurrency})
            Return CType(results(0),cLedgerDepositResult)
        End Function
        
        Public Overloads Sub AddNewLedgerDepositAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lClerkID As Long, ByVal szClerkDesc As String, ByVal dValue As Double, ByVal objRec As cLedgerDepositListRec, ByVal eUseType As eLedgerDepositTakeUseType, ByVal iMediaNo As Integer, ByVal bFromPos As Boolean, ByVal bRefund As Boolean, ByVal szCurrency As String)
            Me.AddNewLedgerDepositAsync(szKey, iDay, iMonth, iYear, iHour, iMin, lClerkID, szClerkDesc, dValue, objRec, eUseType, iMediaNo, bFromPos, bRefund, szCurrency, Nothing)
        End Sub
        
        Public Overloads Sub AddNewLedgerDepositAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lClerkID As Long, ByVal szClerkDesc As String, ByVal dValue As Double, ByVal objRec As cLedgerDepositListRec, ByVal eUseType As eLedgerDepositTakeUseType, ByVal iMediaNo As Integer, ByVal bFromPos As Boolean, ByVal bRefund As Boolean, ByVal szCurrency As String, ByVal userState As Object)
            If (Me.AddNewLedgerDepositOperationCompleted Is Nothing) Then
                Me.AddNewLedgerDepositOperationCompleted = AddressOf Me.OnAddNewLedgerDepositOperationCompleted
            End If
            ' The same fifteen values in the same order as the blocking call, with userState kept
            ' out of the request.
            Me.InvokeAsync("AddNewLedgerDeposit", New Object() {szKey, iDay, iMonth, iYear, iHour, iMin, lClerkID, szClerkDesc, dValue, objRec, eUseType, iMediaNo, bFromPos, bRefund, szCurrency}, Me.AddNewLedgerDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddNewLedgerDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddNewLedgerDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddNewLedgerDepositCompleted(Me, New AddNewLedgerDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' arrBuff is sent as base64 text inside the SOAP body, which makes that part of the
        ''' message about a third larger than the raw bytes. lDataLength is sent as a separate
        ''' value, and this code does not compare it with arrBuff.Length.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkledgerdepositservice.example/PosLinkAddTransactionDetails", RequestNamespace:="http://poslinkledgerdepositservice.example/", ResponseNamespace:="http://poslinkledgerdepositservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkAddTransactionDetails(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long) As cServiceCallResult
            Dim results() As Object = Me.Invoke("PosLinkAddTransactionDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength})
            Return CType(results(0),cServiceCallResult)
        End Function
        
        ''' <summary>
        ''' The async overloads lack the base64Binary attribute on arrBuff, yet the encoding is the
        ''' same, because InvokeAsync builds the message from the attributes on the blocking method
        ''' named by the string.
        ''' </summary>
        Public Overloads Sub PosLinkAddTransactionDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long)
            Me.PosLinkAddTransactionDetailsAsync(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, Nothing)
        End Sub
        
        Public Overloads Sub PosLinkAddTransactionDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal userState As Object)
            If (Me.PosLinkAddTransactionDetailsOperationCompleted Is Nothing) Then
                Me.PosLinkAddTransactionDetailsOperationCompleted = AddressOf Me.OnPosLinkAddTransactionDetailsOperationCompleted
            End If
            Me.InvokeAsync("PosLinkAddTransactionDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength}, Me.PosLinkAddTransactionDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkAddTransactionDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PosLinkAddTransactionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkAddTransactionDetailsCompleted(Me, New PosLinkAddTransactionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base class, which stops the pending call started with this same
        ''' userState; that call's Completed event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Nothing or empty gives False. Otherwise the string is parsed as a URI, and only a host
        ''' of localhost (in any letter case) on port 1024 or above gives True. A string that is not
        ''' an absolute URI makes the Uri constructor throw UriFormatException, which reaches the
        ''' constructor or the Url setter, whichever called this.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default, so an address without a port (80
            ' for http, 443 for https) never counts as local. Only the host name text is compared,
            ' so a numeric loopback address is not matched.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
