' Client-side SOAP proxy methods for a remote file import service, covering licence checks,
' licence file retrieval, update discovery and removal, file and image uploads, program data
' queries, PLU record exchange and error reporting. Most operations come as a blocking method that
' calls Invoke and casts element 0 of the result array, plus a pair of asynchronous overloads
' where the shorter one passes Nothing as userState to the longer one. The longer overload stores
' a callback delegate in a per-operation field the first time it runs, then starts InvokeAsync
' with it. The callback turns the InvokeCompletedEventArgs into typed completed-event args and
' raises the matching event only when a handler is attached. Arguments travel in document/literal
' wrapped form, packed into an Object array whose order must match the declared parameters of the
' SOAP method with the same name; Option Strict Off permits implicit narrowing, though every
' result here is cast explicitly with CType.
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
        Public Overloads Sub GetCredentialsAsync(ByVal sKey As String, ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long)
            ' Passing Nothing as userState means completions of calls made through this overload
            ' cannot be told apart by their state; use the longer overload when several
            ' GetCredentials calls may be pending at once.
            Me.GetCredentialsAsync(sKey, sCompanyCode, szLocation, lTillNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCredentialsAsync(ByVal sKey As String, ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in this field, so every later
            ' call on the same proxy instance reuses one delegate instead of creating a new one
            ' each time.
            If (Me.GetCredentialsOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the callback raises its event on the same
                ' proxy object that started the call.
                Me.GetCredentialsOperationCompleted = AddressOf Me.OnGetCredentialsOperationCompleted
            End If
            ' InvokeAsync returns at once. The request is built from the operation name and this
            ' array, which must hold key, company code, location and till number in that order.
            ' userState stays local and is never sent; it comes back in the completion args.
            ' lTillNo is a 64-bit Long, so it is written as an xs:long element.
            Me.InvokeAsync("GetCredentials", New Object() {sKey, sCompanyCode, szLocation, lTillNo}, Me.GetCredentialsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, on the synchronization context captured when
        ''' InvokeAsync started it. For example, in a forms application that is the UI thread, so
        ''' handlers may touch controls directly.
        ''' </summary>
        Private Sub OnGetCredentialsOperationCompleted(ByVal arg As Object)
            ' GetCredentialsCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the GetCredentialsCompleted event. It is Nothing while no handler is attached,
            ' and in that case the response is dropped without building any event args.
            If (Not (Me.GetCredentialsCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs to this callback, so the direct
                ' cast holds. The cast gives access to the untyped result array, not to a typed
                ' value.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed over unchanged. A failed call
                ' reports its exception through Error instead of throwing, so handlers should look
                ' at Error and Cancelled before reading any result.
                RaiseEvent GetCredentialsCompleted(Me, New GetCredentialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/CheckPosLinkLicence", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckPosLinkLicence(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal bLicenceFileValid As Boolean, ByVal szPaycodeEntered As String, ByVal szPosLinkVersion As String, ByVal lDaysToExpire As Long, ByVal bExtraCodeEntered As Boolean, ByVal iPCSerialNoGenMethod As Integer, ByVal lRemainingDays As Long, ByVal bDotNet4Compatable As Boolean, ByVal iTLSStatus As Integer) As cCheckLicenceResult
            ' Invoke blocks until the response arrives and throws a SoapException if the server
            ' returns a fault. It finds the SOAP mapping by the method name and writes the sixteen
            ' values into the wrapped request in array order. The array is typed Object, so the
            ' compiler checks nothing here. Swapping two Longs such as lDaysToExpire and
            ' lRemainingDays would send each value under the other's element with no error at all.
            Dim results() As Object = Me.Invoke("CheckPosLinkLicence", New Object() {sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, lLicenceNo, szPCID, bLicenceFileValid, szPaycodeEntered, szPosLinkVersion, lDaysToExpire, bExtraCodeEntered, iPCSerialNoGenMethod, lRemainingDays, bDotNet4Compatable, iTLSStatus})
            ' Element 0 of the result array is the deserialized return value. If the response has
            ' no return element, it is Nothing and the cast yields Nothing or the type's default,
            ' so callers should test the result before use.
            Return CType(results(0),cCheckLicenceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckPosLinkLicenceAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal bLicenceFileValid As Boolean, ByVal szPaycodeEntered As String, ByVal szPosLinkVersion As String, ByVal lDaysToExpire As Long, ByVal bExtraCodeEntered As Boolean, ByVal iPCSerialNoGenMethod As Integer, ByVal lRemainingDays As Long, ByVal bDotNet4Compatable As Boolean, ByVal iTLSStatus As Integer)
            ' Forwards all sixteen arguments unchanged and in the same order, adding Nothing as
            ' userState.
            Me.CheckPosLinkLicenceAsync(sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, lLicenceNo, szPCID, bLicenceFileValid, szPaycodeEntered, szPosLinkVersion, lDaysToExpire, bExtraCodeEntered, iPCSerialNoGenMethod, lRemainingDays, bDotNet4Compatable, iTLSStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckPosLinkLicenceAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal bLicenceFileValid As Boolean, ByVal szPaycodeEntered As String, ByVal szPosLinkVersion As String, ByVal lDaysToExpire As Long, ByVal bExtraCodeEntered As Boolean, ByVal iPCSerialNoGenMethod As Integer, ByVal lRemainingDays As Long, ByVal bDotNet4Compatable As Boolean, ByVal iTLSStatus As Integer, ByVal userState As Object)
            ' Uses the same on-demand delegate caching as the other operations. The field is
            ' separate for each operation, so each completion reaches only its own event.
            If (Me.CheckPosLinkLicenceOperationCompleted Is Nothing) Then
                Me.CheckPosLinkLicenceOperationCompleted = AddressOf Me.OnCheckPosLinkLicenceOperationCompleted
            End If
            ' Arguments are packed in the same order as in the blocking CheckPosLinkLicence call.
            ' The serialization mapping comes from the operation name, not from this overload's
            ' signature.
            Me.InvokeAsync("CheckPosLinkLicence", New Object() {sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, lLicenceNo, szPCID, bLicenceFileValid, szPaycodeEntered, szPosLinkVersion, lDaysToExpire, bExtraCodeEntered, iPCSerialNoGenMethod, lRemainingDays, bDotNet4Compatable, iTLSStatus}, Me.CheckPosLinkLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckPosLinkLicenceOperationCompleted(ByVal arg As Object)
            ' With no subscribers there is nothing to notify, so the licence result returned by
            ' the server is discarded without being wrapped.
            If (Not (Me.CheckPosLinkLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw array whose element 0 is the cCheckLicenceResult
                ' that the blocking method would return.
                RaiseEvent CheckPosLinkLicenceCompleted(Me, New CheckPosLinkLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetLicenceFilev2", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenceFilev2(ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal iTillNo As Integer, ByVal szTillDesc As String, ByVal szIPAddress As String, ByVal szPosLinkVersion As String) As cLicenceFileResult
            ' Six values go out in order: licence number, PC identifier, till number, till
            ' description, IP address and version string. Unlike the licence check, the till
            ' number here is a 32-bit Integer and serializes as xs:int. Under Option Strict Off a
            ' caller may pass a Long into it, and a value above 2,147,483,647 then throws
            ' OverflowException before any request is sent.
            Dim results() As Object = Me.Invoke("GetLicenceFilev2", New Object() {lLicenceNo, szPCID, iTillNo, szTillDesc, szIPAddress, szPosLinkVersion})
            ' Returns the same cLicenceFileResult type as GetLicenceFile, so one code path can
            ' handle the result of either operation.
            Return CType(results(0),cLicenceFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLicenceFilev2Async(ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal iTillNo As Integer, ByVal szTillDesc As String, ByVal szIPAddress As String, ByVal szPosLinkVersion As String)
            ' Forwards the six licence-file arguments with Nothing as userState.
            Me.GetLicenceFilev2Async(lLicenceNo, szPCID, iTillNo, szTillDesc, szIPAddress, szPosLinkVersion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLicenceFilev2Async(ByVal lLicenceNo As Long, ByVal szPCID As String, ByVal iTillNo As Integer, ByVal szTillDesc As String, ByVal szIPAddress As String, ByVal szPosLinkVersion As String, ByVal userState As Object)
            ' This delegate field is distinct from the one used by GetLicenceFile, so the two
            ' licence-file operations never share a completion callback.
            If (Me.GetLicenceFilev2OperationCompleted Is Nothing) Then
                Me.GetLicenceFilev2OperationCompleted = AddressOf Me.OnGetLicenceFilev2OperationCompleted
            End If
            ' The completion goes to OnGetLicenceFilev2OperationCompleted, so a handler on
            ' GetLicenceFilev2Completed never sees results of the older GetLicenceFile operation.
            Me.InvokeAsync("GetLicenceFilev2", New Object() {lLicenceNo, szPCID, iTillNo, szTillDesc, szIPAddress, szPosLinkVersion}, Me.GetLicenceFilev2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLicenceFilev2OperationCompleted(ByVal arg As Object)
            ' The event args are built only when GetLicenceFilev2Completed has at least one
            ' handler.
            If (Not (Me.GetLicenceFilev2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args receive the raw array whose element 0 is the cLicenceFileResult that
                ' the blocking call would cast and return.
                RaiseEvent GetLicenceFilev2Completed(Me, New GetLicenceFilev2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetLicenceFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenceFile(ByVal lLicenceNo As Long) As cLicenceFileResult
            ' Only the licence number is sent, as a single xs:long element inside the wrapped
            ' request element.
            Dim results() As Object = Me.Invoke("GetLicenceFile", New Object() {lLicenceNo})
            ' When the reply carries no return element, the cast gives Nothing, so callers should
            ' check before reading fields.
            Return CType(results(0),cLicenceFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLicenceFileAsync(ByVal lLicenceNo As Long)
            ' Forwards the licence number with Nothing as userState.
            Me.GetLicenceFileAsync(lLicenceNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLicenceFileAsync(ByVal lLicenceNo As Long, ByVal userState As Object)
            If (Me.GetLicenceFileOperationCompleted Is Nothing) Then
                Me.GetLicenceFileOperationCompleted = AddressOf Me.OnGetLicenceFileOperationCompleted
            End If
            ' A one-element argument array; the userState travels only locally with the pending
            ' call and is not part of the request.
            Me.InvokeAsync("GetLicenceFile", New Object() {lLicenceNo}, Me.GetLicenceFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLicenceFileOperationCompleted(ByVal arg As Object)
            ' The check on the hidden event field skips all work when nobody listens for
            ' GetLicenceFileCompleted.
            If (Not (Me.GetLicenceFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other completions, this one is raised on the captured context and
                ' passes the four values of InvokeCompletedEventArgs through unchanged.
                RaiseEvent GetLicenceFileCompleted(Me, New GetLicenceFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/RemoveUpdateFileV2", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveUpdateFileV2(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType) As cRemoveUpdateFileResult
            ' The V2 form adds location, till number and application type to the company, file and
            ' folder sent by RemoveUpdateFile. eAppType is an enumeration, and the XML serializer
            ' writes it as its enumeration name, not as its numeric value.
            Dim results() As Object = Me.Invoke("RemoveUpdateFileV2", New Object() {sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType})
            ' Both removal operations return cRemoveUpdateFileResult, so one result handler fits
            ' either of them.
            Return CType(results(0),cRemoveUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveUpdateFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType)
            ' Forwards the six removal arguments with Nothing as userState.
            Me.RemoveUpdateFileV2Async(sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveUpdateFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' Has its own cached delegate, separate from the older removal operation's, so the two
            ' completions stay apart.
            If (Me.RemoveUpdateFileV2OperationCompleted Is Nothing) Then
                Me.RemoveUpdateFileV2OperationCompleted = AddressOf Me.OnRemoveUpdateFileV2OperationCompleted
            End If
            ' Same six values in the same order as the blocking RemoveUpdateFileV2 call.
            Me.InvokeAsync("RemoveUpdateFileV2", New Object() {sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType}, Me.RemoveUpdateFileV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveUpdateFileV2OperationCompleted(ByVal arg As Object)
            ' Skips the work when RemoveUpdateFileV2Completed has no handler.
            If (Not (Me.RemoveUpdateFileV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args hand the raw result array to handlers, with any error or cancellation
                ' reported through the args rather than thrown.
                RaiseEvent RemoveUpdateFileV2Completed(Me, New RemoveUpdateFileV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/RemoveUpdateFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveUpdateFile(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String) As cRemoveUpdateFileResult
            ' The older removal form sends only company code, update file and folder. It carries
            ' no till, location or application type, so the server gets less context than with
            ' RemoveUpdateFileV2.
            Dim results() As Object = Me.Invoke("RemoveUpdateFile", New Object() {sCompanyCode, szUpdateFile, szFolder})
            ' Same result type as the V2 form, read from element 0 of the response array.
            Return CType(results(0),cRemoveUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveUpdateFileAsync(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String)
            ' Forwards the three removal arguments with Nothing as userState.
            Me.RemoveUpdateFileAsync(sCompanyCode, szUpdateFile, szFolder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveUpdateFileAsync(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for each later
            ' RemoveUpdateFile call.
            If (Me.RemoveUpdateFileOperationCompleted Is Nothing) Then
                Me.RemoveUpdateFileOperationCompleted = AddressOf Me.OnRemoveUpdateFileOperationCompleted
            End If
            ' Three values in the same order as the blocking method; the operation name picks the
            ' mapping used to serialize them.
            Me.InvokeAsync("RemoveUpdateFile", New Object() {sCompanyCode, szUpdateFile, szFolder}, Me.RemoveUpdateFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveUpdateFileOperationCompleted(ByVal arg As Object)
            ' No handler on RemoveUpdateFileCompleted means the response is dropped here.
            If (Not (Me.RemoveUpdateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at the start of the call, carrying results,
                ' error, cancellation flag and userState.
                RaiseEvent RemoveUpdateFileCompleted(Me, New RemoveUpdateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/CheckForUpdates", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckForUpdates(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType) As cCheckForUpdatesResult
            ' User name and password are sent as plain elements of the SOAP body, next to company,
            ' location, terminal number and application type; nothing here transforms them before
            ' sending. lTerminalNo is a 64-bit Long and eAppType goes by its enumeration name.
            Dim results() As Object = Me.Invoke("CheckForUpdates", New Object() {sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType})
            ' Element 0 holds the cCheckForUpdatesResult, or Nothing if the reply has no return
            ' element.
            Return CType(results(0),cCheckForUpdatesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckForUpdatesAsync(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType)
            ' Forwards the six update-check arguments with Nothing as userState.
            Me.CheckForUpdatesAsync(sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckForUpdatesAsync(ByVal sCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' Delegate caching for CheckForUpdates, kept separate from every other operation's
            ' field.
            If (Me.CheckForUpdatesOperationCompleted Is Nothing) Then
                Me.CheckForUpdatesOperationCompleted = AddressOf Me.OnCheckForUpdatesOperationCompleted
            End If
            ' Same six values in the same order as the blocking CheckForUpdates call, including
            ' the credentials.
            Me.InvokeAsync("CheckForUpdates", New Object() {sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType}, Me.CheckForUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckForUpdatesOperationCompleted(ByVal arg As Object)
            ' The check on the hidden event field avoids building args when
            ' CheckForUpdatesCompleted has no subscribers.
            If (Not (Me.CheckForUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the raw result array; a failed check shows up in Error rather than
                ' as a thrown exception.
                RaiseEvent CheckForUpdatesCompleted(Me, New CheckForUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ImportPosLinkImageFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportPosLinkImageFile(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szPathFromCompanyPosLink As String, ByVal szFileName As String, ByVal eAppType As eApplicationType) As Import_Result
            ' The byte array carries an XmlElement attribute with DataType base64Binary, so the
            ' image is sent as base64 text. For example, 3,000 bytes become 4,000 characters in
            ' the body. lDataLength travels as its own value, apart from the array, alongside the
            ' path and file name strings.
            Dim results() As Object = Me.Invoke("ImportPosLinkImageFile", New Object() {sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, szPathFromCompanyPosLink, szFileName, eAppType})
            ' Import_Result is the return type shared by the image upload, the file upload and the
            ' PLU update.
            Return CType(results(0),Import_Result)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportPosLinkImageFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szPathFromCompanyPosLink As String, ByVal szFileName As String, ByVal eAppType As eApplicationType)
            ' Forwards the eight upload arguments, buffer included, with Nothing as userState.
            Me.ImportPosLinkImageFileAsync(sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, szPathFromCompanyPosLink, szFileName, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportPosLinkImageFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal szPathFromCompanyPosLink As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' Delegate caching for the image upload, kept in its own field.
            If (Me.ImportPosLinkImageFileOperationCompleted Is Nothing) Then
                Me.ImportPosLinkImageFileOperationCompleted = AddressOf Me.OnImportPosLinkImageFileOperationCompleted
            End If
            ' This overload has no base64 attribute on the buffer, yet the bytes are still sent as
            ' base64. InvokeAsync serializes with the mapping of the ImportPosLinkImageFile method
            ' it finds by name.
            Me.InvokeAsync("ImportPosLinkImageFile", New Object() {sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, szPathFromCompanyPosLink, szFileName, eAppType}, Me.ImportPosLinkImageFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportPosLinkImageFileOperationCompleted(ByVal arg As Object)
            ' Without a handler on ImportPosLinkImageFileCompleted, the upload result is
            ' discarded.
            If (Not (Me.ImportPosLinkImageFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the raw array whose element 0 is the Import_Result the blocking
                ' upload would return.
                RaiseEvent ImportPosLinkImageFileCompleted(Me, New ImportPosLinkImageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ImportPosLinkFilev2", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportPosLinkFilev2(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bIsContinueFile As Boolean, ByVal lOffset As Long, ByVal szOffsetField As String, ByVal eAppType As eApplicationType, ByVal iLocationsAllowedType As Integer) As Import_Result
            ' Ten values in order. The buffer goes as base64, followed by its length, then
            ' bIsContinueFile, lOffset and szOffsetField. After eAppType, iLocationsAllowedType is
            ' sent as a plain xs:int. Because the array is typed Object, a value placed in the
            ' wrong slot is caught only when the request is serialized or read by the server,
            ' never by the compiler.
            Dim results() As Object = Me.Invoke("ImportPosLinkFilev2", New Object() {sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, bIsContinueFile, lOffset, szOffsetField, eAppType, iLocationsAllowedType})
            ' Shares Import_Result with the image upload, so the same result checks apply to both.
            Return CType(results(0),Import_Result)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportPosLinkFilev2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bIsContinueFile As Boolean, ByVal lOffset As Long, ByVal szOffsetField As String, ByVal eAppType As eApplicationType, ByVal iLocationsAllowedType As Integer)
            ' Forwards the ten file-upload arguments with Nothing as userState.
            Me.ImportPosLinkFilev2Async(sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, bIsContinueFile, lOffset, szOffsetField, eAppType, iLocationsAllowedType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportPosLinkFilev2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bIsContinueFile As Boolean, ByVal lOffset As Long, ByVal szOffsetField As String, ByVal eAppType As eApplicationType, ByVal iLocationsAllowedType As Integer, ByVal userState As Object)
            ' Delegate caching for the file upload, separate from the image upload's field.
            If (Me.ImportPosLinkFilev2OperationCompleted Is Nothing) Then
                Me.ImportPosLinkFilev2OperationCompleted = AddressOf Me.OnImportPosLinkFilev2OperationCompleted
            End If
            ' As with the image upload, the base64 encoding of the buffer comes from the mapping
            ' of the blocking ImportPosLinkFilev2 method, found by name.
            Me.InvokeAsync("ImportPosLinkFilev2", New Object() {sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, bIsContinueFile, lOffset, szOffsetField, eAppType, iLocationsAllowedType}, Me.ImportPosLinkFilev2OperationCompleted, userState)
        End Sub
        
        Private Sub OnImportPosLinkFilev2OperationCompleted(ByVal arg As Object)
            ' Skips building args when ImportPosLinkFilev2Completed has no handler.
            If (Not (Me.ImportPosLinkFilev2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each completed upload raises its own event, and the userState passed in tells
                ' handlers which call it was.
                RaiseEvent ImportPosLinkFilev2Completed(Me, New ImportPosLinkFilev2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetProgram", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProgram(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szTable As String, ByVal szWhere As String, ByVal iRecordLimit As Integer, ByVal iLastID As Long, ByVal eAppType As eApplicationType, ByVal szEncoding As String) As cGetProgramResult
            ' Eleven values in order. iTerminalNo is a 32-bit Integer and serializes as xs:int,
            ' while iLastID is a 64-bit Long despite its prefix and serializes as xs:long.
            ' szTable, szWhere, iRecordLimit, iLastID and szEncoding are passed through as given,
            ' with no checking in this method, and the credentials go as plain body elements.
            Dim results() As Object = Me.Invoke("GetProgram", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szTable, szWhere, iRecordLimit, iLastID, eAppType, szEncoding})
            ' Element 0 holds the cGetProgramResult, or Nothing when the reply has no return
            ' element.
            Return CType(results(0),cGetProgramResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProgramAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szTable As String, ByVal szWhere As String, ByVal iRecordLimit As Integer, ByVal iLastID As Long, ByVal eAppType As eApplicationType, ByVal szEncoding As String)
            ' Forwards the eleven query arguments with Nothing as userState.
            Me.GetProgramAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szTable, szWhere, iRecordLimit, iLastID, eAppType, szEncoding, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProgramAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal szTable As String, ByVal szWhere As String, ByVal iRecordLimit As Integer, ByVal iLastID As Long, ByVal eAppType As eApplicationType, ByVal szEncoding As String, ByVal userState As Object)
            ' Delegate caching for GetProgram, reused by every later call on the same proxy.
            If (Me.GetProgramOperationCompleted Is Nothing) Then
                Me.GetProgramOperationCompleted = AddressOf Me.OnGetProgramOperationCompleted
            End If
            ' Same eleven values in the same order as the blocking GetProgram call.
            Me.InvokeAsync("GetProgram", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szTable, szWhere, iRecordLimit, iLastID, eAppType, szEncoding}, Me.GetProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProgramOperationCompleted(ByVal arg As Object)
            ' The args are built only when GetProgramCompleted has a subscriber.
            If (Not (Me.GetProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context; a failed query reports through Error.
                RaiseEvent GetProgramCompleted(Me, New GetProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetPluInfo", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPluInfo(ByVal sCompanyCode As String, ByVal szLocation As String) As cPluFile()
            ' Only company code and location are sent, and the reply is a list of cPluFile
            ' records.
            Dim results() As Object = Me.Invoke("GetPluInfo", New Object() {sCompanyCode, szLocation})
            ' The cast is to an array type. A missing list element gives Nothing and an empty one
            ' gives a zero-length array, so callers should test for both before looping.
            Return CType(results(0),cPluFile())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPluInfoAsync(ByVal sCompanyCode As String, ByVal szLocation As String)
            ' Forwards company code and location with Nothing as userState.
            Me.GetPluInfoAsync(sCompanyCode, szLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPluInfoAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            ' Delegate caching for GetPluInfo, kept in its own field.
            If (Me.GetPluInfoOperationCompleted Is Nothing) Then
                Me.GetPluInfoOperationCompleted = AddressOf Me.OnGetPluInfoOperationCompleted
            End If
            ' The two values go in the same order as in the blocking call; userState is kept
            ' locally.
            Me.InvokeAsync("GetPluInfo", New Object() {sCompanyCode, szLocation}, Me.GetPluInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPluInfoOperationCompleted(ByVal arg As Object)
            ' Drops the returned records when GetPluInfoCompleted has no handler.
            If (Not (Me.GetPluInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the raw array whose element 0 is the cPluFile array the blocking
                ' call would return.
                RaiseEvent GetPluInfoCompleted(Me, New GetPluInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpdatePlus", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePlus(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal arrRecords() As cPluFile) As Import_Result
            ' The whole cPluFile array is sent in one request, with each record serialized as its
            ' own element. A large array therefore makes one large message, not several calls.
            Dim results() As Object = Me.Invoke("UpdatePlus", New Object() {sCompanyCode, szLocation, arrRecords})
            ' Returns Import_Result, the same type as the two upload operations.
            Return CType(results(0),Import_Result)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePlusAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal arrRecords() As cPluFile)
            ' Forwards company code, location and the record array with Nothing as userState.
            Me.UpdatePlusAsync(sCompanyCode, szLocation, arrRecords, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePlusAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal arrRecords() As cPluFile, ByVal userState As Object)
            ' Delegate caching for UpdatePlus, kept in its own field.
            If (Me.UpdatePlusOperationCompleted Is Nothing) Then
                Me.UpdatePlusOperationCompleted = AddressOf Me.OnUpdatePlusOperationCompleted
            End If
            ' The record array is placed third, matching the parameter order of the blocking
            ' UpdatePlus method.
            Me.InvokeAsync("UpdatePlus", New Object() {sCompanyCode, szLocation, arrRecords}, Me.UpdatePlusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePlusOperationCompleted(ByVal arg As Object)
            ' No handler on UpdatePlusCompleted means the import result is discarded.
            If (Not (Me.UpdatePlusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should read Error before the result, since a failed update reports
                ' there instead of throwing.
                RaiseEvent UpdatePlusCompleted(Me, New UpdatePlusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/HandleError", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub HandleError(ByVal eAppID As eApplicationID, ByVal szCompany As String, ByVal szLocation As String, ByVal szUserID As String, ByVal szASPUser As String, ByVal szVersion As String, ByVal szServer As String, ByVal szException As String, ByVal szClientIP As String, ByVal szRawURL As String, ByVal szPathInfo As String, ByVal szStackTrace As String, ByVal szSubject As String, ByVal szMsg As String)
            ' HandleError returns nothing, so the result array is ignored. The call still blocks
            ' until the server replies and still throws on a SOAP fault, so code that calls it
            ' from a catch block must be ready for a second exception.
            Me.Invoke("HandleError", New Object() {eAppID, szCompany, szLocation, szUserID, szASPUser, szVersion, szServer, szException, szClientIP, szRawURL, szPathInfo, szStackTrace, szSubject, szMsg})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandleErrorAsync(ByVal eAppID As eApplicationID, ByVal szCompany As String, ByVal szLocation As String, ByVal szUserID As String, ByVal szASPUser As String, ByVal szVersion As String, ByVal szServer As String, ByVal szException As String, ByVal szClientIP As String, ByVal szRawURL As String, ByVal szPathInfo As String, ByVal szStackTrace As String, ByVal szSubject As String, ByVal szMsg As String)
            ' Forwards all fourteen error details with Nothing as userState.
            Me.HandleErrorAsync(eAppID, szCompany, szLocation, szUserID, szASPUser, szVersion, szServer, szException, szClientIP, szRawURL, szPathInfo, szStackTrace, szSubject, szMsg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandleErrorAsync(ByVal eAppID As eApplicationID, ByVal szCompany As String, ByVal szLocation As String, ByVal szUserID As String, ByVal szASPUser As String, ByVal szVersion As String, ByVal szServer As String, ByVal szException As String, ByVal szClientIP As String, ByVal szRawURL As String, ByVal szPathInfo As String, ByVal szStackTrace As String, ByVal szSubject As String, ByVal szMsg As String, ByVal userState As Object)
            ' Delegate caching for HandleError, following the same pattern as the other
            ' operations.
            If (Me.HandleErrorOperationCompleted Is Nothing) Then
                Me.HandleErrorOperationCompleted = AddressOf Me.OnHandleErrorOperationCompleted
            End If
            ' Fourteen error details are sent in the same order as the blocking HandleError call.
            ' Because the operation has no return value, its completion carries no result to read.
            Me.InvokeAsync("HandleError", New Object() {eAppID, szCompany, szLocation, szUserID, szASPUser, szVersion, szServer, szException, szClientIP, szRawURL, szPathInfo, szStackTrace, szSubject, szMsg}, Me.HandleErrorOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
