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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpdatePosCmdStatus", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePosCmdStatus(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal szFileName As String, ByVal szPosResponse As String, ByVal eAppType As eApplicationType) As cRemoveUpdateFileResult
            ' Invoke blocks the calling thread until the reply arrives or the proxy's Timeout
            ' passes. It uses the "UpdatePosCmdStatus" name to find this method's SOAP attribute
            ' and serialise the request. The object array must list the arguments in the same
            ' order as the method's parameters, so adding or reordering a parameter means changing
            ' this array as well. A SOAP fault surfaces as a SoapException and a transport failure
            ' as a WebException, so the caller gets an exception rather than a result.
            Dim results() As Object = Me.Invoke("UpdatePosCmdStatus", New Object() {szCompanyCode, szLocation, iTillNo, szFileName, szPosResponse, eAppType})
            ' Invoke puts the response's return value in slot 0, and any out parameters would
            ' follow it. CType throws InvalidCastException if the returned element deserialises to
            ' another type, and yields Nothing if the response carried no value.
            Return CType(results(0),cRemoveUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePosCmdStatusAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal szFileName As String, ByVal szPosResponse As String, ByVal eAppType As eApplicationType)
            ' This overload passes Nothing as userState, so the completed event reports UserState
            ' as Nothing. A caller running several of these calls at once cannot tell their
            ' results apart or cancel one alone, and should use the overload that takes userState
            ' instead.
            Me.UpdatePosCmdStatusAsync(szCompanyCode, szLocation, iTillNo, szFileName, szPosResponse, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePosCmdStatusAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal szFileName As String, ByVal szPosResponse As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in this
            ' field. Later calls reuse it instead of allocating a new delegate each time.
            If (Me.UpdatePosCmdStatusOperationCompleted Is Nothing) Then
                Me.UpdatePosCmdStatusOperationCompleted = AddressOf Me.OnUpdatePosCmdStatusOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the callback is
            ' posted through the synchronisation context captured at this call, so a caller on a
            ' UI thread gets the completed event on that same thread. userState is handed back
            ' untouched and is also the key that CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("UpdatePosCmdStatus", New Object() {szCompanyCode, szLocation, iTillNo, szFileName, szPosResponse, eAppType}, Me.UpdatePosCmdStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per asynchronous call, and arg is the InvokeCompletedEventArgs that
        ''' InvokeAsync built for it.
        ''' </summary>
        Private Sub OnUpdatePosCmdStatusOperationCompleted(ByVal arg As Object)
            ' UpdatePosCmdStatusCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the UpdatePosCmdStatusCompleted event. It is Nothing while no handler is
            ' attached, so a call with no listener finishes without building any event arguments.
            If (Not (Me.UpdatePosCmdStatusCompletedEvent) Is Nothing) Then
                ' The cast holds for every callback wired up by the asynchronous method above,
                ' because InvokeAsync passes this type to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across alongside the raw Results
                ' array. Handlers should check Error and Cancelled before reading the result,
                ' since a failed or cancelled call has no usable response.
                RaiseEvent UpdatePosCmdStatusCompleted(Me, New UpdatePosCmdStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/DeleteFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFile(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType) As cRemoveUpdateFileResult
            ' The request carries three values in this order: index 0 the token, index 1 the file
            ' name and index 2 the application type. The enum is written into the SOAP body by
            ' XmlSerializer using its member name, not its numeric value.
            Dim results() As Object = Me.Invoke("DeleteFile", New Object() {szToken, szFileName, eAppType})
            ' DeleteFile shares its result type with UpdatePosCmdStatus, so code handling
            ' cRemoveUpdateFileResult can serve both operations.
            Return CType(results(0),cRemoveUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteFileAsync(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType)
            ' Cancellation and result matching work as for the other single-state overloads. With
            ' Nothing as userState, only the event's order of arrival distinguishes concurrent
            ' deletions.
            Me.DeleteFileAsync(szToken, szFileName, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteFileAsync(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' DeleteFileOperationCompleted is set once per proxy instance and then shared by every
            ' DeleteFileAsync call on it.
            If (Me.DeleteFileOperationCompleted Is Nothing) Then
                Me.DeleteFileOperationCompleted = AddressOf Me.OnDeleteFileOperationCompleted
            End If
            ' Completion is reported through OnDeleteFileOperationCompleted below, not returned
            ' here. Any failure of the request therefore shows up as the Error of the
            ' DeleteFileCompleted event, not as an exception from this call.
            Me.InvokeAsync("DeleteFile", New Object() {szToken, szFileName, eAppType}, Me.DeleteFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFileOperationCompleted(ByVal arg As Object)
            ' With no DeleteFileCompleted handler attached, the response is received and then
            ' dropped.
            If (Not (Me.DeleteFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments wrap the Results array from the base arguments. The
                ' typed result is read from it by the DeleteFileCompletedEventArgs class.
                RaiseEvent DeleteFileCompleted(Me, New DeleteFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFile(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType) As cGetUpdateFileResult
            ' This call takes the same three values as DeleteFile, in the same order, but asks for
            ' a different response type. The two operations stay distinct only through the name
            ' passed to Invoke and the SOAP attribute above.
            Dim results() As Object = Me.Invoke("GetFile", New Object() {szToken, szFileName, eAppType})
            ' The cast expects cGetUpdateFileResult. If the server's response schema changes
            ' without this type being updated, the mismatch surfaces here as an exception or as
            ' missing fields.
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileAsync(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType)
            ' This overload forwards with Nothing as the state, the same way the other short
            ' overloads in this class do.
            Me.GetFileAsync(szToken, szFileName, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileAsync(ByVal szToken As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' Each operation keeps its own delegate field. Because of that, GetFile and DeleteFile
            ' completions can never be routed to each other's handler.
            If (Me.GetFileOperationCompleted Is Nothing) Then
                Me.GetFileOperationCompleted = AddressOf Me.OnGetFileOperationCompleted
            End If
            ' The array here must keep the same order as the one built by GetFile above, because
            ' both are matched to the same SOAP operation.
            Me.InvokeAsync("GetFile", New Object() {szToken, szFileName, eAppType}, Me.GetFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileOperationCompleted(ByVal arg As Object)
            ' The check reads the hidden field behind the GetFileCompleted event, not the event
            ' itself.
            If (Not (Me.GetFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetFileCompletedEventArgs receives the untyped Results array, and its result
                ' property is what casts slot 0 to the GetFile response type.
                RaiseEvent GetFileCompleted(Me, New GetFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetFileListFromServer", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileListFromServer(ByVal szKey As String, ByVal szPath As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean) As cServerFilesResult
            ' bBeta travels as an XML boolean at index 3, after the key at index 0, the path at
            ' index 1 and the application type at index 2. Swapping szKey and szPath would still
            ' compile, because both are strings, but the server would receive them in the wrong
            ' fields.
            Dim results() As Object = Me.Invoke("GetFileListFromServer", New Object() {szKey, szPath, eAppType, bBeta})
            ' The result is a cServerFilesResult, a type used by no other operation in this file.
            Return CType(results(0),cServerFilesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileListFromServerAsync(ByVal szKey As String, ByVal szPath As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean)
            ' Four request values plus Nothing as the state make the five arguments of the full
            ' overload.
            Me.GetFileListFromServerAsync(szKey, szPath, eAppType, bBeta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileListFromServerAsync(ByVal szKey As String, ByVal szPath As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal userState As Object)
            ' The delegate is created lazily, as in the other asynchronous methods. This keeps the
            ' proxy's construction free of per-operation setup.
            If (Me.GetFileListFromServerOperationCompleted Is Nothing) Then
                Me.GetFileListFromServerOperationCompleted = AddressOf Me.OnGetFileListFromServerOperationCompleted
            End If
            ' The array is the same four values, in the same order, as the synchronous
            ' GetFileListFromServer call.
            Me.InvokeAsync("GetFileListFromServer", New Object() {szKey, szPath, eAppType, bBeta}, Me.GetFileListFromServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileListFromServerOperationCompleted(ByVal arg As Object)
            ' Skipping event-args construction when no handler is attached means an unobserved
            ' error from this call is silently discarded.
            If (Not (Me.GetFileListFromServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed to handlers is this proxy instance. One handler can therefore
                ' serve several proxies and still tell which one completed.
                RaiseEvent GetFileListFromServerCompleted(Me, New GetFileListFromServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetFileFromServer", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileFromServer(ByVal szKey As String, ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean) As cGetWebUpdateFileResult
            ' There are five request values. szFileName sits at index 2, between the path and the
            ' application type, so its position differs from GetFile, where the file name is at
            ' index 1.
            Dim results() As Object = Me.Invoke("GetFileFromServer", New Object() {szKey, szPath, szFileName, eAppType, bBeta})
            ' cGetWebUpdateFileResult is also the result type of GetSupportFile and
            ' GetFileFromStockNetData, so one handler for that type can process all three
            ' responses.
            Return CType(results(0),cGetWebUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileFromServerAsync(ByVal szKey As String, ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean)
            ' The state object for this call is Nothing, so a matching CancelAsync would have to
            ' pass Nothing as well.
            Me.GetFileFromServerAsync(szKey, szPath, szFileName, eAppType, bBeta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileFromServerAsync(ByVal szKey As String, ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal userState As Object)
            ' The delegate is assigned here rather than in a constructor. The first asynchronous
            ' GetFileFromServer call on each proxy instance therefore performs this one-time
            ' setup.
            If (Me.GetFileFromServerOperationCompleted Is Nothing) Then
                Me.GetFileFromServerOperationCompleted = AddressOf Me.OnGetFileFromServerOperationCompleted
            End If
            ' This call reaches the server only through the operation name and the argument array.
            ' The SOAP attribute on GetFileFromServer supplies the action and namespaces for both
            ' the synchronous and asynchronous paths.
            Me.InvokeAsync("GetFileFromServer", New Object() {szKey, szPath, szFileName, eAppType, bBeta}, Me.GetFileFromServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileFromServerOperationCompleted(ByVal arg As Object)
            ' The handler list is read once for the null check and again inside RaiseEvent.
            ' Removing the last handler between those two reads is handled by RaiseEvent itself,
            ' which also checks for Nothing.
            If (Not (Me.GetFileFromServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args class for this operation is separate from the one used by the
                ' other operations returning cGetWebUpdateFileResult, even though they share the
                ' result type.
                RaiseEvent GetFileFromServerCompleted(Me, New GetFileFromServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetApplicationFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationFile(ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bCompress As Boolean) As cGetApplicationFileResult
            ' This is the widest request in the file, with eight values. Index 6 carries the
            ' Integer terminal number and index 7 the bCompress flag, so both Boolean parameters
            ' (bBeta at index 3 and bCompress at index 7) must stay in these exact positions.
            Dim results() As Object = Me.Invoke("GetApplicationFile", New Object() {szPath, szFileName, eAppType, bBeta, szCompanyCode, szLocation, iTerminalNo, bCompress})
            ' The response type cGetApplicationFileResult belongs to this operation alone.
            Return CType(results(0),cGetApplicationFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetApplicationFileAsync(ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bCompress As Boolean)
            ' The short overload forwards all eight request values unchanged and appends Nothing
            ' as the ninth argument.
            Me.GetApplicationFileAsync(szPath, szFileName, eAppType, bBeta, szCompanyCode, szLocation, iTerminalNo, bCompress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetApplicationFileAsync(ByVal szPath As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bCompress As Boolean, ByVal userState As Object)
            ' GetApplicationFileOperationCompleted holds the callback for this operation only.
            If (Me.GetApplicationFileOperationCompleted Is Nothing) Then
                Me.GetApplicationFileOperationCompleted = AddressOf Me.OnGetApplicationFileOperationCompleted
            End If
            ' The argument array mirrors the synchronous call exactly. Changing the parameters of
            ' GetApplicationFile requires editing both arrays, or the two paths will send
            ' different requests.
            Me.InvokeAsync("GetApplicationFile", New Object() {szPath, szFileName, eAppType, bBeta, szCompanyCode, szLocation, iTerminalNo, bCompress}, Me.GetApplicationFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicationFileOperationCompleted(ByVal arg As Object)
            ' No GetApplicationFileCompleted handler means no event arguments are built and the
            ' reply is not inspected.
            If (Not (Me.GetApplicationFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag is true only when the call was stopped through CancelAsync
                ' with this call's userState.
                RaiseEvent GetApplicationFileCompleted(Me, New GetApplicationFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetSupportFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupportFile(ByVal szKey As String, ByVal szCompanyCode As String, ByVal eAppType As eApplicationType) As cGetWebUpdateFileResult
            ' The request sends the key, company code and application type as three values, and
            ' carries no file name or path.
            Dim results() As Object = Me.Invoke("GetSupportFile", New Object() {szKey, szCompanyCode, eAppType})
            ' The same result type as GetFileFromServer is used here, so the response is read
            ' through cGetWebUpdateFileResult.
            Return CType(results(0),cGetWebUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSupportFileAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal eAppType As eApplicationType)
            ' This overload adds Nothing as the state, like the other short overloads.
            Me.GetSupportFileAsync(szKey, szCompanyCode, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSupportFileAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The delegate is set once per proxy instance, on the first GetSupportFileAsync call.
            If (Me.GetSupportFileOperationCompleted Is Nothing) Then
                Me.GetSupportFileOperationCompleted = AddressOf Me.OnGetSupportFileOperationCompleted
            End If
            ' The three-element array keeps the same order as the synchronous GetSupportFile call
            ' above.
            Me.InvokeAsync("GetSupportFile", New Object() {szKey, szCompanyCode, eAppType}, Me.GetSupportFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSupportFileOperationCompleted(ByVal arg As Object)
            ' The hidden GetSupportFileCompletedEvent field is Nothing while no handler is
            ' attached, so the event is raised only when someone listens.
            If (Not (Me.GetSupportFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raising the event passes this proxy as the sender and the wrapped results as the
                ' arguments.
                RaiseEvent GetSupportFileCompleted(Me, New GetSupportFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetFileFromStockNetData", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileFromStockNetData(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szFileName As String, ByVal eAppType As eApplicationType) As cGetWebUpdateFileResult
            ' There are four values, with szFileName at index 2 after the company code. Like
            ' GetSupportFile, this call uses a key and a company code rather than a token.
            Dim results() As Object = Me.Invoke("GetFileFromStockNetData", New Object() {szKey, szCompanyCode, szFileName, eAppType})
            ' The response arrives as cGetWebUpdateFileResult, the type shared with
            ' GetFileFromServer and GetSupportFile.
            Return CType(results(0),cGetWebUpdateFileResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileFromStockNetDataAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szFileName As String, ByVal eAppType As eApplicationType)
            ' This overload forwards the four request values with Nothing as userState.
            Me.GetFileFromStockNetDataAsync(szKey, szCompanyCode, szFileName, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileFromStockNetDataAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szFileName As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The callback delegate for this operation is kept in its own field, separate from
            ' those of the operations sharing its result type.
            If (Me.GetFileFromStockNetDataOperationCompleted Is Nothing) Then
                Me.GetFileFromStockNetDataOperationCompleted = AddressOf Me.OnGetFileFromStockNetDataOperationCompleted
            End If
            ' The order of the request values must match the synchronous GetFileFromStockNetData
            ' array.
            Me.InvokeAsync("GetFileFromStockNetData", New Object() {szKey, szCompanyCode, szFileName, eAppType}, Me.GetFileFromStockNetDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFileFromStockNetDataOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completed reply is ignored.
            If (Not (Me.GetFileFromStockNetDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments for this operation wrap Results, Error, Cancelled and
                ' UserState from the base arguments.
                RaiseEvent GetFileFromStockNetDataCompleted(Me, New GetFileFromStockNetDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/LogOffSession", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogOffSession(ByVal szToken As String, ByVal eAppType As eApplicationType) As cLoginResult
            ' LogOffSession takes a token and the application type, the same first value as
            ' DeleteFile and GetFile, and returns a cLoginResult.
            Dim results() As Object = Me.Invoke("LogOffSession", New Object() {szToken, eAppType})
            ' The CType here expects cLoginResult, unlike every other operation in this file.
            Return CType(results(0),cLoginResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogOffSessionAsync(ByVal szToken As String, ByVal eAppType As eApplicationType)
            ' This overload passes Nothing as userState.
            Me.LogOffSessionAsync(szToken, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogOffSessionAsync(ByVal szToken As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            ' The delegate is created on the first asynchronous log-off call and reused by later
            ' ones.
            If (Me.LogOffSessionOperationCompleted Is Nothing) Then
                Me.LogOffSessionOperationCompleted = AddressOf Me.OnLogOffSessionOperationCompleted
            End If
            ' Log-off completion is reported only through LogOffSessionCompleted. Code that must
            ' wait for the session to close before doing more work needs to wait for that event or
            ' use the synchronous LogOffSession.
            Me.InvokeAsync("LogOffSession", New Object() {szToken, eAppType}, Me.LogOffSessionOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogOffSessionOperationCompleted(ByVal arg As Object)
            ' Without a LogOffSessionCompleted handler, the log-off reply and any error it carries
            ' are discarded.
            If (Not (Me.LogOffSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy and the wrapped results. Error and Cancelled show
                ' whether the log-off call reached a reply.
                RaiseEvent LogOffSessionCompleted(Me, New LogOffSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
