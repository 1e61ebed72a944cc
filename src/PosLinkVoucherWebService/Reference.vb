' Client for one SOAP web service that covers voucher issue, use, reversal and listing,
' receipt-voucher polling, surveys, a key request and two health calls. Each operation is a
' blocking function that calls the base class Invoke and casts the first returned value. It also
' has a pair of async subs that queue the same request through InvokeAsync and report back through
' a completion callback and a typed event. The callbacks sit in fields that are created on the
' first async call and reused by later calls of the same operation. The Url and
' UseDefaultCredentials properties share a flag that records whether the credential setting was
' chosen outside the constructor's local branch. Moving off a localhost endpoint clears default
' credentials only while that flag is False.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkVoucherWebService
    
    ''' <summary>
    ''' The binding namespace here is repeated in every method's SoapDocumentMethod attribute as the
    ''' action prefix and as the request and response namespace, so all of these have to change
    ''' together to keep requests consistent with one contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkVoucherWebServiceSoap", [Namespace]:="http://voucherservice.example/")>  _
    Public Class PosLinkVoucherWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation. Each stays Nothing until that operation's first
        ''' async call creates it, and later async calls of the same operation reuse it.
        ''' </summary>
        Private SetLastUpdateDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OnReverseVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OnUseVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OnIssueMultiVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PollReceiptVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OnIssueVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeyGenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSurveysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once the credential choice is treated as explicit. The Url setter resets
        ''' default credentials only while this is False, and only the constructor's local branch
        ''' ever sets it back to False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the shadowed Url and UseDefaultCredentials below
            ' act on an initialized base object.
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowed
            ' Url setter. The flag is still False at this point, so the setter can clear default
            ' credentials only if the base URL already held a localhost address.
            Me.Url = My.MySettings.Default.PosLink_PosLinkVoucherWebService_PosLinkVoucherWebService
            ' Example: a localhost setting on port 8080 counts as local, so default credentials
            ' are turned on. A setting naming any other host, or localhost on port 80, takes the
            ' Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Setting the shadowed property on the line above marks the flag True, so this
                ' reset has to come after it. If the flag stayed True, a later switch to a
                ' non-local Url could no longer turn default credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set without touching the credentials.
                ' Nothing in this class sets it back to False afterwards, so later Url changes on
                ' this instance never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also adjust
        ''' UseDefaultCredentials. The getter just reads the base value.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credential setting
                ' came only from the constructor, and the new URL is not local. Example: moving
                ' from localhost on port 8080 to a remote host clears default credentials, while
                ' moving to localhost on port 9000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new value is stored only after the check, because the check has to read the
                ' old value still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only so that a caller's assignment can be recorded in the
        ''' flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the value already set, marks the choice as explicit.
                ' This disables the reset in the Url setter for the rest of this instance's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event SetLastUpdateDateCompleted As SetLastUpdateDateCompletedEventHandler
        
        '''<remarks/>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        '''<remarks/>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        '''<remarks/>
        Public Event ListVouchersCompleted As ListVouchersCompletedEventHandler
        
        '''<remarks/>
        Public Event OnReverseVoucherCompleted As OnReverseVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event OnUseVoucherCompleted As OnUseVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event OnIssueMultiVoucherCompleted As OnIssueMultiVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event PollReceiptVouchersCompleted As PollReceiptVouchersCompletedEventHandler
        
        '''<remarks/>
        Public Event OnIssueVoucherCompleted As OnIssueVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event KeyGenCompleted As KeyGenCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSurveysCompleted As GetSurveysCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/SetLastUpdateDate", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLastUpdateDate(ByVal szKey As String) As cSetUpdateDateResult
            ' Invoke locates the method by the name string and sends the array elements as the
            ' request parameters by position. The string must therefore equal the function name,
            ' and the element order must follow the signature. The response values come back as an
            ' object array.
            Dim results() As Object = Me.Invoke("SetLastUpdateDate", New Object() {szKey})
            ' The wrapped response puts the return value at index 0. If that value is Nothing, the
            ' cast to this class type also yields Nothing.
            Return CType(results(0),cSetUpdateDateResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String)
            ' Passes Nothing as user state. A call started this way carries no state in its event
            ' args and cannot be told apart from other calls by state.
            Me.SetLastUpdateDateAsync(szKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so repeated async calls do not
            ' create a new callback each time.
            If (Me.SetLastUpdateDateOperationCompleted Is Nothing) Then
                Me.SetLastUpdateDateOperationCompleted = AddressOf Me.OnSetLastUpdateDateOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the stored callback with an
            ' InvokeCompletedEventArgs, whether the request succeeded, failed or was cancelled.
            Me.InvokeAsync("SetLastUpdateDate", New Object() {szKey}, Me.SetLastUpdateDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion data into this operation's own event args.
        ''' </summary>
        Private Sub OnSetLastUpdateDateOperationCompleted(ByVal arg As Object)
            ' SetLastUpdateDateCompletedEvent is the field behind the event. When no handler is
            ' attached, the result is discarded, and any error with it, without being looked at.
            If (Not (Me.SetLastUpdateDateCompletedEvent) Is Nothing) Then
                ' The base class hands over its completion data as Object, so it is cast back to
                ' read its parts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed call
                ' therefore reaches the handler as a non-null Error instead of raising an
                ' exception here.
                RaiseEvent SetLastUpdateDateCompleted(Me, New SetLastUpdateDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/KeepAlive", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' New Object(-1) {} is a zero-length array, so KeepAlive sends no parameters.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' CType of Nothing to Boolean gives False, so a response without a value reads the
            ' same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            ' Same once-only callback set-up as the other async operations, kept in
            ' KeepAliveOperationCompleted.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' Nothing runs when no handler listens to KeepAliveCompleted.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/ServiceTest", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            ' The single szKey argument is sent as the only request parameter, and the reply is
            ' cast to cServiceTestResult.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            ' The array holds the same single argument as the synchronous call, so both forms send
            ' identical requests.
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion data is wrapped unchanged into ServiceTestCompletedEventArgs for the
                ' handler.
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/ListVouchers", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListVouchers(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer) As cListVouchersResult
            ' The date goes as separate Integer values in the order year, month, day. Nothing here
            ' checks that they form a valid date, and lCustomerNo is sent as a Long.
            Dim results() As Object = Me.Invoke("ListVouchers", New Object() {szKey, lCustomerNo, iYear, iMonth, iDay})
            Return CType(results(0),cListVouchersResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListVouchersAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer)
            ' Forwards with Nothing as user state and the date parts in the same year, month, day
            ' order.
            Me.ListVouchersAsync(szKey, lCustomerNo, iYear, iMonth, iDay, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListVouchersAsync(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal userState As Object)
            If (Me.ListVouchersOperationCompleted Is Nothing) Then
                Me.ListVouchersOperationCompleted = AddressOf Me.OnListVouchersOperationCompleted
            End If
            ' The array order must stay year, month, day to match both the synchronous call and
            ' the signature.
            Me.InvokeAsync("ListVouchers", New Object() {szKey, lCustomerNo, iYear, iMonth, iDay}, Me.ListVouchersOperationCompleted, userState)
        End Sub
        
        Private Sub OnListVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ListVouchersCompleted only after the subscriber check above.
                RaiseEvent ListVouchersCompleted(Me, New ListVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/OnReverseVoucher", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnReverseVoucher(ByVal szKey As String, ByVal szRef As String) As cOnUseVoucherResult
            ' Reversal sends szKey and szRef and returns the same cOnUseVoucherResult type as
            ' OnUseVoucher, so both replies can be read with the same code.
            Dim results() As Object = Me.Invoke("OnReverseVoucher", New Object() {szKey, szRef})
            Return CType(results(0),cOnUseVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OnReverseVoucherAsync(ByVal szKey As String, ByVal szRef As String)
            Me.OnReverseVoucherAsync(szKey, szRef, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OnReverseVoucherAsync(ByVal szKey As String, ByVal szRef As String, ByVal userState As Object)
            If (Me.OnReverseVoucherOperationCompleted Is Nothing) Then
                ' The handler's name is the operation name with On put in front once more, giving
                ' OnOnReverseVoucherOperationCompleted.
                Me.OnReverseVoucherOperationCompleted = AddressOf Me.OnOnReverseVoucherOperationCompleted
            End If
            Me.InvokeAsync("OnReverseVoucher", New Object() {szKey, szRef}, Me.OnReverseVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnOnReverseVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.OnReverseVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises OnReverseVoucherCompleted with the unchanged results, error, cancel flag
                ' and user state.
                RaiseEvent OnReverseVoucherCompleted(Me, New OnReverseVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/OnUseVoucher", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnUseVoucher(ByVal szKey As String, ByVal szVoucherCode As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bUse As Boolean, ByVal bFromBackupFile As Boolean) As cOnUseVoucherResult
            ' Unlike ListVouchers, the date and time parts here run day, month, year, hour,
            ' minute. All of them are Integer, so swapping positions would compile and still send
            ' a different value.
            Dim results() As Object = Me.Invoke("OnUseVoucher", New Object() {szKey, szVoucherCode, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, bUse, bFromBackupFile})
            Return CType(results(0),cOnUseVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OnUseVoucherAsync(ByVal szKey As String, ByVal szVoucherCode As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bUse As Boolean, ByVal bFromBackupFile As Boolean)
            ' Forwards all ten arguments plus Nothing as user state.
            Me.OnUseVoucherAsync(szKey, szVoucherCode, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, bUse, bFromBackupFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OnUseVoucherAsync(ByVal szKey As String, ByVal szVoucherCode As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bUse As Boolean, ByVal bFromBackupFile As Boolean, ByVal userState As Object)
            If (Me.OnUseVoucherOperationCompleted Is Nothing) Then
                Me.OnUseVoucherOperationCompleted = AddressOf Me.OnOnUseVoucherOperationCompleted
            End If
            ' Ten values in the same order as the synchronous call, with both Boolean flags last.
            Me.InvokeAsync("OnUseVoucher", New Object() {szKey, szVoucherCode, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, bUse, bFromBackupFile}, Me.OnUseVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnOnUseVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.OnUseVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are built only when a handler is attached.
                RaiseEvent OnUseVoucherCompleted(Me, New OnUseVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/OnIssueMultiVoucher", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnIssueMultiVoucher(ByVal szKey As String, ByVal szVoucherNos As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szPrintCounts As String) As cOnIssueMultiVoucherResult
            ' Several voucher numbers travel as the single string szVoucherNos, and the print
            ' counts as the single string szPrintCounts. This code neither splits nor formats
            ' them, so the caller must build both strings.
            Dim results() As Object = Me.Invoke("OnIssueMultiVoucher", New Object() {szKey, szVoucherNos, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, szPrintCounts})
            Return CType(results(0),cOnIssueMultiVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OnIssueMultiVoucherAsync(ByVal szKey As String, ByVal szVoucherNos As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szPrintCounts As String)
            ' Passes the string arguments through untouched, adding only Nothing as user state.
            Me.OnIssueMultiVoucherAsync(szKey, szVoucherNos, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, szPrintCounts, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OnIssueMultiVoucherAsync(ByVal szKey As String, ByVal szVoucherNos As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szPrintCounts As String, ByVal userState As Object)
            If (Me.OnIssueMultiVoucherOperationCompleted Is Nothing) Then
                Me.OnIssueMultiVoucherOperationCompleted = AddressOf Me.OnOnIssueMultiVoucherOperationCompleted
            End If
            ' Same nine values, in the same order, as the synchronous OnIssueMultiVoucher.
            Me.InvokeAsync("OnIssueMultiVoucher", New Object() {szKey, szVoucherNos, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, szPrintCounts}, Me.OnIssueMultiVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnOnIssueMultiVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.OnIssueMultiVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion data is wrapped unchanged into OnIssueMultiVoucherCompletedEventArgs.
                RaiseEvent OnIssueMultiVoucherCompleted(Me, New OnIssueMultiVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/PollReceiptVouchers", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollReceiptVouchers(ByVal szKey As String, ByVal bGetALL As Boolean) As cPollReceiptVouchersResult
            ' bGetALL is sent as a Boolean request parameter after szKey. This method does nothing
            ' else with it.
            Dim results() As Object = Me.Invoke("PollReceiptVouchers", New Object() {szKey, bGetALL})
            Return CType(results(0),cPollReceiptVouchersResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PollReceiptVouchersAsync(ByVal szKey As String, ByVal bGetALL As Boolean)
            ' Forwards with Nothing as user state.
            Me.PollReceiptVouchersAsync(szKey, bGetALL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PollReceiptVouchersAsync(ByVal szKey As String, ByVal bGetALL As Boolean, ByVal userState As Object)
            If (Me.PollReceiptVouchersOperationCompleted Is Nothing) Then
                Me.PollReceiptVouchersOperationCompleted = AddressOf Me.OnPollReceiptVouchersOperationCompleted
            End If
            ' The callback is shared by every PollReceiptVouchers async call on this instance.
            Me.InvokeAsync("PollReceiptVouchers", New Object() {szKey, bGetALL}, Me.PollReceiptVouchersOperationCompleted, userState)
        End Sub
        
        Private Sub OnPollReceiptVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.PollReceiptVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises PollReceiptVouchersCompleted only when a handler is attached.
                RaiseEvent PollReceiptVouchersCompleted(Me, New PollReceiptVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/OnIssueVoucher", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnIssueVoucher(ByVal szKey As String, ByVal lVoucherNo As Long, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iPrintCount As Integer) As cOnIssueVoucherResult
            ' Single-voucher counterpart of OnIssueMultiVoucher: the voucher number is a Long and
            ' the print count an Integer instead of strings, with the same day, month, year, hour,
            ' minute order.
            Dim results() As Object = Me.Invoke("OnIssueVoucher", New Object() {szKey, lVoucherNo, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, iPrintCount})
            Return CType(results(0),cOnIssueVoucherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OnIssueVoucherAsync(ByVal szKey As String, ByVal lVoucherNo As Long, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iPrintCount As Integer)
            ' Forwards with Nothing as user state.
            Me.OnIssueVoucherAsync(szKey, lVoucherNo, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, iPrintCount, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OnIssueVoucherAsync(ByVal szKey As String, ByVal lVoucherNo As Long, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iPrintCount As Integer, ByVal userState As Object)
            If (Me.OnIssueVoucherOperationCompleted Is Nothing) Then
                Me.OnIssueVoucherOperationCompleted = AddressOf Me.OnOnIssueVoucherOperationCompleted
            End If
            ' Same nine values as the synchronous call, including iPrintCount last.
            Me.InvokeAsync("OnIssueVoucher", New Object() {szKey, lVoucherNo, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, iPrintCount}, Me.OnIssueVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnOnIssueVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.OnIssueVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion data is wrapped unchanged into OnIssueVoucherCompletedEventArgs.
                RaiseEvent OnIssueVoucherCompleted(Me, New OnIssueVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/KeyGen", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeyGen(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String) As String
            ' The only operation here without a szKey argument. It sends three strings and returns
            ' the reply as a plain String, which is Nothing if the response carries no value.
            Dim results() As Object = Me.Invoke("KeyGen", New Object() {szCode, szCompanyCode, szLocation})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeyGenAsync(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String)
            ' Forwards the three strings with Nothing as user state.
            Me.KeyGenAsync(szCode, szCompanyCode, szLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeyGenAsync(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            If (Me.KeyGenOperationCompleted Is Nothing) Then
                ' Same lazy callback set-up, stored in KeyGenOperationCompleted.
                Me.KeyGenOperationCompleted = AddressOf Me.OnKeyGenOperationCompleted
            End If
            Me.InvokeAsync("KeyGen", New Object() {szCode, szCompanyCode, szLocation}, Me.KeyGenOperationCompleted, userState)
        End Sub
        
        Private Sub OnKeyGenOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeyGenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises KeyGenCompleted with the unchanged completion data.
                RaiseEvent KeyGenCompleted(Me, New KeyGenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://voucherservice.example/GetSurveys", RequestNamespace:="http://voucherservice.example/", ResponseNamespace:="http://voucherservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSurveys(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As cGetSurveysResult
            ' The date order here is day, month, year, as in OnUseVoucher and the reverse of
            ' ListVouchers.
            Dim results() As Object = Me.Invoke("GetSurveys", New Object() {szKey, iDay, iMonth, iYear})
            Return CType(results(0),cGetSurveysResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSurveysAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            ' Forwards with Nothing as user state and keeps the day, month, year order.
            Me.GetSurveysAsync(szKey, iDay, iMonth, iYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSurveysAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            If (Me.GetSurveysOperationCompleted Is Nothing) Then
                Me.GetSurveysOperationCompleted = AddressOf Me.OnGetSurveysOperationCompleted
            End If
            ' Same four values in the same order as the synchronous GetSurveys.
            Me.InvokeAsync("GetSurveys", New Object() {szKey, iDay, iMonth, iYear}, Me.GetSurveysOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSurveysOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSurveysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSurveysCompleted only after the subscriber check.
                RaiseEvent GetSurveysCompleted(Me, New GetSurveysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which looks for a pending async call started with the
            ' same userState object. That is why the async overloads accept a state object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at localhost on port 1024 or above. Only such URLs make the
        ''' constructor turn on default credentials and let the Url setter turn them off again.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing counts as not local. This also keeps the Url setter quiet while the base URL
            ' is unset.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri needs an absolute URL and throws UriFormatException for anything else, so
            ' a relative or malformed setting would fail here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
