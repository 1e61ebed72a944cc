' Exposes the operations of a remote file import SOAP service as proxy methods on a
' SoapHttpClientProtocol subclass. The operations cover printer documents, credential checks, EFT
' device updates, locations, workspace users, Plus and barcode lookups, sales groups and two
' customer record updates. A blocking function passes its arguments in an object array to Invoke
' and casts element 0 of the reply to the declared result type. Most operations also have two
' asynchronous overloads. These hand the same array to InvokeAsync along with a callback delegate
' that is created once and then kept in a field. When the call finishes, the matching private
' handler copies the InvokeCompletedEventArgs into an operation-specific event args object and
' raises the completion event.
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
        ''' Starts GetPrinterDocs without blocking and returns at once; the outcome arrives later
        ''' through GetPrinterDocsCompleted. InvokeAsync takes the SOAP action, namespaces and
        ''' parameter layout from the proxy method named GetPrinterDocs. So the six values in the
        ''' array must follow that method's parameter order: company code, user name, password,
        ''' location, stage, terminal number. userState comes back unchanged in the completed event,
        ''' and CancelAsync accepts it to cancel this call.
        ''' </summary>
        Public Overloads Sub GetPrinterDocsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal eStage As enumPrinterStage, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls
            ' reuse it instead of allocating a new delegate. A Nothing field only means no
            ' asynchronous GetPrinterDocs call has been started yet on this instance.
            If (Me.GetPrinterDocsOperationCompleted Is Nothing) Then
                Me.GetPrinterDocsOperationCompleted = AddressOf Me.OnGetPrinterDocsOperationCompleted
            End If
            ' A failure during the request is not thrown to this caller. It is reported later as
            ' the Error of the completed event, so code that only wraps this call in Try/Catch
            ' will not see it.
            Me.InvokeAsync("GetPrinterDocs", New Object() {szCompanyCode, szUserName, szPassword, szLocation, eStage, iTerminalNo}, Me.GetPrinterDocsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, on the synchronization context captured when the call
        ''' started (the UI thread for a Windows Forms caller), so handlers can touch controls
        ''' directly.
        ''' </summary>
        Private Sub OnGetPrinterDocsOperationCompleted(ByVal arg As Object)
            ' GetPrinterDocsCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the GetPrinterDocsCompleted event. It is Nothing while no handler is attached,
            ' so the outcome of a call nobody listens to is dropped without building an event args
            ' object.
            If (Not (Me.GetPrinterDocsCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes an InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole object array, not element 0. When Error is set or
                ' Cancelled is True there is no usable result, so handlers should check those two
                ' first.
                RaiseEvent GetPrinterDocsCompleted(Me, New GetPrinterDocsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and the request and response namespaces, and
        ''' selects document/literal wrapped style. The parameters become child elements of one
        ''' AddPrinterDoc element, named after the parameters, with no SOAP encoding type data.
        ''' Renaming a parameter here therefore renames the XML element the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/AddPrinterDoc", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AddPrinterDoc(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal lPrinterNo As Long, ByVal arrDocLines() As cPrinterLine, ByVal lDocID As Long) As cPrinterDocResult
            ' Invoke blocks the calling thread until the response arrives. It throws a
            ' SoapException when the server answers with a SOAP fault and a WebException on a
            ' transport failure, so callers need their own error handling. arrDocLines is written
            ' element by element as cPrinterLine entries.
            Dim results() As Object = Me.Invoke("AddPrinterDoc", New Object() {szCompanyCode, szUserName, szPassword, szLocation, lPrinterNo, arrDocLines, lDocID})
            ' With no ByRef parameters, the reply array holds only the return value at index 0. If
            ' that element is Nothing, CType yields Nothing instead of throwing, so callers should
            ' test the returned cPrinterDocResult before using it.
            Return CType(results(0),cPrinterDocResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers of
        ''' AddPrinterDocCompleted then cannot tell apart several AddPrinterDoc calls started this
        ''' way.
        ''' </summary>
        Public Overloads Sub AddPrinterDocAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal lPrinterNo As Long, ByVal arrDocLines() As cPrinterLine, ByVal lDocID As Long)
            Me.AddPrinterDocAsync(szCompanyCode, szUserName, szPassword, szLocation, lPrinterNo, arrDocLines, lDocID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array mirrors AddPrinterDoc's seven parameters in the same order.
        ''' InvokeAsync serializes by position against that function's signature, so adding or
        ''' reordering a parameter there needs the same change here.
        ''' </summary>
        Public Overloads Sub AddPrinterDocAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szLocation As String, ByVal lPrinterNo As Long, ByVal arrDocLines() As cPrinterLine, ByVal lDocID As Long, ByVal userState As Object)
            If (Me.AddPrinterDocOperationCompleted Is Nothing) Then
                Me.AddPrinterDocOperationCompleted = AddressOf Me.OnAddPrinterDocOperationCompleted
            End If
            Me.InvokeAsync("AddPrinterDoc", New Object() {szCompanyCode, szUserName, szPassword, szLocation, lPrinterNo, arrDocLines, lDocID}, Me.AddPrinterDocOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds AddPrinterDocCompletedEventArgs from the four values of the generic completion
        ''' data and raises AddPrinterDocCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnAddPrinterDocOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPrinterDocCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPrinterDocCompleted(Me, New AddPrinterDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes just the company code, user name and password that the printer calls also carry,
        ''' and returns the server's cResult for that combination. The same wrapped, literal layout
        ''' applies as for the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ValidateCompanyCredentials", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ValidateCompanyCredentials(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cResult
            ' Company code, user name, password matches the first three parameters of the printer
            ' calls. The EFT, Plus, barcode and sales group calls place location (and terminal or
            ' number) before the credentials, so copying an argument list between methods needs
            ' care.
            Dim results() As Object = Me.Invoke("ValidateCompanyCredentials", New Object() {szCompanyCode, szUserName, szPassword})
            Return CType(results(0),cResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event carries no token to match it to the
        ''' caller.
        ''' </summary>
        Public Overloads Sub ValidateCompanyCredentialsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.ValidateCompanyCredentialsAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same one-time delegate binding as the other asynchronous methods; the array must keep
        ''' the three credential values in the order of ValidateCompanyCredentials.
        ''' </summary>
        Public Overloads Sub ValidateCompanyCredentialsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ValidateCompanyCredentialsOperationCompleted Is Nothing) Then
                Me.ValidateCompanyCredentialsOperationCompleted = AddressOf Me.OnValidateCompanyCredentialsOperationCompleted
            End If
            Me.InvokeAsync("ValidateCompanyCredentials", New Object() {szCompanyCode, szUserName, szPassword}, Me.ValidateCompanyCredentialsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ValidateCompanyCredentialsCompleted only when someone has subscribed; otherwise
        ''' the outcome, including any error, is discarded.
        ''' </summary>
        Private Sub OnValidateCompanyCredentialsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateCompanyCredentialsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateCompanyCredentialsCompleted(Me, New ValidateCompanyCredentialsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter order differs from the printer calls: location and terminal number come before
        ''' user name and password. The object array below follows this declared order, not the
        ''' order used elsewhere.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetEftDeviceUpdates", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetEftDeviceUpdates(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String) As cGetEftDeviceUpdatesResult
            ' For company "C1", location "L2" and terminal 3, the array is {"C1", "L2", 3, user,
            ' password}. Swapping iTerminalNo with szUserName here would misplace the values under
            ' the wrong elements or make serialization fail on the type mismatch.
            Dim results() As Object = Me.Invoke("GetEftDeviceUpdates", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword})
            Return CType(results(0),cGetEftDeviceUpdatesResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetEftDeviceUpdatesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetEftDeviceUpdatesAsync(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync reads the wrapper and element names from GetEftDeviceUpdates, so both
        ''' overloads must keep the same five values in the same order as that function.
        ''' </summary>
        Public Overloads Sub GetEftDeviceUpdatesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetEftDeviceUpdatesOperationCompleted Is Nothing) Then
                Me.GetEftDeviceUpdatesOperationCompleted = AddressOf Me.OnGetEftDeviceUpdatesOperationCompleted
            End If
            Me.InvokeAsync("GetEftDeviceUpdates", New Object() {szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword}, Me.GetEftDeviceUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The cast to InvokeCompletedEventArgs and the subscriber check follow the same rule as
        ''' the other completion handlers; only the event and its args type differ.
        ''' </summary>
        Private Sub OnGetEftDeviceUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEftDeviceUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEftDeviceUpdatesCompleted(Me, New GetEftDeviceUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes credentials only, with no location or terminal, and returns cGetLocationsResult
        ''' cast from element 0 of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetLocations", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetLocations(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cGetLocationsResult
            Dim results() As Object = Me.Invoke("GetLocations", New Object() {szCompanyCode, szUserName, szPassword})
            Return CType(results(0),cGetLocationsResult)
        End Function
        
        Public Overloads Sub GetLocationsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetLocationsAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object is returned unchanged in GetLocationsCompletedEventArgs and can be used
        ''' to tell overlapping GetLocations calls apart.
        ''' </summary>
        Public Overloads Sub GetLocationsAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetLocationsOperationCompleted Is Nothing) Then
                Me.GetLocationsOperationCompleted = AddressOf Me.OnGetLocationsOperationCompleted
            End If
            Me.InvokeAsync("GetLocations", New Object() {szCompanyCode, szUserName, szPassword}, Me.GetLocationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetLocationsCompleted with the raw Results array; reading the typed result is
        ''' left to GetLocationsCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetLocationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLocationsCompleted(Me, New GetLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call and the ListUsers and AddUser calls after it take szKey instead of a user name
        ''' and password. nSignInMethod is a Short and goes out as a 16-bit integer element. The
        ''' reply is typed as cAddUserResult, the same type AddUser returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/SetWorkspaceCompany", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetWorkspaceCompany(ByVal szKey As String, ByVal szCompanyCode As String, ByVal nSignInMethod As Short, ByVal szIdentityClientId As String) As cAddUserResult
            ' Array order is key, company code, sign-in method, client ID, matching the declared
            ' parameters. Passing an Integer variable for nSignInMethod is narrowed implicitly
            ' because Option Strict is Off, and a value outside the Short range fails at run time.
            Dim results() As Object = Me.Invoke("SetWorkspaceCompany", New Object() {szKey, szCompanyCode, nSignInMethod, szIdentityClientId})
            Return CType(results(0),cAddUserResult)
        End Function
        
        Public Overloads Sub SetWorkspaceCompanyAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal nSignInMethod As Short, ByVal szIdentityClientId As String)
            Me.SetWorkspaceCompanyAsync(szKey, szCompanyCode, nSignInMethod, szIdentityClientId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SetWorkspaceCompany in the background with the same four values as the blocking
        ''' function.
        ''' </summary>
        Public Overloads Sub SetWorkspaceCompanyAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal nSignInMethod As Short, ByVal szIdentityClientId As String, ByVal userState As Object)
            If (Me.SetWorkspaceCompanyOperationCompleted Is Nothing) Then
                Me.SetWorkspaceCompanyOperationCompleted = AddressOf Me.OnSetWorkspaceCompanyOperationCompleted
            End If
            Me.InvokeAsync("SetWorkspaceCompany", New Object() {szKey, szCompanyCode, nSignInMethod, szIdentityClientId}, Me.SetWorkspaceCompanyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome to SetWorkspaceCompanyCompleted handlers when any are attached.
        ''' </summary>
        Private Sub OnSetWorkspaceCompanyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetWorkspaceCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetWorkspaceCompanyCompleted(Me, New SetWorkspaceCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the key and company code; the reply is cast to cListUsersResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/ListUsers", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ListUsers(ByVal szKey As String, ByVal szCompanyCode As String) As cListUsersResult
            Dim results() As Object = Me.Invoke("ListUsers", New Object() {szKey, szCompanyCode})
            Return CType(results(0),cListUsersResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent ListUsers calls started this way are
        ''' indistinguishable in the completed event.
        ''' </summary>
        Public Overloads Sub ListUsersAsync(ByVal szKey As String, ByVal szCompanyCode As String)
            Me.ListUsersAsync(szKey, szCompanyCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the ListUsers callback once, then queues the two-value request.
        ''' </summary>
        Public Overloads Sub ListUsersAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal userState As Object)
            If (Me.ListUsersOperationCompleted Is Nothing) Then
                Me.ListUsersOperationCompleted = AddressOf Me.OnListUsersOperationCompleted
            End If
            Me.InvokeAsync("ListUsers", New Object() {szKey, szCompanyCode}, Me.ListUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the generic completion data in ListUsersCompletedEventArgs before raising
        ''' ListUsersCompleted.
        ''' </summary>
        Private Sub OnListUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListUsersCompleted(Me, New ListUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bDisabled is sent as an XML boolean. szAESHash and szAccessUSERID are sent exactly as
        ''' the caller prepared them; this proxy performs no hashing or encryption itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/AddUser", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AddUser(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szEmail As String, ByVal bDisabled As Boolean, ByVal szAccessUSERID As String, ByVal szAESHash As String) As cAddUserResult
            ' Six values in declared order. Putting bDisabled anywhere but fourth would misplace
            ' it under another element, or fail the type check during serialization.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {szKey, szCompanyCode, szEmail, bDisabled, szAccessUSERID, szAESHash})
            Return CType(results(0),cAddUserResult)
        End Function
        
        Public Overloads Sub AddUserAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szEmail As String, ByVal bDisabled As Boolean, ByVal szAccessUSERID As String, ByVal szAESHash As String)
            Me.AddUserAsync(szKey, szCompanyCode, szEmail, bDisabled, szAccessUSERID, szAESHash, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous form takes the same six values plus userState and reuses AddUser's
        ''' serialization settings through the name passed to InvokeAsync.
        ''' </summary>
        Public Overloads Sub AddUserAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szEmail As String, ByVal bDisabled As Boolean, ByVal szAccessUSERID As String, ByVal szAESHash As String, ByVal userState As Object)
            If (Me.AddUserOperationCompleted Is Nothing) Then
                Me.AddUserOperationCompleted = AddressOf Me.OnAddUserOperationCompleted
            End If
            Me.InvokeAsync("AddUser", New Object() {szKey, szCompanyCode, szEmail, bDisabled, szAccessUSERID, szAESHash}, Me.AddUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddUserCompleted only when a handler exists; otherwise the reply is dropped.
        ''' </summary>
        Private Sub OnAddUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddUserCompleted(Me, New AddUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the caller by company, location, terminal number and computer ID, with no
        ''' user name or password.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetStockNetUserList", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetStockNetUserList(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String) As cGetStockNetUserListResult
            ' Array order is company code, location, terminal number, computer ID; the reply is
            ' cast to cGetStockNetUserListResult.
            Dim results() As Object = Me.Invoke("GetStockNetUserList", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID})
            Return CType(results(0),cGetStockNetUserListResult)
        End Function
        
        Public Overloads Sub GetStockNetUserListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String)
            Me.GetStockNetUserListAsync(szCompanyCode, szLocation, iTerminalNo, szComputerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues GetStockNetUserList with the same four values; the result arrives through
        ''' GetStockNetUserListCompleted.
        ''' </summary>
        Public Overloads Sub GetStockNetUserListAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal userState As Object)
            If (Me.GetStockNetUserListOperationCompleted Is Nothing) Then
                Me.GetStockNetUserListOperationCompleted = AddressOf Me.OnGetStockNetUserListOperationCompleted
            End If
            Me.InvokeAsync("GetStockNetUserList", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID}, Me.GetStockNetUserListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler passes Results, Error, Cancelled and UserState through unchanged.
        ''' </summary>
        Private Sub OnGetStockNetUserListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStockNetUserListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStockNetUserListCompleted(Me, New GetStockNetUserListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' arrData is marked base64Binary, so its bytes are written as base64 text inside the
        ''' arrData element. That grows the payload by about a third: a 3,000-byte file becomes
        ''' 4,000 characters on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/RecieveClerkMessageFile", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RecieveClerkMessageFile(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szFileName As String, ByVal szFileExt As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrData() As Byte) As cWebServiceCallResult
            ' The whole file is held in memory and sent in one blocking request. The name string
            ' must equal this function's name, because Invoke finds the serialization settings,
            ' including the base64 mapping, by that name.
            Dim results() As Object = Me.Invoke("RecieveClerkMessageFile", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID, szFileName, szFileExt, arrData})
            Return CType(results(0),cWebServiceCallResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub RecieveClerkMessageFileAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szFileName As String, ByVal szFileExt As String, ByVal arrData() As Byte)
            Me.RecieveClerkMessageFileAsync(szCompanyCode, szLocation, iTerminalNo, szComputerID, szFileName, szFileExt, arrData, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload has no base64 attribute on arrData, yet the bytes are encoded the same
        ''' way, because InvokeAsync reads the mapping from RecieveClerkMessageFile, named in its
        ''' first argument.
        ''' </summary>
        Public Overloads Sub RecieveClerkMessageFileAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szFileName As String, ByVal szFileExt As String, ByVal arrData() As Byte, ByVal userState As Object)
            If (Me.RecieveClerkMessageFileOperationCompleted Is Nothing) Then
                Me.RecieveClerkMessageFileOperationCompleted = AddressOf Me.OnRecieveClerkMessageFileOperationCompleted
            End If
            Me.InvokeAsync("RecieveClerkMessageFile", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID, szFileName, szFileExt, arrData}, Me.RecieveClerkMessageFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RecieveClerkMessageFileCompleted only when a handler is attached; a failed upload
        ''' with no subscriber leaves no trace here.
        ''' </summary>
        Private Sub OnRecieveClerkMessageFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecieveClerkMessageFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RecieveClerkMessageFileCompleted(Me, New RecieveClerkMessageFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one Long number, lPluNo, in the same position where GetPlus takes lSalesGroup.
        ''' Location comes before the credentials, as in the EFT call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetPlusBarCodes", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetPlusBarCodes(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lPluNo As Long, ByVal szUserName As String, ByVal szPassword As String) As cGetPlusBarCodeResult
            ' lPluNo goes out as a 64-bit integer element. The reply is cast to
            ' cGetPlusBarCodeResult, which is singular although the operation name is plural.
            Dim results() As Object = Me.Invoke("GetPlusBarCodes", New Object() {szCompanyCode, szLocation, lPluNo, szUserName, szPassword})
            Return CType(results(0),cGetPlusBarCodeResult)
        End Function
        
        Public Overloads Sub GetPlusBarCodesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lPluNo As Long, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetPlusBarCodesAsync(szCompanyCode, szLocation, lPluNo, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five values as the blocking function, plus userState for matching the reply to its
        ''' request.
        ''' </summary>
        Public Overloads Sub GetPlusBarCodesAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lPluNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetPlusBarCodesOperationCompleted Is Nothing) Then
                Me.GetPlusBarCodesOperationCompleted = AddressOf Me.OnGetPlusBarCodesOperationCompleted
            End If
            Me.InvokeAsync("GetPlusBarCodes", New Object() {szCompanyCode, szLocation, lPluNo, szUserName, szPassword}, Me.GetPlusBarCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds GetPlusBarCodesCompletedEventArgs and raises the event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetPlusBarCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPlusBarCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPlusBarCodesCompleted(Me, New GetPlusBarCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters by lSalesGroup, a Long, passed between location and the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetPlus", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetPlus(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lSalesGroup As Long, ByVal szUserName As String, ByVal szPassword As String) As cGetPlusResult
            ' For company "C1", location "L2" and sales group 10, the array is {"C1", "L2", 10,
            ' user, password}, and element 0 of the reply is cast to cGetPlusResult.
            Dim results() As Object = Me.Invoke("GetPlus", New Object() {szCompanyCode, szLocation, lSalesGroup, szUserName, szPassword})
            Return CType(results(0),cGetPlusResult)
        End Function
        
        Public Overloads Sub GetPlusAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lSalesGroup As Long, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetPlusAsync(szCompanyCode, szLocation, lSalesGroup, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazily bound callback routes the reply to OnGetPlusOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetPlusAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lSalesGroup As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetPlusOperationCompleted Is Nothing) Then
                Me.GetPlusOperationCompleted = AddressOf Me.OnGetPlusOperationCompleted
            End If
            Me.InvokeAsync("GetPlus", New Object() {szCompanyCode, szLocation, lSalesGroup, szUserName, szPassword}, Me.GetPlusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the four completion values to GetPlusCompleted subscribers.
        ''' </summary>
        Private Sub OnGetPlusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPlusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPlusCompleted(Me, New GetPlusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes company code, location and credentials, with no number filter, and returns
        ''' cGetSalesGroupsResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetSalesGroups", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetSalesGroups(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String) As cGetSalesGroupsResult
            Dim results() As Object = Me.Invoke("GetSalesGroups", New Object() {szCompanyCode, szLocation, szUserName, szPassword})
            Return CType(results(0),cGetSalesGroupsResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls started this way cannot be matched to
        ''' their replies.
        ''' </summary>
        Public Overloads Sub GetSalesGroupsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.GetSalesGroupsAsync(szCompanyCode, szLocation, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues GetSalesGroups with four values in the blocking function's order.
        ''' </summary>
        Public Overloads Sub GetSalesGroupsAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.GetSalesGroupsOperationCompleted Is Nothing) Then
                Me.GetSalesGroupsOperationCompleted = AddressOf Me.OnGetSalesGroupsOperationCompleted
            End If
            Me.InvokeAsync("GetSalesGroups", New Object() {szCompanyCode, szLocation, szUserName, szPassword}, Me.GetSalesGroupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSalesGroupsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetSalesGroupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSalesGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSalesGroupsCompleted(Me, New GetSalesGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other calls, this one carries no company code and no credentials. The record
        ''' is named by lCustomer_ID and lCustomer_Head_Office, and eOperation, an
        ''' eDatabaseOperation value, is passed through to the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpdateCallSys_Customer", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateCallSys_Customer(ByVal lCustomer_ID As Long, ByVal szCustomer_Name As String, ByVal lCustomer_Head_Office As Long, ByVal eOperation As eDatabaseOperation) As cUpdateCallSystemResult
            ' Array order is customer ID, name, head office ID, operation; the reply is cast to
            ' cUpdateCallSystemResult, the type UpdateCallSys_HeadOffice also returns.
            Dim results() As Object = Me.Invoke("UpdateCallSys_Customer", New Object() {lCustomer_ID, szCustomer_Name, lCustomer_Head_Office, eOperation})
            Return CType(results(0),cUpdateCallSystemResult)
        End Function
        
        Public Overloads Sub UpdateCallSys_CustomerAsync(ByVal lCustomer_ID As Long, ByVal szCustomer_Name As String, ByVal lCustomer_Head_Office As Long, ByVal eOperation As eDatabaseOperation)
            Me.UpdateCallSys_CustomerAsync(lCustomer_ID, szCustomer_Name, lCustomer_Head_Office, eOperation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the customer update with the same four values plus userState.
        ''' </summary>
        Public Overloads Sub UpdateCallSys_CustomerAsync(ByVal lCustomer_ID As Long, ByVal szCustomer_Name As String, ByVal lCustomer_Head_Office As Long, ByVal eOperation As eDatabaseOperation, ByVal userState As Object)
            If (Me.UpdateCallSys_CustomerOperationCompleted Is Nothing) Then
                Me.UpdateCallSys_CustomerOperationCompleted = AddressOf Me.OnUpdateCallSys_CustomerOperationCompleted
            End If
            Me.InvokeAsync("UpdateCallSys_Customer", New Object() {lCustomer_ID, szCustomer_Name, lCustomer_Head_Office, eOperation}, Me.UpdateCallSys_CustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateCallSys_CustomerCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnUpdateCallSys_CustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallSys_CustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCallSys_CustomerCompleted(Me, New UpdateCallSys_CustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Head office counterpart of the customer update. It sends only the company ID, name and
        ''' operation, with no credentials, and shares the cUpdateCallSystemResult reply type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpdateCallSys_HeadOffice", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateCallSys_HeadOffice(ByVal lCompany_ID As Long, ByVal szCompany_Name As String, ByVal eOperation As eDatabaseOperation) As cUpdateCallSystemResult
            ' Three values in declared order: company ID, company name, operation.
            Dim results() As Object = Me.Invoke("UpdateCallSys_HeadOffice", New Object() {lCompany_ID, szCompany_Name, eOperation})
            Return CType(results(0),cUpdateCallSystemResult)
        End Function
        
        Public Overloads Sub UpdateCallSys_HeadOfficeAsync(ByVal lCompany_ID As Long, ByVal szCompany_Name As String, ByVal eOperation As eDatabaseOperation)
            Me.UpdateCallSys_HeadOfficeAsync(lCompany_ID, szCompany_Name, eOperation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the head office update in the background; its outcome arrives through
        ''' UpdateCallSys_HeadOfficeCompleted.
        ''' </summary>
        Public Overloads Sub UpdateCallSys_HeadOfficeAsync(ByVal lCompany_ID As Long, ByVal szCompany_Name As String, ByVal eOperation As eDatabaseOperation, ByVal userState As Object)
            If (Me.UpdateCallSys_HeadOfficeOperationCompleted Is Nothing) Then
                Me.UpdateCallSys_HeadOfficeOperationCompleted = AddressOf Me.OnUpdateCallSys_HeadOfficeOperationCompleted
            End If
            Me.InvokeAsync("UpdateCallSys_HeadOffice", New Object() {lCompany_ID, szCompany_Name, eOperation}, Me.UpdateCallSys_HeadOfficeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in UpdateCallSys_HeadOfficeCompletedEventArgs before raising
        ''' the event.
        ''' </summary>
        Private Sub OnUpdateCallSys_HeadOfficeOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCallSys_HeadOfficeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateCallSys_HeadOfficeCompleted(Me, New UpdateCallSys_HeadOfficeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
