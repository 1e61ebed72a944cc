' Exposes remote service operations (memory flush, keep-alive, cache clearing, support requests,
' company and domain setup, printing jobs, weather pulls, SQL service start and folder cleanup) as
' methods on a SOAP client proxy. Each operation has a blocking method and an event-based
' asynchronous pair. Blocking methods hand the operation name and a positional argument array to
' the base Invoke, which sends a document/literal wrapped request and returns the reply values, of
' which only index 0 is used. Asynchronous methods lazily create one completion delegate per
' operation, pass it to InvokeAsync with the caller's state, and that delegate turns the base
' class's InvokeCompletedEventArgs into the operation's Completed event. The operation name
' strings and argument order must stay in step with the public method names and signatures.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OnHandleErrorOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate, which is Nothing while no handler is attached,
            ' so with no subscribers the cast and event-args allocation are skipped entirely.
            If (Not (Me.HandleErrorCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs boxed as
                ' Object, so this cast holds for every completion routed here; any other argument
                ' type would raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns no data, so plain AsyncCompletedEventArgs is enough; a
                ' fault or transport failure is not thrown here but travels in Error, so handlers
                ' must check Error and Cancelled before trusting the call succeeded.
                RaiseEvent HandleErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/MemFlush", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MemFlush()
            ' New Object(-1) {} builds a zero-length array, the upper bound -1 meaning no
            ' elements, which is how a parameterless operation is sent; Invoke's result is
            ' discarded because MemFlush has no reply value, but a server fault still surfaces as
            ' a thrown exception.
            Me.Invoke("MemFlush", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MemFlushAsync()
            ' Forwards with Nothing as the user state, so completions from several concurrent
            ' MemFlushAsync calls cannot be told apart; callers that overlap calls should use the
            ' overload taking userState.
            Me.MemFlushAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MemFlushAsync(ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and then reused,
            ' so all MemFlushAsync calls on this proxy share one completion routine.
            If (Me.MemFlushOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions are reported through this
                ' proxy's own MemFlushCompleted event.
                Me.MemFlushOperationCompleted = AddressOf Me.OnMemFlushOperationCompleted
            End If
            ' Returns at once; the base class captures the caller's synchronization context when
            ' the call starts and posts the completion back through it, so in a UI app the handler
            ' runs on the thread that started the call.
            Me.InvokeAsync("MemFlush", New Object(-1) {}, Me.MemFlushOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnMemFlushOperationCompleted(ByVal arg As Object)
            ' Same shape as the other parameterless completions: no handler means no work, and
            ' failures reach subscribers only through the event args, never as exceptions.
            If (Not (Me.MemFlushCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState is passed back unchanged so a handler can match this completion to the
                ' MemFlushAsync call that started it.
                RaiseEvent MemFlushCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/PollPrintJobs", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollPrintJobs(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String) As cPollPrintJobsResult
            ' Values are matched by position to the service parameters: company code, location,
            ' terminal number, then computer ID; swapping two string arguments would compile but
            ' send them under the wrong element names.
            Dim results() As Object = Me.Invoke("PollPrintJobs", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID})
            ' Invoke returns the reply's values with the return value first, so results(0) is the
            ' deserialized cPollPrintJobsResult; a reply whose element is absent yields Nothing
            ' rather than an error.
            Return CType(results(0),cPollPrintJobsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PollPrintJobsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String)
            ' Delegates to the full overload with no user state; the four request arguments are
            ' forwarded in the same order they are serialized.
            Me.PollPrintJobsAsync(szCompanyCode, szLocation, iTerminalNo, szComputerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PollPrintJobsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate, done the same way for every
            ' operation in this class.
            If (Me.PollPrintJobsOperationCompleted Is Nothing) Then
                Me.PollPrintJobsOperationCompleted = AddressOf Me.OnPollPrintJobsOperationCompleted
            End If
            ' The argument array must match the blocking PollPrintJobs exactly, since both paths
            ' describe the same request message.
            Me.InvokeAsync("PollPrintJobs", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID}, Me.PollPrintJobsOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnPollPrintJobsOperationCompleted(ByVal arg As Object)
            ' Unlike the void operations, this completion carries a payload, so the handler check
            ' also avoids wrapping Results when nobody listens.
            If (Not (Me.PollPrintJobsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses PollPrintJobsCompletedEventArgs and passes the whole Results array, leaving
                ' it to that type to expose element 0 as the typed result alongside any Error.
                RaiseEvent PollPrintJobsCompleted(Me, New PollPrintJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/SendKeepAlive", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SendKeepAlive()
            ' Sends an empty request and ignores the reply; only the absence of an exception tells
            ' the caller the server answered.
            Me.Invoke("SendKeepAlive", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendKeepAliveAsync()
            ' No user state is attached, so a handler cannot distinguish overlapping keep-alive
            ' calls.
            Me.SendKeepAliveAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendKeepAliveAsync(ByVal userState As Object)
            ' Built once per proxy instance and reused for every later SendKeepAliveAsync call.
            If (Me.SendKeepAliveOperationCompleted Is Nothing) Then
                Me.SendKeepAliveOperationCompleted = AddressOf Me.OnSendKeepAliveOperationCompleted
            End If
            ' The call is queued without blocking; SendKeepAliveCompleted reports success,
            ' cancellation or failure later on the captured context.
            Me.InvokeAsync("SendKeepAlive", New Object(-1) {}, Me.SendKeepAliveOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSendKeepAliveOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is subscribed to SendKeepAliveCompleted.
            If (Not (Me.SendKeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is carried; handlers learn of a failed keep-alive only from Error.
                RaiseEvent SendKeepAliveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/RequestSupport", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RequestSupport(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal szEmailAddress As String, ByVal bRequest As Boolean)
            ' Six positional values are sent: key, company code, location code, terminal number,
            ' email address and the bRequest flag, with the Boolean and Integer boxed into the
            ' Object array.
            Me.Invoke("RequestSupport", New Object() {szKey, szCompanyCode, szLocationCode, iTerminalNo, szEmailAddress, bRequest})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestSupportAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal szEmailAddress As String, ByVal bRequest As Boolean)
            ' Forwards all six request values unchanged, adding Nothing as the user state.
            Me.RequestSupportAsync(szKey, szCompanyCode, szLocationCode, iTerminalNo, szEmailAddress, bRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestSupportAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal szEmailAddress As String, ByVal bRequest As Boolean, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate shared by every
            ' RequestSupportAsync call.
            If (Me.RequestSupportOperationCompleted Is Nothing) Then
                Me.RequestSupportOperationCompleted = AddressOf Me.OnRequestSupportOperationCompleted
            End If
            ' Request values go in the same order as the blocking RequestSupport, so both paths
            ' produce identical messages.
            Me.InvokeAsync("RequestSupport", New Object() {szKey, szCompanyCode, szLocationCode, iTerminalNo, szEmailAddress, bRequest}, Me.RequestSupportOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnRequestSupportOperationCompleted(ByVal arg As Object)
            ' No subscribers means the completion is dropped without further work.
            If (Not (Me.RequestSupportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation has no return value, so only Error, Cancelled and the caller's
                ' state reach the handler.
                RaiseEvent RequestSupportCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/ClearCache", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ClearCache()
            ' A parameterless void call; any failure surfaces as an exception from Invoke rather
            ' than a return code.
            Me.Invoke("ClearCache", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClearCacheAsync()
            ' Uses a Nothing user state, so concurrent clears cannot be told apart in
            ' ClearCacheCompleted.
            Me.ClearCacheAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClearCacheAsync(ByVal userState As Object)
            ' The delegate is cached after first use so repeated calls don't allocate a new one.
            If (Me.ClearCacheOperationCompleted Is Nothing) Then
                Me.ClearCacheOperationCompleted = AddressOf Me.OnClearCacheOperationCompleted
            End If
            ' The empty array marks the request as carrying no parameters, matching the blocking
            ' ClearCache.
            Me.InvokeAsync("ClearCache", New Object(-1) {}, Me.ClearCacheOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnClearCacheOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached to ClearCacheCompleted.
            If (Not (Me.ClearCacheCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion carries no data; check Error to see whether the cache clear failed.
                RaiseEvent ClearCacheCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetServerInfo", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServerInfo(ByVal szKey As String) As cGetServerInfoResult
            ' The key is the only request value, sent as a single-element array.
            Dim results() As Object = Me.Invoke("GetServerInfo", New Object() {szKey})
            ' Element 0 holds the deserialized server-info object; if the service returned another
            ' type, this cast throws InvalidCastException.
            Return CType(results(0),cGetServerInfoResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetServerInfoAsync(ByVal szKey As String)
            ' Convenience overload passing Nothing as user state.
            Me.GetServerInfoAsync(szKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetServerInfoAsync(ByVal szKey As String, ByVal userState As Object)
            ' First call creates the shared completion delegate; later calls reuse it.
            If (Me.GetServerInfoOperationCompleted Is Nothing) Then
                Me.GetServerInfoOperationCompleted = AddressOf Me.OnGetServerInfoOperationCompleted
            End If
            ' Same one-element argument array as the blocking GetServerInfo.
            Me.InvokeAsync("GetServerInfo", New Object() {szKey}, Me.GetServerInfoOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetServerInfoOperationCompleted(ByVal arg As Object)
            ' Skips wrapping the Results array when no GetServerInfoCompleted handler exists.
            If (Not (Me.GetServerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full Results array is handed to GetServerInfoCompletedEventArgs, which is
                ' where the typed result is read from.
                RaiseEvent GetServerInfoCompleted(Me, New GetServerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/SetSystemPassword", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSystemPassword(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cSetSystemPasswordResult
            ' The user name and password are sent as plain request values in the SOAP body, after
            ' the key and company code and in that exact order.
            Dim results() As Object = Me.Invoke("SetSystemPassword", New Object() {szKey, szCompanyCode, szUserName, szPassword})
            ' Returns the first reply value cast to cSetSystemPasswordResult; a missing reply
            ' element comes back as Nothing.
            Return CType(results(0),cSetSystemPasswordResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetSystemPasswordAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards the four request values unchanged with no user state.
            Me.SetSystemPasswordAsync(szKey, szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetSystemPasswordAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' Lazy creation of the shared SetSystemPassword completion delegate.
            If (Me.SetSystemPasswordOperationCompleted Is Nothing) Then
                Me.SetSystemPasswordOperationCompleted = AddressOf Me.OnSetSystemPasswordOperationCompleted
            End If
            ' Argument order mirrors the blocking SetSystemPassword so both paths send the same
            ' message.
            Me.InvokeAsync("SetSystemPassword", New Object() {szKey, szCompanyCode, szUserName, szPassword}, Me.SetSystemPasswordOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetSystemPasswordOperationCompleted(ByVal arg As Object)
            ' Work happens only when SetSystemPasswordCompleted has subscribers.
            If (Not (Me.SetSystemPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in SetSystemPasswordCompletedEventArgs so handlers can read
                ' the typed outcome together with Error.
                RaiseEvent SetSystemPasswordCompleted(Me, New SetSystemPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetCompanyDetails", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyDetails(ByVal szKey As String, ByVal szCompanyCode As String) As cGetCompanyDetailsResult
            ' Two positional values: key then company code.
            Dim results() As Object = Me.Invoke("GetCompanyDetails", New Object() {szKey, szCompanyCode})
            ' Casts reply element 0 to cGetCompanyDetailsResult; a different deserialized type
            ' throws here.
            Return CType(results(0),cGetCompanyDetailsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCompanyDetailsAsync(ByVal szKey As String, ByVal szCompanyCode As String)
            ' Overload without user state, forwarding both request values.
            Me.GetCompanyDetailsAsync(szKey, szCompanyCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCompanyDetailsAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and reused for every later call.
            If (Me.GetCompanyDetailsOperationCompleted Is Nothing) Then
                Me.GetCompanyDetailsOperationCompleted = AddressOf Me.OnGetCompanyDetailsOperationCompleted
            End If
            ' Same two-element array as the blocking GetCompanyDetails.
            Me.InvokeAsync("GetCompanyDetails", New Object() {szKey, szCompanyCode}, Me.GetCompanyDetailsOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' No handler, no work.
            If (Not (Me.GetCompanyDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetCompanyDetailsCompletedEventArgs receives the whole Results array for typed
                ' access by handlers.
                RaiseEvent GetCompanyDetailsCompleted(Me, New GetCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/AddDomain", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddDomain(ByVal sKey As String, ByVal sDomain As String, ByVal sServer As String)
            ' The parameters here use the s prefix rather than sz, but serialization goes by
            ' position and the method signature, so only the order key, domain, server matters.
            Me.Invoke("AddDomain", New Object() {sKey, sDomain, sServer})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDomainAsync(ByVal sKey As String, ByVal sDomain As String, ByVal sServer As String)
            ' Forwards the three values with Nothing as user state.
            Me.AddDomainAsync(sKey, sDomain, sServer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDomainAsync(ByVal sKey As String, ByVal sDomain As String, ByVal sServer As String, ByVal userState As Object)
            ' Lazy creation of the shared AddDomain completion delegate.
            If (Me.AddDomainOperationCompleted Is Nothing) Then
                Me.AddDomainOperationCompleted = AddressOf Me.OnAddDomainOperationCompleted
            End If
            ' Argument order matches the blocking AddDomain.
            Me.InvokeAsync("AddDomain", New Object() {sKey, sDomain, sServer}, Me.AddDomainOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnAddDomainOperationCompleted(ByVal arg As Object)
            ' Skips the completion entirely when AddDomainCompleted has no handlers.
            If (Not (Me.AddDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Void operation, so handlers receive only Error, Cancelled and the caller's
                ' state.
                RaiseEvent AddDomainCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/AddNewCompany", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewCompany(ByVal szKey As String, ByVal szCompanyCode As String, ByVal objCompanyDetails As cCompanyDetails, ByVal szKey1 As String, ByVal szKey2 As String) As cAddNewCompanyResult
            ' Five positional values; objCompanyDetails is serialized by the XML serializer as a
            ' nested element, so its public members shape that part of the request.
            Dim results() As Object = Me.Invoke("AddNewCompany", New Object() {szKey, szCompanyCode, objCompanyDetails, szKey1, szKey2})
            ' Returns reply element 0 as cAddNewCompanyResult; a null element gives Nothing.
            Return CType(results(0),cAddNewCompanyResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNewCompanyAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal objCompanyDetails As cCompanyDetails, ByVal szKey1 As String, ByVal szKey2 As String)
            ' Forwards all five values unchanged with no user state.
            Me.AddNewCompanyAsync(szKey, szCompanyCode, objCompanyDetails, szKey1, szKey2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNewCompanyAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal objCompanyDetails As cCompanyDetails, ByVal szKey1 As String, ByVal szKey2 As String, ByVal userState As Object)
            ' The shared delegate is created on the first AddNewCompanyAsync call and then reused.
            If (Me.AddNewCompanyOperationCompleted Is Nothing) Then
                Me.AddNewCompanyOperationCompleted = AddressOf Me.OnAddNewCompanyOperationCompleted
            End If
            ' The same five-element array as the blocking AddNewCompany, including the complex
            ' objCompanyDetails.
            Me.InvokeAsync("AddNewCompany", New Object() {szKey, szCompanyCode, objCompanyDetails, szKey1, szKey2}, Me.AddNewCompanyOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnAddNewCompanyOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.AddNewCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AddNewCompanyCompletedEventArgs wraps Results so handlers can read the typed
                ' result after checking Error.
                RaiseEvent AddNewCompanyCompleted(Me, New AddNewCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/PullWeather", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PullWeather(ByVal szKey As String, ByVal lFromID As Long) As cPullWeatherResult
            ' lFromID is a Long and is boxed as such; the service receives it as a 64-bit value
            ' after the key.
            Dim results() As Object = Me.Invoke("PullWeather", New Object() {szKey, lFromID})
            ' Casts element 0 to cPullWeatherResult; a different reply type would throw
            ' InvalidCastException.
            Return CType(results(0),cPullWeatherResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PullWeatherAsync(ByVal szKey As String, ByVal lFromID As Long)
            ' Convenience overload with a Nothing user state.
            Me.PullWeatherAsync(szKey, lFromID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PullWeatherAsync(ByVal szKey As String, ByVal lFromID As Long, ByVal userState As Object)
            ' Lazy, one-time creation of the PullWeather completion delegate.
            If (Me.PullWeatherOperationCompleted Is Nothing) Then
                Me.PullWeatherOperationCompleted = AddressOf Me.OnPullWeatherOperationCompleted
            End If
            ' Same two values as the blocking PullWeather, in the same order.
            Me.InvokeAsync("PullWeather", New Object() {szKey, lFromID}, Me.PullWeatherOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnPullWeatherOperationCompleted(ByVal arg As Object)
            ' Skips wrapping the results when no PullWeatherCompleted handler exists.
            If (Not (Me.PullWeatherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go to PullWeatherCompletedEventArgs for typed access.
                RaiseEvent PullWeatherCompleted(Me, New PullWeatherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/SetCompanyAutoDiscovery", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetCompanyAutoDiscovery(ByVal szKey As String, ByVal szCompanycode As String) As cPullCompanyResult
            ' The declared reply type is cPullCompanyResult; the cast below depends on the service
            ' returning that shape for this operation.
            Dim results() As Object = Me.Invoke("SetCompanyAutoDiscovery", New Object() {szKey, szCompanycode})
            ' Element 0 of the reply, cast to cPullCompanyResult.
            Return CType(results(0),cPullCompanyResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetCompanyAutoDiscoveryAsync(ByVal szKey As String, ByVal szCompanycode As String)
            ' Forwards key and company code with no user state.
            Me.SetCompanyAutoDiscoveryAsync(szKey, szCompanycode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetCompanyAutoDiscoveryAsync(ByVal szKey As String, ByVal szCompanycode As String, ByVal userState As Object)
            ' The completion delegate is created once and shared by later calls.
            If (Me.SetCompanyAutoDiscoveryOperationCompleted Is Nothing) Then
                Me.SetCompanyAutoDiscoveryOperationCompleted = AddressOf Me.OnSetCompanyAutoDiscoveryOperationCompleted
            End If
            ' Same two-element argument array as the blocking SetCompanyAutoDiscovery.
            Me.InvokeAsync("SetCompanyAutoDiscovery", New Object() {szKey, szCompanycode}, Me.SetCompanyAutoDiscoveryOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetCompanyAutoDiscoveryOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event is raised.
            If (Not (Me.SetCompanyAutoDiscoveryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped in SetCompanyAutoDiscoveryCompletedEventArgs for handlers to
                ' read.
                RaiseEvent SetCompanyAutoDiscoveryCompleted(Me, New SetCompanyAutoDiscoveryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/StartSQLServices", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StartSQLServices() As cStartSQLServicesResult
            ' Parameterless request; the reply carries a cStartSQLServicesResult in element 0.
            Dim results() As Object = Me.Invoke("StartSQLServices", New Object(-1) {})
            ' A null reply element yields Nothing, so callers should check for it before reading
            ' members.
            Return CType(results(0),cStartSQLServicesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StartSQLServicesAsync()
            ' Overload with no user state.
            Me.StartSQLServicesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StartSQLServicesAsync(ByVal userState As Object)
            ' Lazy creation of the shared StartSQLServices completion delegate.
            If (Me.StartSQLServicesOperationCompleted Is Nothing) Then
                Me.StartSQLServicesOperationCompleted = AddressOf Me.OnStartSQLServicesOperationCompleted
            End If
            ' Empty argument array, as in the blocking StartSQLServices.
            Me.InvokeAsync("StartSQLServices", New Object(-1) {}, Me.StartSQLServicesOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnStartSQLServicesOperationCompleted(ByVal arg As Object)
            ' Work is skipped when StartSQLServicesCompleted has no handlers.
            If (Not (Me.StartSQLServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed to StartSQLServicesCompletedEventArgs.
                RaiseEvent StartSQLServicesCompleted(Me, New StartSQLServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/DeleteEmptyUpdateFolders", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteEmptyUpdateFolders() As Integer
            ' Empty request; the reply's single value is an Integer.
            Dim results() As Object = Me.Invoke("DeleteEmptyUpdateFolders", New Object(-1) {})
            ' CType on a boxed Integer unboxes it; under Option Strict Off a null element would
            ' convert to 0, so 0 cannot be told apart from an absent value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteEmptyUpdateFoldersAsync()
            ' Passes Nothing as user state.
            Me.DeleteEmptyUpdateFoldersAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteEmptyUpdateFoldersAsync(ByVal userState As Object)
            ' The shared completion delegate is created on first use.
            If (Me.DeleteEmptyUpdateFoldersOperationCompleted Is Nothing) Then
                Me.DeleteEmptyUpdateFoldersOperationCompleted = AddressOf Me.OnDeleteEmptyUpdateFoldersOperationCompleted
            End If
            ' Empty argument array, matching the blocking DeleteEmptyUpdateFolders.
            Me.InvokeAsync("DeleteEmptyUpdateFolders", New Object(-1) {}, Me.DeleteEmptyUpdateFoldersOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnDeleteEmptyUpdateFoldersOperationCompleted(ByVal arg As Object)
            ' No handler means the completion is dropped.
            If (Not (Me.DeleteEmptyUpdateFoldersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are wrapped so handlers can read the Integer returned by the service.
                RaiseEvent DeleteEmptyUpdateFoldersCompleted(Me, New DeleteEmptyUpdateFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/SetPrinterDocStatus", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPrinterDocStatus(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal lDocID As Long, ByVal eStage As enumPrinterStage, ByVal szErrorText As String, ByVal iTerminalNo As Integer) As cSetPrinterDocStatusResult
            ' Seven positional values; eStage is an enumPrinterStage, which the XML serializer
            ' sends by member name, so renaming enum members changes what goes on the wire.
            Dim results() As Object = Me.Invoke("SetPrinterDocStatus", New Object() {szCompanyCode, szUserName, szPassword, lDocID, eStage, szErrorText, iTerminalNo})
            ' Element 0 of the reply, cast to cSetPrinterDocStatusResult.
            Return CType(results(0),cSetPrinterDocStatusResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPrinterDocStatusAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal lDocID As Long, ByVal eStage As enumPrinterStage, ByVal szErrorText As String, ByVal iTerminalNo As Integer)
            ' Forwards all seven values unchanged, adding Nothing as user state.
            Me.SetPrinterDocStatusAsync(szCompanyCode, szUserName, szPassword, lDocID, eStage, szErrorText, iTerminalNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPrinterDocStatusAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal lDocID As Long, ByVal eStage As enumPrinterStage, ByVal szErrorText As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' The delegate is created on the first call and reused afterwards.
            If (Me.SetPrinterDocStatusOperationCompleted Is Nothing) Then
                Me.SetPrinterDocStatusOperationCompleted = AddressOf Me.OnSetPrinterDocStatusOperationCompleted
            End If
            ' Argument order mirrors the blocking SetPrinterDocStatus, including the enum in fifth
            ' place.
            Me.InvokeAsync("SetPrinterDocStatus", New Object() {szCompanyCode, szUserName, szPassword, lDocID, eStage, szErrorText, iTerminalNo}, Me.SetPrinterDocStatusOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetPrinterDocStatusOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is subscribed.
            If (Not (Me.SetPrinterDocStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SetPrinterDocStatusCompletedEventArgs wraps Results for typed access alongside
                ' Error.
                RaiseEvent SetPrinterDocStatusCompleted(Me, New SetPrinterDocStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetPrinterDocs", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrinterDocs(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal eStage As enumPrinterStage, ByVal iTerminalNo As Integer) As cGetPrinterDocResult
            ' Six positional values: company code, user name, password, location, stage filter,
            ' terminal number.
            Dim results() As Object = Me.Invoke("GetPrinterDocs", New Object() {szCompanyCode, szUserName, szPassword, szLocation, eStage, iTerminalNo})
            ' Casts reply element 0 to cGetPrinterDocResult; a null element returns Nothing.
            Return CType(results(0),cGetPrinterDocResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPrinterDocsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal eStage As enumPrinterStage, ByVal iTerminalNo As Integer)
            ' Forwards the six request values unchanged with Nothing as the user state.
            Me.GetPrinterDocsAsync(szCompanyCode, szUserName, szPassword, szLocation, eStage, iTerminalNo, Nothing)
        End Sub
        
    End Class
    
End Namespace
