' Turns local method calls into SOAP document-literal requests against a remote service, using the
' inherited SoapHttpClientProtocol. Each operation has a blocking form that calls Invoke and casts
' the first returned element, and an Async pair in which the short overload forwards Nothing as
' userState to the long one. The long Async overload creates a SendOrPostCallback in a
' per-operation field on first use and starts InvokeAsync. Later, the matching private
' On...OperationCompleted handler wraps the InvokeCompletedEventArgs in an operation-specific
' event-args object and raises that operation's Completed event. The operation-name strings and
' argument arrays must stay in step with the method names and parameter lists, because the base
' class finds SOAP metadata and serializes parameters by them. Option Strict Off permits implicit
' narrowing in this file, though every result here is converted explicitly with CType.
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
        
        ''' <summary>
        ''' Starts RequestBioTemplates without blocking. InvokeAsync looks up a method of this class
        ''' named RequestBioTemplates to get its SOAP action and namespaces, so the string must
        ''' match that name exactly, and the six arguments must follow that method's parameter
        ''' order. userState comes back unchanged in the event args' UserState, which lets a caller
        ''' with several calls in flight match each reply to its request.
        ''' </summary>
        Public Overloads Sub RequestBioTemplatesAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal arrTemplateFiles() As BioTemplateFile, ByVal userState As Object)
            ' The callback delegate is built once and reused, so every RequestBioTemplates
            ' completion on this instance is routed through the same handler.
            If (Me.RequestBioTemplatesOperationCompleted Is Nothing) Then
                Me.RequestBioTemplatesOperationCompleted = AddressOf Me.OnRequestBioTemplatesOperationCompleted
            End If
            ' Returns at once. The reply, or any fault or transport error, arrives later through
            ' the callback as Error on the event args, not as an exception thrown here.
            Me.InvokeAsync("RequestBioTemplates", New Object() {sCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, arrTemplateFiles}, Me.RequestBioTemplatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class when the asynchronous call ends, passing the
        ''' InvokeCompletedEventArgs it built for that call.
        ''' </summary>
        Private Sub OnRequestBioTemplatesOperationCompleted(ByVal arg As Object)
            ' RequestBioTemplatesCompletedEvent is the backing field VB creates for the event. It
            ' stays Nothing until someone subscribes, and with no subscriber the outcome of the
            ' call is discarded without any notice.
            If (Not (Me.RequestBioTemplatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array Invoke would have returned, so element 0 holds
                ' the reply. Error, Cancelled and UserState pass through unchanged.
                RaiseEvent RequestBioTemplatesCompleted(Me, New RequestBioTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call. The first attribute argument is sent as the SOAPAction header. Wrapped
        ''' and Literal mean the seven arguments are written as child elements of one
        ''' GetBioTemplateFilesV2 element in the request namespace, and the reply is read from a
        ''' matching wrapper in the response namespace. szExistingHash is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/GetBioTemplateFilesV2", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBioTemplateFilesV2(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal szExistingHash As String) As GetBioTemplateFilesV2Result
            ' Invoke serializes this array positionally against this method's parameters.
            ' Reordering one without the other puts values into the wrong elements. A SOAP fault
            ' from the service surfaces here as an exception thrown by Invoke.
            Dim results() As Object = Me.Invoke("GetBioTemplateFilesV2", New Object() {sCompanyCode, szLocation, iTerminalNo, lClerkID, szUserName, szPassword, szExistingHash})
            ' Element 0 is the deserialized return value, and ByRef outputs would follow it,
            ' though this operation has none. CType throws InvalidCastException if the reply
            ' deserialized to some other type.
            Return CType(results(0),GetBioTemplateFilesV2Result)
        End Function
        
        ''' <summary>
        ''' This overload forwards Nothing as userState, so calls started this way carry no token of
        ''' their own for telling them apart in the completed event.
        ''' </summary>
        Public Overloads Sub GetBioTemplateFilesV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal szExistingHash As String)
            Me.GetBioTemplateFilesV2Async(sCompanyCode, szLocation, iTerminalNo, lClerkID, szUserName, szPassword, szExistingHash, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous twin of GetBioTemplateFilesV2. It takes the same seven values plus
        ''' userState and returns before any network traffic completes.
        ''' </summary>
        Public Overloads Sub GetBioTemplateFilesV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal szExistingHash As String, ByVal userState As Object)
            ' Lazy creation keeps one delegate per operation, so starting many calls does not
            ' allocate a new callback each time.
            If (Me.GetBioTemplateFilesV2OperationCompleted Is Nothing) Then
                Me.GetBioTemplateFilesV2OperationCompleted = AddressOf Me.OnGetBioTemplateFilesV2OperationCompleted
            End If
            ' The argument order must match the synchronous GetBioTemplateFilesV2 exactly, because
            ' InvokeAsync reuses that method's signature and attribute for serialization.
            Me.InvokeAsync("GetBioTemplateFilesV2", New Object() {sCompanyCode, szLocation, iTerminalNo, lClerkID, szUserName, szPassword, szExistingHash}, Me.GetBioTemplateFilesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBioTemplateFilesV2OperationCompleted(ByVal arg As Object)
            ' Skips all work when GetBioTemplateFilesV2Completed has no handlers. Without this
            ' check, RaiseEvent would be a no-op anyway, but the event-args object would still be
            ' built for nothing.
            If (Not (Me.GetBioTemplateFilesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast to InvokeCompletedEventArgs relies on the base class supplying that
                ' type to every InvokeAsync callback.
                RaiseEvent GetBioTemplateFilesV2Completed(Me, New GetBioTemplateFilesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four-argument form with no credentials or hash. It returns the same cGetUpdateFileResult
        ''' type as GetUpdateFile and GetUpdateFileV2, so callers can share result handling across
        ''' all three.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/GetBioTemplateFile", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBioTemplateFile(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long) As cGetUpdateFileResult
            ' lClerkID is a Long and is serialized as an xsd:long element. The other three follow
            ' the same positional rule as elsewhere.
            Dim results() As Object = Me.Invoke("GetBioTemplateFile", New Object() {sCompanyCode, szLocation, iTerminalNo, lClerkID})
            ' A reply of an unexpected type fails in this CType, not in Invoke.
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the five-argument overload below.
        ''' </summary>
        Public Overloads Sub GetBioTemplateFileAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long)
            Me.GetBioTemplateFileAsync(sCompanyCode, szLocation, iTerminalNo, lClerkID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own callback field, so a GetBioTemplateFile completion raises
        ''' only GetBioTemplateFileCompleted and never another operation's event.
        ''' </summary>
        Public Overloads Sub GetBioTemplateFileAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lClerkID As Long, ByVal userState As Object)
            If (Me.GetBioTemplateFileOperationCompleted Is Nothing) Then
                Me.GetBioTemplateFileOperationCompleted = AddressOf Me.OnGetBioTemplateFileOperationCompleted
            End If
            ' The four values go out in the same order as the blocking GetBioTemplateFile call,
            ' and userState travels alongside to the completion without being serialized.
            Me.InvokeAsync("GetBioTemplateFile", New Object() {sCompanyCode, szLocation, iTerminalNo, lClerkID}, Me.GetBioTemplateFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBioTemplateFileOperationCompleted(ByVal arg As Object)
            ' With no subscriber to GetBioTemplateFileCompleted, the reply and any error for this
            ' call are dropped.
            If (Not (Me.GetBioTemplateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw outcome in GetBioTemplateFileCompletedEventArgs, which receives
                ' the untyped Results array, not a cast value.
                RaiseEvent GetBioTemplateFileCompleted(Me, New GetBioTemplateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only a company code, a file name and a folder. Unlike GetUpdateFileV2 it carries
        ''' no location, till number or application type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/GetUpdateFile", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateFile(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String) As cGetUpdateFileResult
            ' The three strings are written as elements in the order sCompanyCode, szUpdateFile,
            ' szFolder.
            Dim results() As Object = Me.Invoke("GetUpdateFile", New Object() {sCompanyCode, szUpdateFile, szFolder})
            ' The cast matches the declared return type, so changing one requires changing the
            ' other.
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        ''' <summary>
        ''' Short form that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetUpdateFileAsync(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String)
            Me.GetUpdateFileAsync(sCompanyCode, szUpdateFile, szFolder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetUpdateFile in the background. Completion is reported only through
        ''' GetUpdateFileCompleted.
        ''' </summary>
        Public Overloads Sub GetUpdateFileAsync(ByVal sCompanyCode As String, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal userState As Object)
            If (Me.GetUpdateFileOperationCompleted Is Nothing) Then
                Me.GetUpdateFileOperationCompleted = AddressOf Me.OnGetUpdateFileOperationCompleted
            End If
            ' The method name passed here selects the SOAP metadata taken from the GetUpdateFile
            ' method above.
            Me.InvokeAsync("GetUpdateFile", New Object() {sCompanyCode, szUpdateFile, szFolder}, Me.GetUpdateFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateFileOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so the handler does nothing when no one listens.
            If (Not (Me.GetUpdateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome to GetUpdateFileCompletedEventArgs on whatever context
                ' InvokeAsync captured when the call started.
                RaiseEvent GetUpdateFileCompleted(Me, New GetUpdateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends GetUpdateFile with location, till number and application type. eAppType is an
        ''' enum that XmlSerializer writes by member name, not by number, so renaming an
        ''' eApplicationType member changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/GetUpdateFileV2", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateFileV2(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType) As cGetUpdateFileResult
            ' Positional order is company, location, till, file, folder and application type.
            ' lTillNo is a Long here, while other operations pass an Integer iTerminalNo.
            Dim results() As Object = Me.Invoke("GetUpdateFileV2", New Object() {sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType})
            ' Same result type as GetUpdateFile, so both versions can feed one consumer.
            Return CType(results(0),cGetUpdateFileResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetUpdateFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType)
            Me.GetUpdateFileV2Async(sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The background form of GetUpdateFileV2, with the same six values plus userState.
        ''' </summary>
        Public Overloads Sub GetUpdateFileV2Async(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szUpdateFile As String, ByVal szFolder As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.GetUpdateFileV2OperationCompleted Is Nothing) Then
                Me.GetUpdateFileV2OperationCompleted = AddressOf Me.OnGetUpdateFileV2OperationCompleted
            End If
            ' The argument array mirrors the synchronous call, with eAppType kept in sixth place.
            Me.InvokeAsync("GetUpdateFileV2", New Object() {sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType}, Me.GetUpdateFileV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateFileV2OperationCompleted(ByVal arg As Object)
            ' Raises nothing when GetUpdateFileV2Completed has no handlers.
            If (Not (Me.GetUpdateFileV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the untyped reply, and GetUpdateFileV2CompletedEventArgs is
                ' given it together with the error and cancel flags.
                RaiseEvent GetUpdateFileV2Completed(Me, New GetUpdateFileV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a company and a location. LocationUpdateToVersionV2 below adds an application
        ''' type, and both reply with cPosLinkReleaseResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/LocationUpdateToVersion", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUpdateToVersion(ByVal szCompanyCode As String, ByVal szLocation As String) As cPosLinkReleaseResult
            ' The array uses the order szCompanyCode then szLocation, which matches the parameter
            ' list.
            Dim results() As Object = Me.Invoke("LocationUpdateToVersion", New Object() {szCompanyCode, szLocation})
            Return CType(results(0),cPosLinkReleaseResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub LocationUpdateToVersionAsync(ByVal szCompanyCode As String, ByVal szLocation As String)
            Me.LocationUpdateToVersionAsync(szCompanyCode, szLocation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts LocationUpdateToVersion without blocking the caller.
        ''' </summary>
        Public Overloads Sub LocationUpdateToVersionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            If (Me.LocationUpdateToVersionOperationCompleted Is Nothing) Then
                Me.LocationUpdateToVersionOperationCompleted = AddressOf Me.OnLocationUpdateToVersionOperationCompleted
            End If
            ' The completion for this call goes to OnLocationUpdateToVersionOperationCompleted
            ' through the stored delegate.
            Me.InvokeAsync("LocationUpdateToVersion", New Object() {szCompanyCode, szLocation}, Me.LocationUpdateToVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnLocationUpdateToVersionOperationCompleted(ByVal arg As Object)
            ' Drops the outcome if LocationUpdateToVersionCompleted has no subscribers.
            If (Not (Me.LocationUpdateToVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LocationUpdateToVersionCompleted(Me, New LocationUpdateToVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as LocationUpdateToVersion but with eAppType added as a third element, written by
        ''' enum member name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/LocationUpdateToVersionV2", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUpdateToVersionV2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal eAppType As eApplicationType) As cPosLinkReleaseResult
            ' Three values in parameter order.
            Dim results() As Object = Me.Invoke("LocationUpdateToVersionV2", New Object() {szCompanyCode, szLocation, eAppType})
            Return CType(results(0),cPosLinkReleaseResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub LocationUpdateToVersionV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal eAppType As eApplicationType)
            Me.LocationUpdateToVersionV2Async(szCompanyCode, szLocation, eAppType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of LocationUpdateToVersionV2.
        ''' </summary>
        Public Overloads Sub LocationUpdateToVersionV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.LocationUpdateToVersionV2OperationCompleted Is Nothing) Then
                Me.LocationUpdateToVersionV2OperationCompleted = AddressOf Me.OnLocationUpdateToVersionV2OperationCompleted
            End If
            ' The operation name must match the synchronous method's name for the base class to
            ' find its SOAP attribute.
            Me.InvokeAsync("LocationUpdateToVersionV2", New Object() {szCompanyCode, szLocation, eAppType}, Me.LocationUpdateToVersionV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnLocationUpdateToVersionV2OperationCompleted(ByVal arg As Object)
            ' The outcome is discarded when nothing is subscribed.
            If (Not (Me.LocationUpdateToVersionV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LocationUpdateToVersionV2Completed(Me, New LocationUpdateToVersionV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' szTills is sent as a single string element, so any list format inside it is set by the
        ''' caller and not checked here. The reply type cUnflagRepatch differs from the
        ''' Result-suffixed types the other operations return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/UnflagRepatch", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnflagRepatch(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eAppType As eApplicationType, ByVal szTills As String) As cUnflagRepatch
            ' Five values in order: company, location, terminal number, application type and
            ' tills.
            Dim results() As Object = Me.Invoke("UnflagRepatch", New Object() {szCompanyCode, szLocation, iTerminalNo, eAppType, szTills})
            Return CType(results(0),cUnflagRepatch)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub UnflagRepatchAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eAppType As eApplicationType, ByVal szTills As String)
            Me.UnflagRepatchAsync(szCompanyCode, szLocation, iTerminalNo, eAppType, szTills, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts UnflagRepatch in the background and reports through UnflagRepatchCompleted.
        ''' </summary>
        Public Overloads Sub UnflagRepatchAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal eAppType As eApplicationType, ByVal szTills As String, ByVal userState As Object)
            If (Me.UnflagRepatchOperationCompleted Is Nothing) Then
                Me.UnflagRepatchOperationCompleted = AddressOf Me.OnUnflagRepatchOperationCompleted
            End If
            ' The argument order must match UnflagRepatch above.
            Me.InvokeAsync("UnflagRepatch", New Object() {szCompanyCode, szLocation, iTerminalNo, eAppType, szTills}, Me.UnflagRepatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnflagRepatchOperationCompleted(ByVal arg As Object)
            ' Ignores completions when no handler is attached.
            If (Not (Me.UnflagRepatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnflagRepatchCompleted(Me, New UnflagRepatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns eNumPosLinkVersionValid, not the Boolean that PosLinkVersionValid returns.
        ''' XmlSerializer maps the reply text to an enum member by name, so a name the enum lacks
        ''' makes Invoke throw.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/PosLinkVersionValidv2", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkVersionValidv2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String) As eNumPosLinkVersionValid
            ' szCurrentVersion and szVersion are plain strings, and this code makes no comparison
            ' between them before sending.
            Dim results() As Object = Me.Invoke("PosLinkVersionValidv2", New Object() {szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion})
            ' The enum cast mirrors the declared return type.
            Return CType(results(0),eNumPosLinkVersionValid)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidv2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String)
            Me.PosLinkVersionValidv2Async(szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of PosLinkVersionValidv2.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidv2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String, ByVal userState As Object)
            If (Me.PosLinkVersionValidv2OperationCompleted Is Nothing) Then
                Me.PosLinkVersionValidv2OperationCompleted = AddressOf Me.OnPosLinkVersionValidv2OperationCompleted
            End If
            ' The five values go out in the same order as in the blocking call.
            Me.InvokeAsync("PosLinkVersionValidv2", New Object() {szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion}, Me.PosLinkVersionValidv2OperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkVersionValidv2OperationCompleted(ByVal arg As Object)
            ' Nothing is raised without subscribers.
            If (Not (Me.PosLinkVersionValidv2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkVersionValidv2Completed(Me, New PosLinkVersionValidv2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds eAppType and bBeta to the v2 inputs. bBeta is written as an xsd:boolean element
        ''' holding true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/PosLinkVersionValidv3", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkVersionValidv3(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean) As eNumPosLinkVersionValid
            ' Seven values in parameter order, with bBeta last.
            Dim results() As Object = Me.Invoke("PosLinkVersionValidv3", New Object() {szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion, eAppType, bBeta})
            Return CType(results(0),eNumPosLinkVersionValid)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidv3Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean)
            Me.PosLinkVersionValidv3Async(szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion, eAppType, bBeta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts PosLinkVersionValidv3 without blocking.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidv3Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szCurrentVersion As String, ByVal szVersion As String, ByVal eAppType As eApplicationType, ByVal bBeta As Boolean, ByVal userState As Object)
            If (Me.PosLinkVersionValidv3OperationCompleted Is Nothing) Then
                Me.PosLinkVersionValidv3OperationCompleted = AddressOf Me.OnPosLinkVersionValidv3OperationCompleted
            End If
            ' The array must list bBeta after eAppType, as in the synchronous method.
            Me.InvokeAsync("PosLinkVersionValidv3", New Object() {szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion, eAppType, bBeta}, Me.PosLinkVersionValidv3OperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkVersionValidv3OperationCompleted(ByVal arg As Object)
            ' Completion is dropped when PosLinkVersionValidv3Completed has no handlers.
            If (Not (Me.PosLinkVersionValidv3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkVersionValidv3Completed(Me, New PosLinkVersionValidv3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-argument check returning a Boolean. Only the version string is sent, with no
        ''' company, location or terminal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/PosLinkVersionValid", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PosLinkVersionValid(ByVal szVersion As String) As Boolean
            ' Sends szVersion as the only element inside the wrapper.
            Dim results() As Object = Me.Invoke("PosLinkVersionValid", New Object() {szVersion})
            ' CType converts the deserialized reply in element 0 to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidAsync(ByVal szVersion As String)
            Me.PosLinkVersionValidAsync(szVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of PosLinkVersionValid.
        ''' </summary>
        Public Overloads Sub PosLinkVersionValidAsync(ByVal szVersion As String, ByVal userState As Object)
            If (Me.PosLinkVersionValidOperationCompleted Is Nothing) Then
                Me.PosLinkVersionValidOperationCompleted = AddressOf Me.OnPosLinkVersionValidOperationCompleted
            End If
            ' A one-element array, matching the single parameter.
            Me.InvokeAsync("PosLinkVersionValid", New Object() {szVersion}, Me.PosLinkVersionValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnPosLinkVersionValidOperationCompleted(ByVal arg As Object)
            ' Skips raising when no one listens.
            If (Not (Me.PosLinkVersionValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PosLinkVersionValidCompleted(Me, New PosLinkVersionValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a method string, a URL, a header array, a body string and two content strings.
        ''' arrHeaders goes out as a nested list of cHeaderInfo elements inside the wrapper, each
        ''' built from that class's serialized members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/ProxyRequest", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProxyRequest(ByVal szCompanyCode As String, ByVal szMethod As String, ByVal szURL As String, ByVal arrHeaders() As cHeaderInfo, ByVal szDataToPost As String, ByVal szContextType As String, ByVal szAccept As String) As cProxyRequestResult
            ' The seven values are serialized in parameter order, with arrHeaders fourth and
            ' szDataToPost fifth.
            Dim results() As Object = Me.Invoke("ProxyRequest", New Object() {szCompanyCode, szMethod, szURL, arrHeaders, szDataToPost, szContextType, szAccept})
            ' The reply becomes a cProxyRequestResult, and anything else fails this cast.
            Return CType(results(0),cProxyRequestResult)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProxyRequestAsync(ByVal szCompanyCode As String, ByVal szMethod As String, ByVal szURL As String, ByVal arrHeaders() As cHeaderInfo, ByVal szDataToPost As String, ByVal szContextType As String, ByVal szAccept As String)
            Me.ProxyRequestAsync(szCompanyCode, szMethod, szURL, arrHeaders, szDataToPost, szContextType, szAccept, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of ProxyRequest, taking the same seven values plus userState.
        ''' </summary>
        Public Overloads Sub ProxyRequestAsync(ByVal szCompanyCode As String, ByVal szMethod As String, ByVal szURL As String, ByVal arrHeaders() As cHeaderInfo, ByVal szDataToPost As String, ByVal szContextType As String, ByVal szAccept As String, ByVal userState As Object)
            If (Me.ProxyRequestOperationCompleted Is Nothing) Then
                Me.ProxyRequestOperationCompleted = AddressOf Me.OnProxyRequestOperationCompleted
            End If
            ' Order here must match the blocking ProxyRequest exactly.
            Me.InvokeAsync("ProxyRequest", New Object() {szCompanyCode, szMethod, szURL, arrHeaders, szDataToPost, szContextType, szAccept}, Me.ProxyRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnProxyRequestOperationCompleted(ByVal arg As Object)
            ' The outcome is discarded when ProxyRequestCompleted has no subscribers.
            If (Not (Me.ProxyRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProxyRequestCompleted(Me, New ProxyRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends eleven strings and gets back a Boolean. Because every parameter is a String,
        ''' swapping two of them in the array would compile without complaint and send wrong data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/UpdateStockNetVersion", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateStockNetVersion(ByVal sCompanyCode As String, ByVal sCompanyName As String, ByVal sDescription As String, ByVal sServerName As String, ByVal sVersionNo As String, ByVal sPelviVioUserID As String, ByVal sPelviVioPassword As String, ByVal sRawServerName As String, ByVal sDBName As String, ByVal sDBUserID As String, ByVal sDBPassword As String) As Boolean
            ' The order is company code, company name, description, server name, version, two
            ' account values, raw server name, database name, then two database account values.
            Dim results() As Object = Me.Invoke("UpdateStockNetVersion", New Object() {sCompanyCode, sCompanyName, sDescription, sServerName, sVersionNo, sPelviVioUserID, sPelviVioPassword, sRawServerName, sDBName, sDBUserID, sDBPassword})
            ' The Boolean reply is read from element 0 of the results.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateStockNetVersionAsync(ByVal sCompanyCode As String, ByVal sCompanyName As String, ByVal sDescription As String, ByVal sServerName As String, ByVal sVersionNo As String, ByVal sPelviVioUserID As String, ByVal sPelviVioPassword As String, ByVal sRawServerName As String, ByVal sDBName As String, ByVal sDBUserID As String, ByVal sDBPassword As String)
            Me.UpdateStockNetVersionAsync(sCompanyCode, sCompanyName, sDescription, sServerName, sVersionNo, sPelviVioUserID, sPelviVioPassword, sRawServerName, sDBName, sDBUserID, sDBPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of UpdateStockNetVersion, with the same eleven strings plus userState.
        ''' </summary>
        Public Overloads Sub UpdateStockNetVersionAsync(ByVal sCompanyCode As String, ByVal sCompanyName As String, ByVal sDescription As String, ByVal sServerName As String, ByVal sVersionNo As String, ByVal sPelviVioUserID As String, ByVal sPelviVioPassword As String, ByVal sRawServerName As String, ByVal sDBName As String, ByVal sDBUserID As String, ByVal sDBPassword As String, ByVal userState As Object)
            If (Me.UpdateStockNetVersionOperationCompleted Is Nothing) Then
                Me.UpdateStockNetVersionOperationCompleted = AddressOf Me.OnUpdateStockNetVersionOperationCompleted
            End If
            ' The eleven-element array must follow the same order as the blocking call.
            Me.InvokeAsync("UpdateStockNetVersion", New Object() {sCompanyCode, sCompanyName, sDescription, sServerName, sVersionNo, sPelviVioUserID, sPelviVioPassword, sRawServerName, sDBName, sDBUserID, sDBPassword}, Me.UpdateStockNetVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateStockNetVersionOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Boolean outcome is never delivered.
            If (Not (Me.UpdateStockNetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateStockNetVersionCompleted(Me, New UpdateStockNetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends five strings describing a company and a location, including a location serial, and
        ''' returns a cStockNetLicenceResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tellerio-systems.co.uk/FileImportService/StockNetLicenceRequest", RequestNamespace:="http://www.tellerio-systems.co.uk/FileImportService", ResponseNamespace:="http://www.tellerio-systems.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockNetLicenceRequest(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String, ByVal szLocationSerial As String) As cStockNetLicenceResult
            ' Values are written in order: company code, company name, location code, location
            ' name and location serial.
            Dim results() As Object = Me.Invoke("StockNetLicenceRequest", New Object() {szCompanyCode, szCompanyName, szLocationCode, szLocationName, szLocationSerial})
            ' The cast matches the declared cStockNetLicenceResult return type.
            Return CType(results(0),cStockNetLicenceResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState on to the overload that takes one, so this call carries no
        ''' caller token.
        ''' </summary>
        Public Overloads Sub StockNetLicenceRequestAsync(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String, ByVal szLocationSerial As String)
            Me.StockNetLicenceRequestAsync(szCompanyCode, szCompanyName, szLocationCode, szLocationName, szLocationSerial, Nothing)
        End Sub
        
    End Class
    
End Namespace
