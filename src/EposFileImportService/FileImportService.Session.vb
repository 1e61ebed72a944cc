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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/LogonSession", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogonSession(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iLicenceNo As Integer, ByVal eJobCode As eLoginJobCodes, ByVal eAppType As eApplicationType) As cLoginResult
            ' Invoke writes the six arguments as children of a wrapped LogonSession element in the
            ' service namespace and blocks until the HTTP response arrives. It returns the
            ' deserialized return value, plus any out values, as an object array. A transport
            ' error or SOAP fault comes out of this call as an exception, not as a result.
            Dim results() As Object = Me.Invoke("LogonSession", New Object() {szCompanyCode, szLocation, iTillNo, iLicenceNo, eJobCode, eAppType})
            ' Element 0 holds the operation's return value. If the response had no element for it,
            ' element 0 is Nothing and the caller gets Nothing, so check for it before use.
            Return CType(results(0),cLoginResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogonSessionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iLicenceNo As Integer, ByVal eJobCode As eLoginJobCodes, ByVal eAppType As eApplicationType)
            ' Passing Nothing as the user state means overlapping LogonSession calls cannot be
            ' told apart in the Completed handler or targeted one by one with the base
            ' CancelAsync. Use the full overload when more than one call may be pending.
            Me.LogonSessionAsync(szCompanyCode, szLocation, iTillNo, iLicenceNo, eJobCode, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogonSessionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal iLicenceNo As Integer, ByVal eJobCode As eLoginJobCodes, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance and kept in this field.
            ' Every later LogonSession call reuses the same SendOrPostCallback instead of
            ' allocating a new one.
            If (Me.LogonSessionOperationCompleted Is Nothing) Then
                Me.LogonSessionOperationCompleted = AddressOf Me.OnLogonSessionOperationCompleted
            End If
            ' InvokeAsync returns at once and builds the same request as the synchronous
            ' LogonSession, using that method's attributes found through the name string. The base
            ' class later posts the stored callback through the synchronization context captured
            ' at this moment. In a UI application the Completed handler therefore runs on the UI
            ' thread that started the call.
            Me.InvokeAsync("LogonSession", New Object() {szCompanyCode, szLocation, iTillNo, iLicenceNo, eJobCode, eAppType}, Me.LogonSessionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion record for one LogonSession call and turns it into
        ''' the public LogonSessionCompleted event.
        ''' </summary>
        Private Sub OnLogonSessionOperationCompleted(ByVal arg As Object)
            ' LogonSessionCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the LogonSessionCompleted event. With no handler attached it is Nothing, and the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.LogonSessionCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object only to fit SendOrPostCallback. The base class
                ' passes an InvokeCompletedEventArgs, so this cast holds for every callback it
                ' raises.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole results array is handed on together with Error and Cancelled. Under
                ' the event-based async pattern, handlers should test those two before reading any
                ' result.
                RaiseEvent LogonSessionCompleted(Me, New LogonSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/KeepAlive", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer) As Boolean
            ' Follows the same blocking path as LogonSession, with three arguments. A failed
            ' request throws rather than returning False.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo})
            ' If element 0 were Nothing, CType would give False rather than throw, so False cannot
            ' be told apart from an absent value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer)
            ' Forwards with a Nothing user state, so this form suits only callers that never have
            ' two KeepAlive calls pending that they need to distinguish.
            Me.KeepAliveAsync(sCompanyCode, sLocation, iTerminalNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' The field is only ever assigned here, on first use, so each later KeepAlive call
            ' shares one delegate.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' The base class maps array positions onto the parameters of the synchronous
            ' KeepAlive. Reordering sCompanyCode, sLocation and iTerminalNo here without changing
            ' that signature would put values into the wrong request elements.
            Me.InvokeAsync("KeepAlive", New Object() {sCompanyCode, sLocation, iTerminalNo}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class completion for KeepAlive to the KeepAliveCompleted event.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the call's outcome, including any exception, is
            ' discarded.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always passing InvokeCompletedEventArgs to
                ' callbacks given to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, whose element 0 is the Boolean, travels inside the event args
                ' alongside Error, Cancelled and UserState.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ServiceTest", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String) As cServiceTestResult
            ' szWebUser and szWebPass are written as ordinary elements of the SOAP body, in this
            ' position, exactly like the other three arguments.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass})
            ' The first array element is converted to cServiceTestResult. A missing return element
            ' yields Nothing.
            Return CType(results(0),cServiceTestResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String)
            ' Supplies Nothing as the user state and otherwise passes all five arguments through
            ' unchanged.
            Me.ServiceTestAsync(szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String, ByVal userState As Object)
            ' The delegate is created lazily, so a proxy that never calls ServiceTestAsync never
            ' creates it.
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            ' The five arguments must stay in the same order as in the synchronous ServiceTest,
            ' whose attributes the base class uses to write the request.
            Me.InvokeAsync("ServiceTest", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished ServiceTest call into the ServiceTestCompleted event.
        ''' </summary>
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            ' With no subscribers, nothing is raised and the result is lost.
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                ' Unwraps the base-class completion record, which carries results, error,
                ' cancellation and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the user state given to the full ServiceTestAsync overload,
                ' which lets it match this completion to its request.
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/EmailFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailFile(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szSubject As String, ByVal szBody As String, ByVal szFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lCompleteDataLen As Long, ByVal lStartBytePos As Long, ByVal bLastBlock As Boolean) As cResult
            ' The XmlElement attribute on arrBuff makes the serializer send the bytes as
            ' base64Binary text. That text is four characters for every three bytes, so a
            ' 3,000-byte buffer becomes 4,000 characters in the request. The length, start
            ' position and last-block flag are forwarded unchanged; this method does no splitting
            ' and no checks on them.
            Dim results() As Object = Me.Invoke("EmailFile", New Object() {szPassword, szCompanyCode, szLocation, szSubject, szBody, szFileName, arrBuff, lCompleteDataLen, lStartBytePos, bLastBlock})
            ' The service's reply is read from element 0 as a cResult. A missing element gives
            ' Nothing.
            Return CType(results(0),cResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailFileAsync(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szSubject As String, ByVal szBody As String, ByVal szFileName As String, ByVal arrBuff() As Byte, ByVal lCompleteDataLen As Long, ByVal lStartBytePos As Long, ByVal bLastBlock As Boolean)
            ' Forwards all ten arguments with a Nothing user state. With several blocks pending at
            ' once, completions cannot then be matched to their blocks.
            Me.EmailFileAsync(szPassword, szCompanyCode, szLocation, szSubject, szBody, szFileName, arrBuff, lCompleteDataLen, lStartBytePos, bLastBlock, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailFileAsync(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szSubject As String, ByVal szBody As String, ByVal szFileName As String, ByVal arrBuff() As Byte, ByVal lCompleteDataLen As Long, ByVal lStartBytePos As Long, ByVal bLastBlock As Boolean, ByVal userState As Object)
            ' The callback field is set once and then reused by every EmailFileAsync call on this
            ' instance.
            If (Me.EmailFileOperationCompleted Is Nothing) Then
                Me.EmailFileOperationCompleted = AddressOf Me.OnEmailFileOperationCompleted
            End If
            ' This overload has no XmlElement attribute on arrBuff, yet the buffer is still sent
            ' as base64Binary. The encoding follows the attributes of the synchronous EmailFile
            ' that the name string selects.
            Me.InvokeAsync("EmailFile", New Object() {szPassword, szCompanyCode, szLocation, szSubject, szBody, szFileName, arrBuff, lCompleteDataLen, lStartBytePos, bLastBlock}, Me.EmailFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EmailFileCompleted when the base class reports that an EmailFile call has
        ''' finished.
        ''' </summary>
        Private Sub OnEmailFileOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler exists, so a failed send goes unnoticed unless someone
            ' subscribes.
            If (Not (Me.EmailFileCompletedEvent) Is Nothing) Then
                ' The cast is to the completion record the base class supplies for InvokeAsync
                ' callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user state handed through here is the caller's own object from the full
                ' overload, or Nothing from the short one.
                RaiseEvent EmailFileCompleted(Me, New EmailFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetCategory", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategory(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lCategory As Long) As CategoryReturnStruct
            ' lCategory is a Long, so it is written as a 64-bit xs:long element. The client
            ' accepts any value, and range rules are left to the service.
            Dim results() As Object = Me.Invoke("GetCategory", New Object() {sCompanyCode, sLocation, lCategory})
            ' Element 0 is converted to CategoryReturnStruct, the declared return type.
            Return CType(results(0),CategoryReturnStruct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoryAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lCategory As Long)
            ' Forwards with Nothing as the user state.
            Me.GetCategoryAsync(sCompanyCode, sLocation, lCategory, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoryAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lCategory As Long, ByVal userState As Object)
            ' The delegate for GetCategory is created only on the first asynchronous call.
            If (Me.GetCategoryOperationCompleted Is Nothing) Then
                Me.GetCategoryOperationCompleted = AddressOf Me.OnGetCategoryOperationCompleted
            End If
            ' The three arguments follow the order of the synchronous GetCategory signature, which
            ' the base class uses to map them into the request.
            Me.InvokeAsync("GetCategory", New Object() {sCompanyCode, sLocation, lCategory}, Me.GetCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers a finished GetCategory call to GetCategoryCompleted subscribers.
        ''' </summary>
        Private Sub OnGetCategoryOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and a silently ignored outcome.
            If (Not (Me.GetCategoryCompletedEvent) Is Nothing) Then
                ' Unpacks results, error, cancellation and user state from the base-class record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed whole. Handlers should check Error and Cancelled
                ' before relying on it.
                RaiseEvent GetCategoryCompleted(Me, New GetCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetStockItems", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStockItems(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lAfterID As Long, ByVal lGetCount As Long, ByVal bInUseOnly As Boolean, ByVal lCategory As Long, ByVal lLevelNum As Long) As ProductReturnStruct
            ' All seven values are forwarded exactly as given. The client sets no cap on lGetCount
            ' and no check on lAfterID, lCategory or lLevelNum, so any limits come from the
            ' service.
            Dim results() As Object = Me.Invoke("GetStockItems", New Object() {sCompanyCode, sLocation, lAfterID, lGetCount, bInUseOnly, lCategory, lLevelNum})
            ' The stock result is taken from element 0 and converted to ProductReturnStruct.
            Return CType(results(0),ProductReturnStruct)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStockItemsAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lAfterID As Long, ByVal lGetCount As Long, ByVal bInUseOnly As Boolean, ByVal lCategory As Long, ByVal lLevelNum As Long)
            ' Forwards with Nothing as the user state.
            Me.GetStockItemsAsync(sCompanyCode, sLocation, lAfterID, lGetCount, bInUseOnly, lCategory, lLevelNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStockItemsAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lAfterID As Long, ByVal lGetCount As Long, ByVal bInUseOnly As Boolean, ByVal lCategory As Long, ByVal lLevelNum As Long, ByVal userState As Object)
            ' The GetStockItems callback is assigned on first use and then shared by later calls.
            If (Me.GetStockItemsOperationCompleted Is Nothing) Then
                Me.GetStockItemsOperationCompleted = AddressOf Me.OnGetStockItemsOperationCompleted
            End If
            ' The seven arguments must match the synchronous signature's order, or the request
            ' elements would receive the wrong values.
            Me.InvokeAsync("GetStockItems", New Object() {sCompanyCode, sLocation, lAfterID, lGetCount, bInUseOnly, lCategory, lLevelNum}, Me.GetStockItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion for GetStockItems into GetStockItemsCompleted.
        ''' </summary>
        Private Sub OnGetStockItemsOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the fetched items, or the error, are discarded.
            If (Not (Me.GetStockItemsCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the completion record the base class provides.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results array and the caller's user state, so a
                ' handler can tell which page of a request this was.
                RaiseEvent GetStockItemsCompleted(Me, New GetStockItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpDateComplete", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpDateComplete(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal bKVMonitor As Boolean) As Boolean
            ' Sends four values, the last being the Boolean bKVMonitor, whereas the V2 operation
            ' sends an eApplicationType in that position.
            Dim results() As Object = Me.Invoke("UpDateComplete", New Object() {szCompanyCode, szLocation, lTerminalNo, bKVMonitor})
            ' A Nothing element converts to False, the same as a False reply from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpDateCompleteAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal bKVMonitor As Boolean)
            ' Forwards with Nothing as the user state.
            Me.UpDateCompleteAsync(szCompanyCode, szLocation, lTerminalNo, bKVMonitor, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpDateCompleteAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal bKVMonitor As Boolean, ByVal userState As Object)
            ' Assigned only once per instance, so later UpDateComplete calls reuse this delegate.
            If (Me.UpDateCompleteOperationCompleted Is Nothing) Then
                Me.UpDateCompleteOperationCompleted = AddressOf Me.OnUpDateCompleteOperationCompleted
            End If
            ' The argument order must match the synchronous UpDateComplete so the base class can
            ' map positions to parameters.
            Me.InvokeAsync("UpDateComplete", New Object() {szCompanyCode, szLocation, lTerminalNo, bKVMonitor}, Me.UpDateCompleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes a finished UpDateComplete call to UpDateCompleteCompleted.
        ''' </summary>
        Private Sub OnUpDateCompleteOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.UpDateCompleteCompletedEvent) Is Nothing) Then
                ' The callback argument is the base class's completion record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation and user state are passed on in one args object.
                RaiseEvent UpDateCompleteCompleted(Me, New UpDateCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpDateCompleteV2", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpDateCompleteV2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType) As Boolean
            ' eAppType is an enum, so the XML serializer writes the name of its member, not its
            ' number. A value that matches no member of eApplicationType makes serialization fail
            ' before anything is sent.
            Dim results() As Object = Me.Invoke("UpDateCompleteV2", New Object() {szCompanyCode, szLocation, lTerminalNo, eAppType})
            ' The Boolean conversion turns a Nothing element into False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpDateCompleteV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType)
            ' Forwards with Nothing as the user state.
            Me.UpDateCompleteV2Async(szCompanyCode, szLocation, lTerminalNo, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpDateCompleteV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The V2 callback is kept apart from the UpDateComplete callback, so each operation
            ' raises only its own event.
            If (Me.UpDateCompleteV2OperationCompleted Is Nothing) Then
                Me.UpDateCompleteV2OperationCompleted = AddressOf Me.OnUpDateCompleteV2OperationCompleted
            End If
            ' Builds the request from the attributes of the synchronous UpDateCompleteV2, selected
            ' by this name string.
            Me.InvokeAsync("UpDateCompleteV2", New Object() {szCompanyCode, szLocation, lTerminalNo, eAppType}, Me.UpDateCompleteV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpDateCompleteV2Completed when the base class finishes the V2 call.
        ''' </summary>
        Private Sub OnUpDateCompleteV2OperationCompleted(ByVal arg As Object)
            ' The outcome is dropped if nothing is subscribed.
            If (Not (Me.UpDateCompleteV2CompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the completion record the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results array and the completion state through unchanged.
                RaiseEvent UpDateCompleteV2Completed(Me, New UpDateCompleteV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/EncryptString", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EncryptString(ByVal szVal As String) As String
            ' szVal is sent as a plain element of the request body, and the string returned by the
            ' service comes back. No transformation happens in this client.
            Dim results() As Object = Me.Invoke("EncryptString", New Object() {szVal})
            ' A missing return element becomes Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EncryptStringAsync(ByVal szVal As String)
            ' Forwards with Nothing as the user state.
            Me.EncryptStringAsync(szVal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EncryptStringAsync(ByVal szVal As String, ByVal userState As Object)
            ' The EncryptString callback is created on first use only.
            If (Me.EncryptStringOperationCompleted Is Nothing) Then
                Me.EncryptStringOperationCompleted = AddressOf Me.OnEncryptStringOperationCompleted
            End If
            ' The single argument is wrapped in a one-element array, as the base class expects for
            ' every operation.
            Me.InvokeAsync("EncryptString", New Object() {szVal}, Me.EncryptStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion of an EncryptString call into EncryptStringCompleted.
        ''' </summary>
        Private Sub OnEncryptStringOperationCompleted(ByVal arg As Object)
            ' No handler means the returned string is never delivered.
            If (Not (Me.EncryptStringCompletedEvent) Is Nothing) Then
                ' The argument comes from the base class as an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string sits at index 0 of the Results array handed to the args.
                RaiseEvent EncryptStringCompleted(Me, New EncryptStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/TestEmail", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestEmail(ByVal szKey As String, ByVal iType As Integer) As cTestEmailResult
            ' Sends szKey and iType in that order. The result is converted from element 0 on the
            ' next line.
            Dim results() As Object = Me.Invoke("TestEmail", New Object() {szKey, iType})
            ' Nothing results if the reply has no return element.
            Return CType(results(0),cTestEmailResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TestEmailAsync(ByVal szKey As String, ByVal iType As Integer)
            ' Forwards with Nothing as the user state.
            Me.TestEmailAsync(szKey, iType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TestEmailAsync(ByVal szKey As String, ByVal iType As Integer, ByVal userState As Object)
            ' Assigned once, then reused by each TestEmailAsync call.
            If (Me.TestEmailOperationCompleted Is Nothing) Then
                Me.TestEmailOperationCompleted = AddressOf Me.OnTestEmailOperationCompleted
            End If
            ' The name string ties this call to the attributes of the synchronous TestEmail.
            Me.InvokeAsync("TestEmail", New Object() {szKey, iType}, Me.TestEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TestEmailCompleted for a finished TestEmail call.
        ''' </summary>
        Private Sub OnTestEmailOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the call's result and any error vanish.
            If (Not (Me.TestEmailCompletedEvent) Is Nothing) Then
                ' Unpacks the base-class completion record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the results array with error, cancellation and user state.
                RaiseEvent TestEmailCompleted(Me, New TestEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/RemoveBeatRequest", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RemoveBeatRequest(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType)
            ' This operation has no return value, so the array Invoke returns is discarded.
            ' Failure can only show as an exception.
            Me.Invoke("RemoveBeatRequest", New Object() {szCompanyCode, szLocation, lTillNo, eAppType})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveBeatRequestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType)
            ' Forwards with Nothing as the user state.
            Me.RemoveBeatRequestAsync(szCompanyCode, szLocation, lTillNo, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveBeatRequestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The RemoveBeatRequest callback is set up lazily and kept for later calls.
            If (Me.RemoveBeatRequestOperationCompleted Is Nothing) Then
                Me.RemoveBeatRequestOperationCompleted = AddressOf Me.OnRemoveBeatRequestOperationCompleted
            End If
            ' Sends the same four arguments, in the same order, as the synchronous
            ' RemoveBeatRequest.
            Me.InvokeAsync("RemoveBeatRequest", New Object() {szCompanyCode, szLocation, lTillNo, eAppType}, Me.RemoveBeatRequestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Signals that a RemoveBeatRequest call has ended.
        ''' </summary>
        Private Sub OnRemoveBeatRequestOperationCompleted(ByVal arg As Object)
            ' The signal is skipped when no handler is attached.
            If (Not (Me.RemoveBeatRequestCompletedEvent) Is Nothing) Then
                ' The record still holds an error or cancellation even though there are no
                ' results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With nothing to return, the plain AsyncCompletedEventArgs carries only the
                ' error, the cancelled flag and the user state.
                RaiseEvent RemoveBeatRequestCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/RemoveBeatRequestV2", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RemoveBeatRequestV2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType)
            ' Same shape as RemoveBeatRequest but targets the V2 operation. The return array is
            ' discarded here too.
            Me.Invoke("RemoveBeatRequestV2", New Object() {szCompanyCode, szLocation, lTillNo, eAppType})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveBeatRequestV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType)
            ' Forwards with Nothing as the user state.
            Me.RemoveBeatRequestV2Async(szCompanyCode, szLocation, lTillNo, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveBeatRequestV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The V2 callback is separate from the version-one callback, so each raises its own
            ' event.
            If (Me.RemoveBeatRequestV2OperationCompleted Is Nothing) Then
                Me.RemoveBeatRequestV2OperationCompleted = AddressOf Me.OnRemoveBeatRequestV2OperationCompleted
            End If
            ' The name string selects the RemoveBeatRequestV2 metadata, not the version-one
            ' operation's.
            Me.InvokeAsync("RemoveBeatRequestV2", New Object() {szCompanyCode, szLocation, lTillNo, eAppType}, Me.RemoveBeatRequestV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports completion of a RemoveBeatRequestV2 call.
        ''' </summary>
        Private Sub OnRemoveBeatRequestV2OperationCompleted(ByVal arg As Object)
            ' No handler means no notification, even on failure.
            If (Not (Me.RemoveBeatRequestV2CompletedEvent) Is Nothing) Then
                ' Casts the argument supplied by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with version one, there is no result, so only error, cancellation and user
                ' state are passed.
                RaiseEvent RemoveBeatRequestV2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ListRequests", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListRequests() As cSentUpdateRequest()
            ' New Object(-1) {} declares an array with upper bound -1, which is an empty array, so
            ' the wrapped request element is sent with no children.
            Dim results() As Object = Me.Invoke("ListRequests", New Object(-1) {})
            ' The cast gives an array of cSentUpdateRequest. It is Nothing when element 0 is
            ' Nothing, so callers should check for that as well as for a zero-length array.
            Return CType(results(0),cSentUpdateRequest())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListRequestsAsync()
            ' Forwards with Nothing as the user state.
            Me.ListRequestsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListRequestsAsync(ByVal userState As Object)
            ' The ListRequests callback is created on first use.
            If (Me.ListRequestsOperationCompleted Is Nothing) Then
                Me.ListRequestsOperationCompleted = AddressOf Me.OnListRequestsOperationCompleted
            End If
            ' Sends the same empty argument array as the synchronous call.
            Me.InvokeAsync("ListRequests", New Object(-1) {}, Me.ListRequestsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListRequestsCompleted once the base class reports the call has finished.
        ''' </summary>
        Private Sub OnListRequestsOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.ListRequestsCompletedEvent) Is Nothing) Then
                ' Unpacks the base-class completion record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array of requests sits at index 0 of the Results passed on.
                RaiseEvent ListRequestsCompleted(Me, New ListRequestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/CurrentRequests", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrentRequests(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationID) As Long
            ' Unlike its neighbours, this operation takes an eApplicationID, not an
            ' eApplicationType. Under Option Strict Off, passing an eApplicationType value still
            ' compiles and is converted by its numeric value.
            Dim results() As Object = Me.Invoke("CurrentRequests", New Object() {szCompanyCode, szLocation, lTillNo, eAppType})
            ' A Nothing element converts to 0, which cannot be told apart from a real count of 0.
            Return CType(results(0),Long)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CurrentRequestsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationID)
            ' Forwards with Nothing as the user state.
            Me.CurrentRequestsAsync(szCompanyCode, szLocation, lTillNo, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CurrentRequestsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal eAppType As eApplicationID, ByVal userState As Object)
            ' The CurrentRequests callback is assigned once and then reused.
            If (Me.CurrentRequestsOperationCompleted Is Nothing) Then
                Me.CurrentRequestsOperationCompleted = AddressOf Me.OnCurrentRequestsOperationCompleted
            End If
            ' The four arguments follow the order of the synchronous CurrentRequests signature.
            Me.InvokeAsync("CurrentRequests", New Object() {szCompanyCode, szLocation, lTillNo, eAppType}, Me.CurrentRequestsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers a finished CurrentRequests call to its event.
        ''' </summary>
        Private Sub OnCurrentRequestsOperationCompleted(ByVal arg As Object)
            ' No handler means the count is discarded.
            If (Not (Me.CurrentRequestsCompletedEvent) Is Nothing) Then
                ' Unpacks the base-class completion record.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long count sits at index 0 of the Results passed on.
                RaiseEvent CurrentRequestsCompleted(Me, New CurrentRequestsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/CheckDefrag", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDefrag(ByVal szCompanyCode As String, ByVal bRebuildIndex As Boolean, ByVal bJournal As Boolean) As cCheckDefragResult()
            ' bRebuildIndex and bJournal are written as two xs:boolean elements after
            ' szCompanyCode. The reply is an array that is Nothing if the element is absent.
            Dim results() As Object = Me.Invoke("CheckDefrag", New Object() {szCompanyCode, bRebuildIndex, bJournal})
            ' Converts element 0 to an array of cCheckDefragResult.
            Return CType(results(0),cCheckDefragResult())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckDefragAsync(ByVal szCompanyCode As String, ByVal bRebuildIndex As Boolean, ByVal bJournal As Boolean)
            ' Forwards with Nothing as the user state.
            Me.CheckDefragAsync(szCompanyCode, bRebuildIndex, bJournal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckDefragAsync(ByVal szCompanyCode As String, ByVal bRebuildIndex As Boolean, ByVal bJournal As Boolean, ByVal userState As Object)
            ' As with every other operation, the callback is created only when this field is still
            ' Nothing.
            If (Me.CheckDefragOperationCompleted Is Nothing) Then
                Me.CheckDefragOperationCompleted = AddressOf Me.OnCheckDefragOperationCompleted
            End If
            ' Builds the CheckDefrag request from the synchronous method's attributes and posts
            ' OnCheckDefragOperationCompleted when the call ends.
            Me.InvokeAsync("CheckDefrag", New Object() {szCompanyCode, bRebuildIndex, bJournal}, Me.CheckDefragOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
