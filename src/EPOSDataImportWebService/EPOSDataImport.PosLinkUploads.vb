' Acts as a SOAP client that sends byte buffers tagged with company, location, terminal and date
' fields, and a few credential-bearing administrative requests, to one web service. Each operation
' comes as a blocking method and two event-based asynchronous overloads. The blocking method packs
' its arguments into an object array, hands it to the inherited Invoke and unboxes element zero of
' the reply. The short Async overload forwards Nothing as userState. The full Async overload
' creates the completion callback on first use and queues the call. The private On...Completed
' handler then wraps the framework's InvokeCompletedEventArgs in an operation-specific args type
' and raises the matching ...Completed event, so a caller must attach that handler before starting
' an asynchronous call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header, the request and response namespaces, literal
        ''' encoding and the wrapped style. The parameter names become element names inside a
        ''' ReceivePosLinkReport wrapper element, so renaming a parameter changes the XML the server
        ''' receives. Because of the base64Binary mapping, arrBuff travels as base64 text that grows
        ''' by four characters for every three bytes; a 3,000-byte buffer becomes 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ReceivePosLinkReport", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkReport(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer) As eNumReturnStatus
            ' Invoke finds this method's serialization metadata by the name string and maps the
            ' array to the parameters by position, so the array must list them in declaration
            ' order. The call blocks until the reply arrives. A SOAP fault surfaces as
            ' SoapException and a transport failure as WebException. lDataLength is sent exactly
            ' as given and is never compared with arrBuff.Length.
            Dim results() As Object = Me.Invoke("ReceivePosLinkReport", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType})
            ' Element zero holds the deserialized return value boxed as the enum. A reply carrying
            ' an enum name the client type lacks makes the XmlSerializer throw inside Invoke,
            ' before this line runs.
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the completion event's UserState is Nothing, so
        ''' concurrent calls started through this overload cannot be told apart by the caller.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkReportAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer)
            ' Arguments are forwarded unchanged, so the full overload below owns all queuing
            ' behaviour.
            Me.ReceivePosLinkReportAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType, Nothing)
        End Sub
        
        ''' <summary>
        ''' This signature's arrBuff has no base64Binary attribute, yet the wire format still
        ''' matches the blocking call. InvokeAsync looks up the serialization metadata by the
        ''' operation name, which resolves to the attributed ReceivePosLinkReport method.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkReportAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and the same
            ' instance is reused afterwards, so repeated calls allocate no new delegate.
            If (Me.ReceivePosLinkReportOperationCompleted Is Nothing) Then
                ' The field holds a callback pointing at the private handler below; every
                ' ReceivePosLinkReport completion is routed through it.
                Me.ReceivePosLinkReportOperationCompleted = AddressOf Me.OnReceivePosLinkReportOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is later posted through the
            ' synchronization context that was current when the call started, for example the UI
            ' thread of a forms application. A non-null userState identifies the call for
            ' CancelAsync, so it must not equal the state of a call still pending.
            Me.InvokeAsync("ReceivePosLinkReport", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType}, Me.ReceivePosLinkReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler runs once per queued call, whether the call succeeded, faulted or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnReceivePosLinkReportOperationCompleted(ByVal arg As Object)
            ' ReceivePosLinkReportCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the event, and it is Nothing when no handler is attached. In that case no args
            ' object is built and the completion, including any error, is silently dropped.
            If (Not (Me.ReceivePosLinkReportCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged without
                ' inspecting Error. A failed call therefore reaches handlers as event data instead
                ' of being thrown on the calling thread.
                RaiseEvent ReceivePosLinkReportCompleted(Me, New ReceivePosLinkReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal wrapped binding as the other operations. Instead of company,
        ''' location and terminal, this call identifies the data with szKey. It also adds szFileExt
        ''' and the bFinal flag, and it returns a structured cReceiveKVDataResult rather than a
        ''' status enum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ReceiveKVData", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveKVData(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szFileExt As String, ByVal iCompresseType As Integer, ByVal bFinal As Boolean) As cReceiveKVDataResult
            ' The array order must mirror the declaration: szKey first, then the three date parts,
            ' file name, buffer, length, extension, compression type and bFinal last.
            Dim results() As Object = Me.Invoke("ReceiveKVData", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szFileExt, iCompresseType, bFinal})
            ' CType on a reference type is a plain cast here, so a Nothing element yields Nothing
            ' instead of throwing.
            Return CType(results(0), cReceiveKVDataResult)
        End Function
        
        ''' <summary>
        ''' Convenience form that starts ReceiveKVData with no user state.
        ''' </summary>
        Public Overloads Sub ReceiveKVDataAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szFileExt As String, ByVal iCompresseType As Integer, ByVal bFinal As Boolean)
            ' Delegates to the userState overload with Nothing.
            Me.ReceiveKVDataAsync(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szFileExt, iCompresseType, bFinal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Serialization of arrBuff follows the attributed ReceiveKVData method, found by name, not
        ''' this signature.
        ''' </summary>
        Public Overloads Sub ReceiveKVDataAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szFileExt As String, ByVal iCompresseType As Integer, ByVal bFinal As Boolean, ByVal userState As Object)
            ' The ReceiveKVData callback is created once and then reused for every later
            ' asynchronous call.
            If (Me.ReceiveKVDataOperationCompleted Is Nothing) Then
                Me.ReceiveKVDataOperationCompleted = AddressOf Me.OnReceiveKVDataOperationCompleted
            End If
            ' Queues the request and returns immediately; the result arrives only through
            ' ReceiveKVDataCompleted.
            Me.InvokeAsync("ReceiveKVData", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szFileExt, iCompresseType, bFinal}, Me.ReceiveKVDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked on the captured synchronization context once the ReceiveKVData reply, fault or
        ''' cancellation is known.
        ''' </summary>
        Private Sub OnReceiveKVDataOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is discarded and nothing is raised.
            If (Not (Me.ReceiveKVDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply array is wrapped in ReceiveKVDataCompletedEventArgs together with the
                ' error, cancel flag and user state.
                RaiseEvent ReceiveKVDataCompleted(Me, New ReceiveKVDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the file uploads, this operation carries no date fields and no file name, only
        ''' the identifying fields, the buffer, its stated length and the compression type. It
        ''' returns a cSendBillTransactionResult object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/SendBillTransaction", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendBillTransaction(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal iCompresseType As Integer) As cSendBillTransactionResult
            ' Six values in declaration order; inserting a parameter in the middle of the
            ' signature without updating this array would shift every later element.
            Dim results() As Object = Me.Invoke("SendBillTransaction", New Object() {sCompanyCode, sLocation, iTerminalNo, arrBuff, lDataLength, iCompresseType})
            ' Unboxes the deserialized result object; Nothing passes through unchanged.
            Return CType(results(0), cSendBillTransactionResult)
        End Function
        
        ''' <summary>
        ''' Starts SendBillTransaction asynchronously with no user state.
        ''' </summary>
        Public Overloads Sub SendBillTransactionAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal iCompresseType As Integer)
            Me.SendBillTransactionAsync(sCompanyCode, sLocation, iTerminalNo, arrBuff, lDataLength, iCompresseType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form; its userState comes back in SendBillTransactionCompleted so the
        ''' caller can match replies to requests.
        ''' </summary>
        Public Overloads Sub SendBillTransactionAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal iCompresseType As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and then shared by all later
            ' SendBillTransaction calls.
            If (Me.SendBillTransactionOperationCompleted Is Nothing) Then
                Me.SendBillTransactionOperationCompleted = AddressOf Me.OnSendBillTransactionOperationCompleted
            End If
            ' Returns as soon as the call is queued; exceptions from the server show up later in
            ' the event's Error value, not here.
            Me.InvokeAsync("SendBillTransaction", New Object() {sCompanyCode, sLocation, iTerminalNo, arrBuff, lDataLength, iCompresseType}, Me.SendBillTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SendBillTransaction, reached through the callback field set
        ''' above.
        ''' </summary>
        Private Sub OnSendBillTransactionOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached, so nothing is built or
            ' delivered.
            If (Not (Me.SendBillTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the framework arguments into the operation-specific args type.
                RaiseEvent SendBillTransactionCompleted(Me, New SendBillTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A query with no buffer. Day, month and year go as three separate integers and are not
        ''' validated by the proxy, so day 31 with month 2 is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/GetCustomerFeedBackID", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerFeedBackID(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As cGetCustomerFeedBackIDResult
            ' Identifying fields first, then day, month and year in that order, matching the
            ' signature.
            Dim results() As Object = Me.Invoke("GetCustomerFeedBackID", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear})
            ' Returns the deserialized cGetCustomerFeedBackIDResult object, or Nothing if element
            ' zero is Nothing.
            Return CType(results(0), cGetCustomerFeedBackIDResult)
        End Function
        
        ''' <summary>
        ''' No-state overload for the GetCustomerFeedBackID operation.
        ''' </summary>
        Public Overloads Sub GetCustomerFeedBackIDAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            Me.GetCustomerFeedBackIDAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload queues the query and returns immediately.
        ''' </summary>
        Public Overloads Sub GetCustomerFeedBackIDAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            ' Lazy creation keeps one delegate per operation for the lifetime of this client
            ' instance.
            If (Me.GetCustomerFeedBackIDOperationCompleted Is Nothing) Then
                Me.GetCustomerFeedBackIDOperationCompleted = AddressOf Me.OnGetCustomerFeedBackIDOperationCompleted
            End If
            ' The reply is delivered later through GetCustomerFeedBackIDCompleted.
            Me.InvokeAsync("GetCustomerFeedBackID", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear}, Me.GetCustomerFeedBackIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerFeedBackIDOperationCompleted(ByVal arg As Object)
            ' A GetCustomerFeedBackID completion with no subscriber is dropped.
            If (Not (Me.GetCustomerFeedBackIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded for the handler to inspect.
                RaiseEvent GetCustomerFeedBackIDCompleted(Me, New GetCustomerFeedBackIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the report upload with bDeleteFirst and a 64-bit lSessionNo, which is sent as an
        ''' xs:long element. It returns the same status enum as ReceivePosLinkReport.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ReceivePosLinkFilev2", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkFilev2(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer) As eNumReturnStatus
            ' bDeleteFirst and lSessionNo sit between lDataLength and szComputerID here. Copying
            ' the ReceivePosLinkReport array without inserting them would pair every later value
            ' with the wrong element.
            Dim results() As Object = Me.Invoke("ReceivePosLinkFilev2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, szComputerID, iRealTerminalNo, iCompresseType})
            ' Unboxes the status; any server fault has already been thrown by Invoke.
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceivePosLinkFilev2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer)
            ' Forwards to the full overload with Nothing as userState.
            Me.ReceivePosLinkFilev2Async(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, szComputerID, iRealTerminalNo, iCompresseType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Its parameter list matches the blocking method; only the base64 attribute is absent,
        ''' which does not affect the XML because metadata comes from ReceivePosLinkFilev2.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkFilev2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer, ByVal userState As Object)
            If (Me.ReceivePosLinkFilev2OperationCompleted Is Nothing) Then
                Me.ReceivePosLinkFilev2OperationCompleted = AddressOf Me.OnReceivePosLinkFilev2OperationCompleted
            End If
            ' Same fourteen values in the same order as the blocking call.
            Me.InvokeAsync("ReceivePosLinkFilev2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, szComputerID, iRealTerminalNo, iCompresseType}, Me.ReceivePosLinkFilev2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkFilev2OperationCompleted(ByVal arg As Object)
            ' ReceivePosLinkFilev2CompletedEvent is Nothing when no handler is attached, and the
            ' result is then lost.
            If (Not (Me.ReceivePosLinkFilev2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceivePosLinkFilev2Completed(Me, New ReceivePosLinkFilev2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No buffer is sent. The company, location, user name and password go as ordinary string
        ''' elements of the request body, and a cExportMenuResult comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ExportFishBowlMenu", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportFishBowlMenu(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String) As cExportMenuResult
            ' Four values in signature order; user name and password must stay third and fourth to
            ' match their element names.
            Dim results() As Object = Me.Invoke("ExportFishBowlMenu", New Object() {szCompanyCode, szLocation, szUserName, szPassword})
            Return CType(results(0), cExportMenuResult)
        End Function
        
        ''' <summary>
        ''' Starts ExportFishBowlMenu asynchronously without a user state.
        ''' </summary>
        Public Overloads Sub ExportFishBowlMenuAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.ExportFishBowlMenuAsync(szCompanyCode, szLocation, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result arrives only through ExportFishBowlMenuCompleted, so a handler should be
        ''' attached before calling.
        ''' </summary>
        Public Overloads Sub ExportFishBowlMenuAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ExportFishBowlMenuOperationCompleted Is Nothing) Then
                Me.ExportFishBowlMenuOperationCompleted = AddressOf Me.OnExportFishBowlMenuOperationCompleted
            End If
            ' Queues the request; a non-null userState must differ from the state of any
            ' ExportFishBowlMenu call still pending.
            Me.InvokeAsync("ExportFishBowlMenu", New Object() {szCompanyCode, szLocation, szUserName, szPassword}, Me.ExportFishBowlMenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportFishBowlMenuOperationCompleted(ByVal arg As Object)
            ' Completion is discarded when the event has no subscribers.
            If (Not (Me.ExportFishBowlMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportFishBowlMenuCompleted(Me, New ExportFishBowlMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the report upload but without iRealTerminalNo, and with an eResendDataType value.
        ''' That value is written by its enum member name, so renaming a member changes what is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ResendSales", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResendSales(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType) As eNumReturnStatus
            ' eType is the last element, after iCompresseType, matching the declaration.
            Dim results() As Object = Me.Invoke("ResendSales", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iCompresseType, eType})
            ' Returns the status enum decoded from the reply.
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        Public Overloads Sub ResendSalesAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType)
            ' Forwards with Nothing as the user state.
            Me.ResendSalesAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iCompresseType, eType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Serialization, including eType and arrBuff, follows the ResendSales method's metadata,
        ''' looked up by name.
        ''' </summary>
        Public Overloads Sub ResendSalesAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType, ByVal userState As Object)
            If (Me.ResendSalesOperationCompleted Is Nothing) Then
                Me.ResendSalesOperationCompleted = AddressOf Me.OnResendSalesOperationCompleted
            End If
            ' Twelve values in declaration order; the call returns immediately.
            Me.InvokeAsync("ResendSales", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iCompresseType, eType}, Me.ResendSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnResendSalesOperationCompleted(ByVal arg As Object)
            ' No ResendSalesCompleted subscriber means no args are built and the outcome is not
            ' reported.
            If (Not (Me.ResendSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResendSalesCompleted(Me, New ResendSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one block of data with iBlockNo, lBytesSent and lTotalFileSize, and takes no file
        ''' name. The proxy does no arithmetic on these three values and forwards them as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ResendSalesV2", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResendSalesV2(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType, ByVal iBlockNo As Integer, ByVal lBytesSent As Long, ByVal lTotalFileSize As Long) As eNumReturnStatus
            ' arrBuff is the seventh element here, not the eighth as in ResendSales, because
            ' sFileName is absent. Reusing the ResendSales array would misalign every value after
            ' the date.
            Dim results() As Object = Me.Invoke("ResendSalesV2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, arrBuff, lDataLength, szComputerID, iCompresseType, eType, iBlockNo, lBytesSent, lTotalFileSize})
            ' Unboxes the returned status for this block.
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        Public Overloads Sub ResendSalesV2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType, ByVal iBlockNo As Integer, ByVal lBytesSent As Long, ByVal lTotalFileSize As Long)
            ' No-state form; for several blocks in flight at once, use the overload with userState
            ' to tell their completions apart.
            Me.ResendSalesV2Async(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, arrBuff, lDataLength, szComputerID, iCompresseType, eType, iBlockNo, lBytesSent, lTotalFileSize, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct non-null userState per block lets the handler identify which block each reply
        ''' belongs to.
        ''' </summary>
        Public Overloads Sub ResendSalesV2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iCompresseType As Integer, ByVal eType As eResendDataType, ByVal iBlockNo As Integer, ByVal lBytesSent As Long, ByVal lTotalFileSize As Long, ByVal userState As Object)
            If (Me.ResendSalesV2OperationCompleted Is Nothing) Then
                Me.ResendSalesV2OperationCompleted = AddressOf Me.OnResendSalesV2OperationCompleted
            End If
            ' Fourteen values in declaration order, ending with the three block counters.
            Me.InvokeAsync("ResendSalesV2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, arrBuff, lDataLength, szComputerID, iCompresseType, eType, iBlockNo, lBytesSent, lTotalFileSize}, Me.ResendSalesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnResendSalesV2OperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.ResendSalesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each block's completion is reported separately with its own user state.
                RaiseEvent ResendSalesV2Completed(Me, New ResendSalesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes identifying fields plus credentials and no buffer or date, and returns only the
        ''' status enum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ProcessBadTrans", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessBadTrans(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String) As eNumReturnStatus
            ' Credentials follow the terminal number, mirroring the declaration.
            Dim results() As Object = Me.Invoke("ProcessBadTrans", New Object() {sCompanyCode, sLocation, iTerminalNo, szUserName, szPassword})
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        Public Overloads Sub ProcessBadTransAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Starts ProcessBadTrans with no user state.
            Me.ProcessBadTransAsync(sCompanyCode, sLocation, iTerminalNo, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ProcessBadTransAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous ProcessBadTrans call only.
            If (Me.ProcessBadTransOperationCompleted Is Nothing) Then
                Me.ProcessBadTransOperationCompleted = AddressOf Me.OnProcessBadTransOperationCompleted
            End If
            ' Queues the request; the status arrives later in ProcessBadTransCompleted.
            Me.InvokeAsync("ProcessBadTrans", New Object() {sCompanyCode, sLocation, iTerminalNo, szUserName, szPassword}, Me.ProcessBadTransOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessBadTransOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when ProcessBadTransCompleted has no subscriber.
            If (Not (Me.ProcessBadTransCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProcessBadTransCompleted(Me, New ProcessBadTransCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Report-style upload with an extra szInstanceID placed fourth, before the date parts,
        ''' unlike AddPosLinkJournalToDatabase where it comes last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/ReceivePosLinkTransaction", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkTransaction(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szInstanceID As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer) As eNumReturnStatus
            ' Thirteen values; szInstanceID directly after iTerminalNo keeps the positional
            ' mapping correct.
            Dim results() As Object = Me.Invoke("ReceivePosLinkTransaction", New Object() {sCompanyCode, sLocation, iTerminalNo, szInstanceID, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType})
            ' Returns the status enum decoded from element zero.
            Return CType(results(0), eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceivePosLinkTransactionAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szInstanceID As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer)
            ' Forwards with Nothing, so UserState in the completion is Nothing.
            Me.ReceivePosLinkTransactionAsync(sCompanyCode, sLocation, iTerminalNo, szInstanceID, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same order as the blocking call, including szInstanceID in fourth position.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkTransactionAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szInstanceID As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer, ByVal userState As Object)
            If (Me.ReceivePosLinkTransactionOperationCompleted Is Nothing) Then
                Me.ReceivePosLinkTransactionOperationCompleted = AddressOf Me.OnReceivePosLinkTransactionOperationCompleted
            End If
            ' Returns immediately; the outcome comes through ReceivePosLinkTransactionCompleted.
            Me.InvokeAsync("ReceivePosLinkTransaction", New Object() {sCompanyCode, sLocation, iTerminalNo, szInstanceID, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, szComputerID, iRealTerminalNo, iCompresseType}, Me.ReceivePosLinkTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkTransactionOperationCompleted(ByVal arg As Object)
            ' No handler, no event: the completion is not reported anywhere.
            If (Not (Me.ReceivePosLinkTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceivePosLinkTransactionCompleted(Me, New ReceivePosLinkTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a date, location and credentials, and the result comes back as a plain string
        ''' instead of a status enum or result object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/FixClerkVat", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixClerkVat(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As String
            ' Seven values; there is no terminal number between location and the date parts here.
            Dim results() As Object = Me.Invoke("FixClerkVat", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword})
            ' CType to String casts the returned value; a Nothing reply stays Nothing.
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub FixClerkVatAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' No-state form of the FixClerkVat call.
            Me.FixClerkVatAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub FixClerkVatAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' One delegate per operation, built lazily and reused.
            If (Me.FixClerkVatOperationCompleted Is Nothing) Then
                Me.FixClerkVatOperationCompleted = AddressOf Me.OnFixClerkVatOperationCompleted
            End If
            ' Queues FixClerkVat; the string result is carried by FixClerkVatCompleted.
            Me.InvokeAsync("FixClerkVat", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, szUserName, szPassword}, Me.FixClerkVatOperationCompleted, userState)
        End Sub
        
        Private Sub OnFixClerkVatOperationCompleted(ByVal arg As Object)
            ' The string result is lost when no handler is attached.
            If (Not (Me.FixClerkVatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FixClerkVatCompleted(Me, New FixClerkVatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Journal upload combining bDeleteFirst with two trailing strings, szPosLinkVer and
        ''' szInstanceID. It returns a cPosLinkJournalResult object rather than a status enum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.posdata.example/AddPosLinkJournalToDatabase", RequestNamespace:="http://server1.posdata.example/", ResponseNamespace:="http://server1.posdata.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPosLinkJournalToDatabase(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szPosLinkVer As String, ByVal szInstanceID As String) As cPosLinkJournalResult
            ' Twelve values ending with szPosLinkVer then szInstanceID; swapping them would put
            ' each string in the other's element.
            Dim results() As Object = Me.Invoke("AddPosLinkJournalToDatabase", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szPosLinkVer, szInstanceID})
            ' Casts element zero to the journal result type; Nothing passes through.
            Return CType(results(0), cPosLinkJournalResult)
        End Function
        
        ''' <summary>
        ''' Convenience form that starts the journal upload with no user state.
        ''' </summary>
        Public Overloads Sub AddPosLinkJournalToDatabaseAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szPosLinkVer As String, ByVal szInstanceID As String)
            ' Forwards every argument plus Nothing to the overload that takes userState.
            Me.AddPosLinkJournalToDatabaseAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szPosLinkVer, szInstanceID, Nothing)
        End Sub
        
    End Class
    
End Namespace
